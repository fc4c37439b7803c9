Partial Class PlayerControl
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'SenderGroupBoxA
        '
        Me.SenderGroupBoxA.TabIndex = 1627
        '
        'GroupBoxb
        '
        Me.GroupBoxb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxb.Controls.Add(Me.SenderGroupBoxb)
        Me.GroupBoxb.ForeColor = System.Drawing.Color.White
        Me.GroupBoxb.Location = New System.Drawing.Point(197, 61)
        Me.GroupBoxb.Name = "GroupBoxb"
        Me.GroupBoxb.Size = New System.Drawing.Size(90, 130)
        Me.GroupBoxb.TabIndex = 1668
        Me.GroupBoxb.TabStop = False
        Me.GroupBoxb.Text = "List 3"
        Me.ToolTip1.SetToolTip(Me.GroupBoxb, "Selection List 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SenderGroupBoxb
        '
        Me.SenderGroupBoxb.AllowDrop = True
        Me.SenderGroupBoxb.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxb.FormattingEnabled = True
        Me.SenderGroupBoxb.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxb.Name = "SenderGroupBoxb"
        Me.SenderGroupBoxb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxb.Size = New System.Drawing.Size(84, 111)
        Me.SenderGroupBoxb.TabIndex = 1627
        '
        'GroupBoxc
        '
        Me.GroupBoxc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxc.Controls.Add(Me.SenderGroupBoxc)
        Me.GroupBoxc.ForeColor = System.Drawing.Color.White
        Me.GroupBoxc.Location = New System.Drawing.Point(293, 61)
        Me.GroupBoxc.Name = "GroupBoxc"
        Me.GroupBoxc.Size = New System.Drawing.Size(90, 130)
        Me.GroupBoxc.TabIndex = 1668
        Me.GroupBoxc.TabStop = False
        Me.GroupBoxc.Text = "List 4"
        Me.ToolTip1.SetToolTip(Me.GroupBoxc, "Selection List 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SenderGroupBoxc
        '
        Me.SenderGroupBoxc.AllowDrop = True
        Me.SenderGroupBoxc.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxc.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxc.FormattingEnabled = True
        Me.SenderGroupBoxc.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxc.Name = "SenderGroupBoxc"
        Me.SenderGroupBoxc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxc.Size = New System.Drawing.Size(84, 111)
        Me.SenderGroupBoxc.TabIndex = 1627
        '
        'GroupBoxd
        '
        Me.GroupBoxd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxd.Controls.Add(Me.SenderGroupBoxd)
        Me.GroupBoxd.ForeColor = System.Drawing.Color.White
        Me.GroupBoxd.Location = New System.Drawing.Point(389, 61)
        Me.GroupBoxd.Name = "GroupBoxd"
        Me.GroupBoxd.Size = New System.Drawing.Size(90, 130)
        Me.GroupBoxd.TabIndex = 1668
        Me.GroupBoxd.TabStop = False
        Me.GroupBoxd.Text = "List 5"
        Me.ToolTip1.SetToolTip(Me.GroupBoxd, "Selection List 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SenderGroupBoxd
        '
        Me.SenderGroupBoxd.AllowDrop = True
        Me.SenderGroupBoxd.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxd.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxd.FormattingEnabled = True
        Me.SenderGroupBoxd.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxd.Name = "SenderGroupBoxd"
        Me.SenderGroupBoxd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxd.Size = New System.Drawing.Size(84, 111)
        Me.SenderGroupBoxd.TabIndex = 1627
        '
        'GroupBoxe
        '
        Me.GroupBoxe.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxe.Controls.Add(Me.SenderGroupBoxE)
        Me.GroupBoxe.ForeColor = System.Drawing.Color.White
        Me.GroupBoxe.Location = New System.Drawing.Point(485, 61)
        Me.GroupBoxe.Name = "GroupBoxe"
        Me.GroupBoxe.Size = New System.Drawing.Size(90, 130)
        Me.GroupBoxe.TabIndex = 1668
        Me.GroupBoxe.TabStop = False
        Me.GroupBoxe.Text = "List 6"
        Me.ToolTip1.SetToolTip(Me.GroupBoxe, "Selection List 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SenderGroupBoxE
        '
        Me.SenderGroupBoxE.AllowDrop = True
        Me.SenderGroupBoxE.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxE.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxE.FormattingEnabled = True
        Me.SenderGroupBoxE.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxE.Name = "SenderGroupBoxE"
        Me.SenderGroupBoxE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxE.Size = New System.Drawing.Size(84, 111)
        Me.SenderGroupBoxE.TabIndex = 1627
        '
        'SenderGroupBoxH
        '
        Me.SenderGroupBoxH.AllowDrop = True
        Me.SenderGroupBoxH.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxH.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxH.FormattingEnabled = True
        Me.SenderGroupBoxH.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxH.Name = "SenderGroupBoxH"
        Me.SenderGroupBoxH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxH.Size = New System.Drawing.Size(84, 111)
        Me.SenderGroupBoxH.TabIndex = 1627
        Me.ToolTip1.SetToolTip(Me.SenderGroupBoxH, "Extra List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones extra." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'GroupBoxg
        '
        Me.GroupBoxg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxg.Controls.Add(Me.SenderGroupBoxG)
        Me.GroupBoxg.ForeColor = System.Drawing.Color.White
        Me.GroupBoxg.Location = New System.Drawing.Point(677, 61)
        Me.GroupBoxg.Name = "GroupBoxg"
        Me.GroupBoxg.Size = New System.Drawing.Size(90, 130)
        Me.GroupBoxg.TabIndex = 1670
        Me.GroupBoxg.TabStop = False
        Me.GroupBoxg.Text = "List 8"
        Me.ToolTip1.SetToolTip(Me.GroupBoxg, "Selection List 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SenderGroupBoxG
        '
        Me.SenderGroupBoxG.AllowDrop = True
        Me.SenderGroupBoxG.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxG.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxG.FormattingEnabled = True
        Me.SenderGroupBoxG.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxG.Name = "SenderGroupBoxG"
        Me.SenderGroupBoxG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxG.Size = New System.Drawing.Size(84, 111)
        Me.SenderGroupBoxG.TabIndex = 1627
        '
        'GroupBoxf
        '
        Me.GroupBoxf.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxf.Controls.Add(Me.SenderGroupBoxF)
        Me.GroupBoxf.ForeColor = System.Drawing.Color.White
        Me.GroupBoxf.Location = New System.Drawing.Point(581, 61)
        Me.GroupBoxf.Name = "GroupBoxf"
        Me.GroupBoxf.Size = New System.Drawing.Size(90, 130)
        Me.GroupBoxf.TabIndex = 1669
        Me.GroupBoxf.TabStop = False
        Me.GroupBoxf.Text = "List 7"
        Me.ToolTip1.SetToolTip(Me.GroupBoxf, "Selection List 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SenderGroupBoxF
        '
        Me.SenderGroupBoxF.AllowDrop = True
        Me.SenderGroupBoxF.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxF.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxF.FormattingEnabled = True
        Me.SenderGroupBoxF.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxF.Name = "SenderGroupBoxF"
        Me.SenderGroupBoxF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxF.Size = New System.Drawing.Size(84, 111)
        Me.SenderGroupBoxF.TabIndex = 1627
        '
        'SendZoom
        '
        Me.SendZoom.BackColor = System.Drawing.Color.Transparent
        Me.SendZoom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SendZoom.Image = My.Resources.Resources.page_white_stack
        Me.SendZoom.Location = New System.Drawing.Point(864, 153)
        Me.SendZoom.Name = "SendZoom"
        Me.SendZoom.Size = New System.Drawing.Size(10, 10)
        Me.SendZoom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SendZoom.TabIndex = 1926
        Me.SendZoom.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SendZoom, "Set Lists View to Normal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Colocar los Listados al Panorama Normal.")
        '
        'LoadSelecFiles
        '
        Me.LoadSelecFiles.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadSelecFiles.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles.Image = My.Resources.Resources.application_add
        Me.LoadSelecFiles.Location = New System.Drawing.Point(2, 12)
        Me.LoadSelecFiles.Name = "LoadSelecFiles"
        Me.LoadSelecFiles.Size = New System.Drawing.Size(22, 20)
        Me.LoadSelecFiles.TabIndex = 1926
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles, "Load Files to all Lists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivos a todos los Listados.")
        Me.LoadSelecFiles.UseVisualStyleBackColor = False
        '
        'GroupBoxh
        '
        Me.GroupBoxh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxh.Controls.Add(Me.SenderGroupBoxH)
        Me.GroupBoxh.ForeColor = System.Drawing.Color.White
        Me.GroupBoxh.Location = New System.Drawing.Point(773, 61)
        Me.GroupBoxh.Name = "GroupBoxh"
        Me.GroupBoxh.Size = New System.Drawing.Size(90, 130)
        Me.GroupBoxh.TabIndex = 1673
        Me.GroupBoxh.TabStop = False
        Me.GroupBoxh.Text = "List 9"
        Me.ToolTip1.SetToolTip(Me.GroupBoxh, "Extra List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones extra." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GroupBoxh.Visible = False
        '
        'ClearSelecFiles
        '
        Me.ClearSelecFiles.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClearSelecFiles.BackColor = System.Drawing.Color.Transparent
        Me.ClearSelecFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearSelecFiles.FlatAppearance.BorderSize = 0
        Me.ClearSelecFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearSelecFiles.Image = My.Resources.Resources.application_delete
        Me.ClearSelecFiles.Location = New System.Drawing.Point(22, 12)
        Me.ClearSelecFiles.Name = "ClearSelecFiles"
        Me.ClearSelecFiles.Size = New System.Drawing.Size(22, 20)
        Me.ClearSelecFiles.TabIndex = 1927
        Me.ToolTip1.SetToolTip(Me.ClearSelecFiles, "Clear all Files from Lists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Eliminar los Archivos del Listado.")
        Me.ClearSelecFiles.UseVisualStyleBackColor = False
        '
        'SetTextFrames
        '
        Me.SetTextFrames.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SetTextFrames.BackColor = System.Drawing.Color.Transparent
        Me.SetTextFrames.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SetTextFrames.FlatAppearance.BorderSize = 0
        Me.SetTextFrames.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetTextFrames.Image = My.Resources.Resources.bullet_add_2
        Me.SetTextFrames.Location = New System.Drawing.Point(725, 12)
        Me.SetTextFrames.Name = "SetTextFrames"
        Me.SetTextFrames.Size = New System.Drawing.Size(13, 13)
        Me.SetTextFrames.TabIndex = 1928
        Me.ToolTip1.SetToolTip(Me.SetTextFrames, "Set Text Pop Out Frames in Line Up Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Establecer los Tex" & _
                "tos Saltantes en Modo Alineado." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SetTextFrames.UseVisualStyleBackColor = False
        '
        'PageEditor
        '
        Me.PageEditor.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PageEditor.BackColor = System.Drawing.Color.Transparent
        Me.PageEditor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PageEditor.FlatAppearance.BorderSize = 0
        Me.PageEditor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageEditor.Image = My.Resources.Resources.bullet_add_1
        Me.PageEditor.Location = New System.Drawing.Point(188, 15)
        Me.PageEditor.Name = "PageEditor"
        Me.PageEditor.Size = New System.Drawing.Size(13, 13)
        Me.PageEditor.TabIndex = 1929
        Me.ToolTip1.SetToolTip(Me.PageEditor, "Extract a Web Page links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Extraer los Enlaces de una Pág" & _
                "ina del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PageEditor.UseVisualStyleBackColor = False
        '
        'LoadPage
        '
        Me.LoadPage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoadPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadPage.Location = New System.Drawing.Point(47, 13)
        Me.LoadPage.MaxLength = 36000
        Me.LoadPage.Name = "LoadPage"
        Me.LoadPage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LoadPage.Size = New System.Drawing.Size(121, 18)
        Me.LoadPage.TabIndex = 1926
        Me.LoadPage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.LoadPage, "Enter Selection to Add to List 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar  Selección para añadir al Listado 1.")
        '
        'addtoSenderList
        '
        Me.addtoSenderList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.addtoSenderList.BackColor = System.Drawing.Color.Transparent
        Me.addtoSenderList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.addtoSenderList.FlatAppearance.BorderSize = 0
        Me.addtoSenderList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addtoSenderList.Image = My.Resources.Resources.add
        Me.addtoSenderList.Location = New System.Drawing.Point(170, 14)
        Me.addtoSenderList.Name = "addtoSenderList"
        Me.addtoSenderList.Size = New System.Drawing.Size(18, 16)
        Me.addtoSenderList.TabIndex = 1930
        Me.ToolTip1.SetToolTip(Me.addtoSenderList, "Load File to List 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivo a Listado 1.")
        Me.addtoSenderList.UseVisualStyleBackColor = False
        '
        'ExtendToPicPopOuts
        '
        Me.ExtendToPicPopOuts.AutoSize = True
        Me.ExtendToPicPopOuts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtendToPicPopOuts.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendToPicPopOuts.Location = New System.Drawing.Point(350, 11)
        Me.ExtendToPicPopOuts.Name = "ExtendToPicPopOuts"
        Me.ExtendToPicPopOuts.Size = New System.Drawing.Size(197, 17)
        Me.ExtendToPicPopOuts.TabIndex = 1929
        Me.ExtendToPicPopOuts.Text = "Extend Selections to Picture Pop Outs"
        Me.ToolTip1.SetToolTip(Me.ExtendToPicPopOuts, "Extender las Selecciones a los Marcos de Fotografías.")
        Me.ExtendToPicPopOuts.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox36.Controls.Add(Me.ListBox5)
        Me.GroupBox36.ForeColor = System.Drawing.Color.White
        Me.GroupBox36.Location = New System.Drawing.Point(582, 470)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(90, 57)
        Me.GroupBox36.TabIndex = 1671
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "List 5"
        Me.ToolTip1.SetToolTip(Me.GroupBox36, "Selection List 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ListBox5
        '
        Me.ListBox5.AllowDrop = True
        Me.ListBox5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(3, 16)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox5.Size = New System.Drawing.Size(84, 38)
        Me.ListBox5.TabIndex = 1627
        '
        'GroupBox37
        '
        Me.GroupBox37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox37.Controls.Add(Me.ListBox4)
        Me.GroupBox37.ForeColor = System.Drawing.Color.White
        Me.GroupBox37.Location = New System.Drawing.Point(486, 470)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(90, 57)
        Me.GroupBox37.TabIndex = 1672
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "List 4"
        Me.ToolTip1.SetToolTip(Me.GroupBox37, "Selection List 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ListBox4
        '
        Me.ListBox4.AllowDrop = True
        Me.ListBox4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(3, 16)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox4.Size = New System.Drawing.Size(84, 38)
        Me.ListBox4.TabIndex = 1627
        '
        'GroupBox38
        '
        Me.GroupBox38.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox38.Controls.Add(Me.ListBox3)
        Me.GroupBox38.ForeColor = System.Drawing.Color.White
        Me.GroupBox38.Location = New System.Drawing.Point(390, 470)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(90, 57)
        Me.GroupBox38.TabIndex = 1673
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "List 3"
        Me.ToolTip1.SetToolTip(Me.GroupBox38, "Selection List 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ListBox3
        '
        Me.ListBox3.AllowDrop = True
        Me.ListBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(3, 16)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox3.Size = New System.Drawing.Size(84, 38)
        Me.ListBox3.TabIndex = 1627
        '
        'GroupBox39
        '
        Me.GroupBox39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox39.Controls.Add(Me.ListBox2)
        Me.GroupBox39.ForeColor = System.Drawing.Color.White
        Me.GroupBox39.Location = New System.Drawing.Point(294, 470)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(90, 57)
        Me.GroupBox39.TabIndex = 1670
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "List 2"
        Me.ToolTip1.SetToolTip(Me.GroupBox39, "Selection List 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ListBox2
        '
        Me.ListBox2.AllowDrop = True
        Me.ListBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(3, 16)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox2.Size = New System.Drawing.Size(84, 38)
        Me.ListBox2.TabIndex = 1627
        '
        'GroupBox40
        '
        Me.GroupBox40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox40.BackColor = System.Drawing.Color.Black
        Me.GroupBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox40.Controls.Add(Me.ListBox1)
        Me.GroupBox40.ForeColor = System.Drawing.Color.White
        Me.GroupBox40.Location = New System.Drawing.Point(198, 470)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(90, 57)
        Me.GroupBox40.TabIndex = 1669
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "List 1"
        Me.ToolTip1.SetToolTip(Me.GroupBox40, "Selection List 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 1.")
        '
        'ListBox1
        '
        Me.ListBox1.AllowDrop = True
        Me.ListBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(3, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(84, 38)
        Me.ListBox1.TabIndex = 1627
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = My.Resources.Resources.Ph7
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.theprocessor)
        Me.Panel1.Controls.Add(Me.CompactSender)
        Me.Panel1.Controls.Add(Me.MonitorMainPlayer)
        Me.Panel1.Controls.Add(Me.CollageSenderClose)
        Me.Panel1.Controls.Add(Me.SelectPlayer2)
        Me.Panel1.Controls.Add(Me.SelectPlayer5)
        Me.Panel1.Controls.Add(Me.GFDown)
        Me.Panel1.Controls.Add(Me.SelectCVideoPlayer)
        Me.Panel1.Controls.Add(Me.MinimizePC)
        Me.Panel1.Controls.Add(Me.SelectPlayer4)
        Me.Panel1.Controls.Add(Me.SelectPlayer6)
        Me.Panel1.Controls.Add(Me.SelectPlayer3)
        Me.Panel1.Controls.Add(Me.SelectPlayer7)
        Me.Panel1.Controls.Add(Me.SelectMainPlayer)
        Me.Panel1.Controls.Add(Me.SelectPlayer8)
        Me.Panel1.Controls.Add(Me.SelectPlayer1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(869, 53)
        Me.Panel1.TabIndex = 1604
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.addtoSenderList)
        Me.GroupBox5.Controls.Add(Me.LoadPage)
        Me.GroupBox5.Controls.Add(Me.LoadSelecFiles)
        Me.GroupBox5.Controls.Add(Me.PageEditor)
        Me.GroupBox5.Controls.Add(Me.ClearSelecFiles)
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(624, 2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(204, 40)
        Me.GroupBox5.TabIndex = 1931
        Me.GroupBox5.TabStop = False
        '
        'PiclistboxLbQty1
        '
        Me.PiclistboxLbQty1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty1.AutoSize = True
        Me.PiclistboxLbQty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty1.Location = New System.Drawing.Point(6, 16)
        Me.PiclistboxLbQty1.Name = "PiclistboxLbQty1"
        Me.PiclistboxLbQty1.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty1.TabIndex = 102
        Me.PiclistboxLbQty1.Text = "0"
        '
        'Label957
        '
        Me.Label957.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label957.AutoSize = True
        Me.Label957.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label957.Location = New System.Drawing.Point(1369, 22)
        Me.Label957.Name = "Label957"
        Me.Label957.Size = New System.Drawing.Size(48, 13)
        Me.Label957.TabIndex = 1650
        Me.Label957.Text = "Save List"
        '
        'Label958
        '
        Me.Label958.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label958.AutoSize = True
        Me.Label958.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label958.ForeColor = System.Drawing.Color.White
        Me.Label958.Location = New System.Drawing.Point(53, 33)
        Me.Label958.Name = "Label958"
        Me.Label958.Size = New System.Drawing.Size(63, 13)
        Me.Label958.TabIndex = 1610
        Me.Label958.Text = "Search Files"
        '
        'Label959
        '
        Me.Label959.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label959.AutoSize = True
        Me.Label959.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label959.Location = New System.Drawing.Point(1227, 22)
        Me.Label959.Name = "Label959"
        Me.Label959.Size = New System.Drawing.Size(25, 13)
        Me.Label959.TabIndex = 97
        Me.Label959.Text = "Add"
        '
        'Label960
        '
        Me.Label960.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label960.AutoSize = True
        Me.Label960.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label960.Location = New System.Drawing.Point(1283, 22)
        Me.Label960.Name = "Label960"
        Me.Label960.Size = New System.Drawing.Size(59, 13)
        Me.Label960.TabIndex = 1596
        Me.Label960.Text = "Remove All"
        '
        'Label963
        '
        Me.Label963.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label963.AutoSize = True
        Me.Label963.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label963.Location = New System.Drawing.Point(1444, 22)
        Me.Label963.Name = "Label963"
        Me.Label963.Size = New System.Drawing.Size(49, 13)
        Me.Label963.TabIndex = 1628
        Me.Label963.Text = "Load List"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.ExtendToPicPopOuts)
        Me.GroupBox3.Controls.Add(Me.Label1062)
        Me.GroupBox3.Controls.Add(Me.saveTxtList)
        Me.GroupBox3.Controls.Add(Me.MaxSelecs)
        Me.GroupBox3.Controls.Add(Me.SetTextFrames)
        Me.GroupBox3.Controls.Add(Me.AutoAddSelec)
        Me.GroupBox3.Controls.Add(Me.PlayRandomly)
        Me.GroupBox3.Controls.Add(Me.AddMovToTxtPopOuts)
        Me.GroupBox3.Controls.Add(Me.ExtendToTPopOuts)
        Me.GroupBox3.Controls.Add(Me.ExtendToControllerTxts)
        Me.GroupBox3.Controls.Add(Me.SenderListFont)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.MainPicTimmingTxt)
        Me.GroupBox3.Controls.Add(Me.TimingLabel)
        Me.GroupBox3.Controls.Add(Me.StartSelectionsRoutine)
        Me.GroupBox3.Controls.Add(Me.ShortenOptions)
        Me.GroupBox3.Controls.Add(Me.PicSelSubtr1)
        Me.GroupBox3.Controls.Add(Me.SavedPicList1)
        Me.GroupBox3.Controls.Add(Me.PicSeladd1)
        Me.GroupBox3.Controls.Add(Me.SearchSfiles)
        Me.GroupBox3.Controls.Add(Me.savePiclist1)
        Me.GroupBox3.Controls.Add(Me.Label963)
        Me.GroupBox3.Controls.Add(Me.Label957)
        Me.GroupBox3.Controls.Add(Me.Label959)
        Me.GroupBox3.Controls.Add(Me.Label960)
        Me.GroupBox3.Controls.Add(Me.Label958)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(5, 196)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(858, 51)
        Me.GroupBox3.TabIndex = 1667
        Me.GroupBox3.TabStop = False
        '
        'Label1062
        '
        Me.Label1062.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1062.AutoSize = True
        Me.Label1062.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1062.Location = New System.Drawing.Point(146, 33)
        Me.Label1062.Name = "Label1062"
        Me.Label1062.Size = New System.Drawing.Size(58, 13)
        Me.Label1062.TabIndex = 1921
        Me.Label1062.Text = "Save  List 1"
        '
        'saveTxtList
        '
        Me.saveTxtList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.saveTxtList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveTxtList.FlatAppearance.BorderSize = 0
        Me.saveTxtList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveTxtList.Image = My.Resources.Resources.drive_disk
        Me.saveTxtList.Location = New System.Drawing.Point(132, 34)
        Me.saveTxtList.Name = "saveTxtList"
        Me.saveTxtList.Size = New System.Drawing.Size(11, 11)
        Me.saveTxtList.TabIndex = 1920
        Me.saveTxtList.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1519, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 1918
        Me.Label2.Text = "List Font"
        '
        'TimingLabel
        '
        Me.TimingLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TimingLabel.AutoSize = True
        Me.TimingLabel.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimingLabel.ForeColor = System.Drawing.Color.White
        Me.TimingLabel.Location = New System.Drawing.Point(753, 12)
        Me.TimingLabel.Name = "TimingLabel"
        Me.TimingLabel.Size = New System.Drawing.Size(38, 13)
        Me.TimingLabel.TabIndex = 1917
        Me.TimingLabel.Text = "Timing"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PiclistboxLbQty1)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(7, 251)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(93, 35)
        Me.GroupBox4.TabIndex = 1667
        Me.GroupBox4.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Clic"
        '
        'Timer365
        '
        Me.Timer365.Enabled = True
        Me.Timer365.Interval = 10000
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.SenderGroupBoxi)
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        Me.GroupBox10.Location = New System.Drawing.Point(5, 289)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(95, 135)
        Me.GroupBox10.TabIndex = 1672
        Me.GroupBox10.TabStop = False
        '
        'SenderGroupBoxi
        '
        Me.SenderGroupBoxi.AllowDrop = True
        Me.SenderGroupBoxi.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxi.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxi.FormattingEnabled = True
        Me.SenderGroupBoxi.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxi.Name = "SenderGroupBoxi"
        Me.SenderGroupBoxi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxi.Size = New System.Drawing.Size(89, 116)
        Me.SenderGroupBoxi.TabIndex = 1627
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PiclistboxLbQtyA)
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        Me.GroupBox9.Location = New System.Drawing.Point(106, 252)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(85, 34)
        Me.GroupBox9.TabIndex = 1674
        Me.GroupBox9.TabStop = False
        '
        'PiclistboxLbQtyA
        '
        Me.PiclistboxLbQtyA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyA.AutoSize = True
        Me.PiclistboxLbQtyA.Location = New System.Drawing.Point(35, 15)
        Me.PiclistboxLbQtyA.Name = "PiclistboxLbQtyA"
        Me.PiclistboxLbQtyA.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyA.TabIndex = 102
        Me.PiclistboxLbQtyA.Text = "0"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.PiclistboxLbQtyb)
        Me.GroupBox14.ForeColor = System.Drawing.Color.White
        Me.GroupBox14.Location = New System.Drawing.Point(199, 252)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(88, 34)
        Me.GroupBox14.TabIndex = 1675
        Me.GroupBox14.TabStop = False
        '
        'PiclistboxLbQtyb
        '
        Me.PiclistboxLbQtyb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyb.AutoSize = True
        Me.PiclistboxLbQtyb.Location = New System.Drawing.Point(37, 15)
        Me.PiclistboxLbQtyb.Name = "PiclistboxLbQtyb"
        Me.PiclistboxLbQtyb.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyb.TabIndex = 102
        Me.PiclistboxLbQtyb.Text = "0"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.PiclistboxLbQtyc)
        Me.GroupBox15.ForeColor = System.Drawing.Color.White
        Me.GroupBox15.Location = New System.Drawing.Point(298, 252)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(85, 34)
        Me.GroupBox15.TabIndex = 1675
        Me.GroupBox15.TabStop = False
        '
        'PiclistboxLbQtyc
        '
        Me.PiclistboxLbQtyc.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyc.AutoSize = True
        Me.PiclistboxLbQtyc.Location = New System.Drawing.Point(35, 15)
        Me.PiclistboxLbQtyc.Name = "PiclistboxLbQtyc"
        Me.PiclistboxLbQtyc.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyc.TabIndex = 102
        Me.PiclistboxLbQtyc.Text = "0"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PiclistboxLbQtyd)
        Me.GroupBox16.ForeColor = System.Drawing.Color.White
        Me.GroupBox16.Location = New System.Drawing.Point(391, 252)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(88, 34)
        Me.GroupBox16.TabIndex = 1675
        Me.GroupBox16.TabStop = False
        '
        'PiclistboxLbQtyd
        '
        Me.PiclistboxLbQtyd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyd.AutoSize = True
        Me.PiclistboxLbQtyd.Location = New System.Drawing.Point(37, 15)
        Me.PiclistboxLbQtyd.Name = "PiclistboxLbQtyd"
        Me.PiclistboxLbQtyd.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyd.TabIndex = 102
        Me.PiclistboxLbQtyd.Text = "0"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.PiclistboxLbQtye)
        Me.GroupBox17.ForeColor = System.Drawing.Color.White
        Me.GroupBox17.Location = New System.Drawing.Point(487, 252)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(88, 34)
        Me.GroupBox17.TabIndex = 1675
        Me.GroupBox17.TabStop = False
        '
        'PiclistboxLbQtye
        '
        Me.PiclistboxLbQtye.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtye.AutoSize = True
        Me.PiclistboxLbQtye.Location = New System.Drawing.Point(37, 15)
        Me.PiclistboxLbQtye.Name = "PiclistboxLbQtye"
        Me.PiclistboxLbQtye.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtye.TabIndex = 102
        Me.PiclistboxLbQtye.Text = "0"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.PiclistboxLbQtyi)
        Me.GroupBox19.ForeColor = System.Drawing.Color.White
        Me.GroupBox19.Location = New System.Drawing.Point(6, 429)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(94, 34)
        Me.GroupBox19.TabIndex = 1679
        Me.GroupBox19.TabStop = False
        '
        'PiclistboxLbQtyi
        '
        Me.PiclistboxLbQtyi.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyi.AutoSize = True
        Me.PiclistboxLbQtyi.Location = New System.Drawing.Point(40, 15)
        Me.PiclistboxLbQtyi.Name = "PiclistboxLbQtyi"
        Me.PiclistboxLbQtyi.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyi.TabIndex = 102
        Me.PiclistboxLbQtyi.Text = "0"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.PiclistboxLbQtyh)
        Me.GroupBox20.ForeColor = System.Drawing.Color.White
        Me.GroupBox20.Location = New System.Drawing.Point(778, 252)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(85, 34)
        Me.GroupBox20.TabIndex = 1680
        Me.GroupBox20.TabStop = False
        '
        'PiclistboxLbQtyh
        '
        Me.PiclistboxLbQtyh.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyh.AutoSize = True
        Me.PiclistboxLbQtyh.Location = New System.Drawing.Point(35, 15)
        Me.PiclistboxLbQtyh.Name = "PiclistboxLbQtyh"
        Me.PiclistboxLbQtyh.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyh.TabIndex = 102
        Me.PiclistboxLbQtyh.Text = "0"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.PiclistboxLbQtyg)
        Me.GroupBox21.ForeColor = System.Drawing.Color.White
        Me.GroupBox21.Location = New System.Drawing.Point(679, 252)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(88, 34)
        Me.GroupBox21.TabIndex = 1677
        Me.GroupBox21.TabStop = False
        '
        'PiclistboxLbQtyg
        '
        Me.PiclistboxLbQtyg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyg.AutoSize = True
        Me.PiclistboxLbQtyg.Location = New System.Drawing.Point(37, 15)
        Me.PiclistboxLbQtyg.Name = "PiclistboxLbQtyg"
        Me.PiclistboxLbQtyg.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyg.TabIndex = 102
        Me.PiclistboxLbQtyg.Text = "0"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.PiclistboxLbQtyf)
        Me.GroupBox22.ForeColor = System.Drawing.Color.White
        Me.GroupBox22.Location = New System.Drawing.Point(583, 252)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(88, 34)
        Me.GroupBox22.TabIndex = 1676
        Me.GroupBox22.TabStop = False
        '
        'PiclistboxLbQtyf
        '
        Me.PiclistboxLbQtyf.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyf.AutoSize = True
        Me.PiclistboxLbQtyf.Location = New System.Drawing.Point(37, 15)
        Me.PiclistboxLbQtyf.Name = "PiclistboxLbQtyf"
        Me.PiclistboxLbQtyf.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyf.TabIndex = 102
        Me.PiclistboxLbQtyf.Text = "0"
        '
        'Timer367
        '
        Me.Timer367.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'Timer8
        '
        Me.Timer8.Interval = 1000
        '
        'Timer368
        '
        Me.Timer368.Interval = 1000
        '
        'Timer9
        '
        Me.Timer9.Interval = 1000
        '
        'Timer10
        '
        Me.Timer10.Interval = 1000
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog2.Multiselect = True
        Me.OpenFileDialog2.Title = "Load List / Cargar Listado"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog2.Title = "Save Selections List 1 - Guardar el Listado de Selecciones 1"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.SenderGroupBoxj)
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(102, 289)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(90, 135)
        Me.GroupBox6.TabIndex = 1673
        Me.GroupBox6.TabStop = False
        '
        'SenderGroupBoxj
        '
        Me.SenderGroupBoxj.AllowDrop = True
        Me.SenderGroupBoxj.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxj.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxj.FormattingEnabled = True
        Me.SenderGroupBoxj.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxj.Name = "SenderGroupBoxj"
        Me.SenderGroupBoxj.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxj.Size = New System.Drawing.Size(84, 116)
        Me.SenderGroupBoxj.TabIndex = 1627
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.Controls.Add(Me.SenderGroupBoxk)
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(198, 289)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(90, 135)
        Me.GroupBox7.TabIndex = 1674
        Me.GroupBox7.TabStop = False
        '
        'SenderGroupBoxk
        '
        Me.SenderGroupBoxk.AllowDrop = True
        Me.SenderGroupBoxk.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxk.FormattingEnabled = True
        Me.SenderGroupBoxk.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxk.Name = "SenderGroupBoxk"
        Me.SenderGroupBoxk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxk.Size = New System.Drawing.Size(84, 116)
        Me.SenderGroupBoxk.TabIndex = 1627
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.SenderGroupBoxl)
        Me.GroupBox8.ForeColor = System.Drawing.Color.White
        Me.GroupBox8.Location = New System.Drawing.Point(294, 289)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(90, 135)
        Me.GroupBox8.TabIndex = 1674
        Me.GroupBox8.TabStop = False
        '
        'SenderGroupBoxl
        '
        Me.SenderGroupBoxl.AllowDrop = True
        Me.SenderGroupBoxl.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxl.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxl.FormattingEnabled = True
        Me.SenderGroupBoxl.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxl.Name = "SenderGroupBoxl"
        Me.SenderGroupBoxl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxl.Size = New System.Drawing.Size(84, 116)
        Me.SenderGroupBoxl.TabIndex = 1627
        '
        'GroupBox11
        '
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.SenderGroupBoxm)
        Me.GroupBox11.ForeColor = System.Drawing.Color.White
        Me.GroupBox11.Location = New System.Drawing.Point(390, 289)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(90, 135)
        Me.GroupBox11.TabIndex = 1674
        Me.GroupBox11.TabStop = False
        '
        'SenderGroupBoxm
        '
        Me.SenderGroupBoxm.AllowDrop = True
        Me.SenderGroupBoxm.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxm.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxm.FormattingEnabled = True
        Me.SenderGroupBoxm.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxm.Name = "SenderGroupBoxm"
        Me.SenderGroupBoxm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxm.Size = New System.Drawing.Size(84, 116)
        Me.SenderGroupBoxm.TabIndex = 1627
        '
        'GroupBox12
        '
        Me.GroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.SenderGroupBoxn)
        Me.GroupBox12.ForeColor = System.Drawing.Color.White
        Me.GroupBox12.Location = New System.Drawing.Point(486, 289)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(90, 135)
        Me.GroupBox12.TabIndex = 1674
        Me.GroupBox12.TabStop = False
        '
        'SenderGroupBoxn
        '
        Me.SenderGroupBoxn.AllowDrop = True
        Me.SenderGroupBoxn.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
