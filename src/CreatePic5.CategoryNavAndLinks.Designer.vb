Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'ProgramExit
        '
        Me.ProgramExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProgramExit.Image = My.Resources.Resources._exit
        Me.ProgramExit.Location = New System.Drawing.Point(367, 14)
        Me.ProgramExit.Name = "ProgramExit"
        Me.ProgramExit.Size = New System.Drawing.Size(55, 48)
        Me.ProgramExit.TabIndex = 1254
        Me.ToolTip1.SetToolTip(Me.ProgramExit, "DordaRix.")
        Me.ProgramExit.UseVisualStyleBackColor = True
        '
        'LoadCategory
        '
        Me.LoadCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadCategory.Image = My.Resources.Resources.Hat_and_Magic_Wand
        Me.LoadCategory.Location = New System.Drawing.Point(230, 5)
        Me.LoadCategory.Name = "LoadCategory"
        Me.LoadCategory.Size = New System.Drawing.Size(14, 12)
        Me.LoadCategory.TabIndex = 1255
        Me.ToolTip1.SetToolTip(Me.LoadCategory, "Clic to Load the Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Cargar los Enlaces." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LoadCategory.UseVisualStyleBackColor = True
        '
        'SiteRefreshCat
        '
        Me.SiteRefreshCat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SiteRefreshCat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SiteRefreshCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SiteRefreshCat.Image = My.Resources.Resources.Home
        Me.SiteRefreshCat.Location = New System.Drawing.Point(5, 5)
        Me.SiteRefreshCat.Name = "SiteRefreshCat"
        Me.SiteRefreshCat.Size = New System.Drawing.Size(12, 12)
        Me.SiteRefreshCat.TabIndex = 1254
        Me.ToolTip1.SetToolTip(Me.SiteRefreshCat, "Clic to Go to Categories Home Page and Refresh the Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para ir a la Página del P" & _
                "rincipio de Categorías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y Actualización de los Enlaces.")
        Me.SiteRefreshCat.UseVisualStyleBackColor = True
        '
        'HomeCat
        '
        Me.HomeCat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HomeCat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HomeCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HomeCat.Image = My.Resources.Resources.arrow_left2
        Me.HomeCat.Location = New System.Drawing.Point(3, 3)
        Me.HomeCat.Name = "HomeCat"
        Me.HomeCat.Size = New System.Drawing.Size(6, 153)
        Me.HomeCat.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.HomeCat, "Clic to go to Previous Categories Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para ir a la Página Anterior de Categorías.")
        Me.HomeCat.UseVisualStyleBackColor = True
        Me.HomeCat.Visible = False
        '
        'NextCat
        '
        Me.NextCat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextCat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NextCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextCat.Image = My.Resources.Resources.arrow_right2
        Me.NextCat.Location = New System.Drawing.Point(3, 3)
        Me.NextCat.Name = "NextCat"
        Me.NextCat.Size = New System.Drawing.Size(8, 153)
        Me.NextCat.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.NextCat, "Clic to Change Categories Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Cambiar la Página de Categorías.")
        Me.NextCat.UseVisualStyleBackColor = True
        Me.NextCat.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(26, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(26, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton2, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.Location = New System.Drawing.Point(26, 34)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton3, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.Color.White
        Me.RadioButton4.Location = New System.Drawing.Point(26, 49)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton4, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.Color.White
        Me.RadioButton5.Location = New System.Drawing.Point(26, 64)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton5, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.ForeColor = System.Drawing.Color.White
        Me.RadioButton6.Location = New System.Drawing.Point(26, 79)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton6, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.ForeColor = System.Drawing.Color.White
        Me.RadioButton7.Location = New System.Drawing.Point(26, 94)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton7.TabIndex = 6
        Me.RadioButton7.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton7, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.ForeColor = System.Drawing.Color.White
        Me.RadioButton8.Location = New System.Drawing.Point(26, 109)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton8.TabIndex = 7
        Me.RadioButton8.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton8, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.ForeColor = System.Drawing.Color.White
        Me.RadioButton9.Location = New System.Drawing.Point(26, 124)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton9.TabIndex = 8
        Me.RadioButton9.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton9, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.ForeColor = System.Drawing.Color.White
        Me.RadioButton10.Location = New System.Drawing.Point(26, 141)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton10.TabIndex = 9
        Me.RadioButton10.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton10, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.ForeColor = System.Drawing.Color.White
        Me.RadioButton11.Location = New System.Drawing.Point(91, 4)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton11.TabIndex = 10
        Me.RadioButton11.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton11, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.ForeColor = System.Drawing.Color.White
        Me.RadioButton12.Location = New System.Drawing.Point(91, 19)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton12.TabIndex = 11
        Me.RadioButton12.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton12, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.ForeColor = System.Drawing.Color.White
        Me.RadioButton13.Location = New System.Drawing.Point(91, 34)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton13.TabIndex = 12
        Me.RadioButton13.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton13, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton14.ForeColor = System.Drawing.Color.White
        Me.RadioButton14.Location = New System.Drawing.Point(91, 49)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton14.TabIndex = 13
        Me.RadioButton14.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton14, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton15.ForeColor = System.Drawing.Color.White
        Me.RadioButton15.Location = New System.Drawing.Point(91, 64)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton15.TabIndex = 14
        Me.RadioButton15.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton15, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton16.ForeColor = System.Drawing.Color.White
        Me.RadioButton16.Location = New System.Drawing.Point(91, 79)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton16.TabIndex = 15
        Me.RadioButton16.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton16, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton17.ForeColor = System.Drawing.Color.White
        Me.RadioButton17.Location = New System.Drawing.Point(91, 94)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton17.TabIndex = 16
        Me.RadioButton17.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton17, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton18.ForeColor = System.Drawing.Color.White
        Me.RadioButton18.Location = New System.Drawing.Point(91, 109)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton18.TabIndex = 17
        Me.RadioButton18.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton18, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton19.ForeColor = System.Drawing.Color.White
        Me.RadioButton19.Location = New System.Drawing.Point(91, 124)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton19.TabIndex = 18
        Me.RadioButton19.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton19, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.ForeColor = System.Drawing.Color.White
        Me.RadioButton20.Location = New System.Drawing.Point(91, 141)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton20.TabIndex = 19
        Me.RadioButton20.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton20, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton21.ForeColor = System.Drawing.Color.White
        Me.RadioButton21.Location = New System.Drawing.Point(157, 4)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton21.TabIndex = 20
        Me.RadioButton21.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton21, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton22.ForeColor = System.Drawing.Color.White
        Me.RadioButton22.Location = New System.Drawing.Point(157, 19)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton22.TabIndex = 21
        Me.RadioButton22.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton22, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton23.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton23.ForeColor = System.Drawing.Color.White
        Me.RadioButton23.Location = New System.Drawing.Point(157, 34)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton23.TabIndex = 22
        Me.RadioButton23.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton23, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton24.ForeColor = System.Drawing.Color.White
        Me.RadioButton24.Location = New System.Drawing.Point(157, 49)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton24.TabIndex = 23
        Me.RadioButton24.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton24, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton25.ForeColor = System.Drawing.Color.White
        Me.RadioButton25.Location = New System.Drawing.Point(157, 64)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton25.TabIndex = 24
        Me.RadioButton25.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton25, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton26.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton26.ForeColor = System.Drawing.Color.White
        Me.RadioButton26.Location = New System.Drawing.Point(157, 79)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton26.TabIndex = 25
        Me.RadioButton26.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton26, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton27.ForeColor = System.Drawing.Color.White
        Me.RadioButton27.Location = New System.Drawing.Point(157, 94)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton27.TabIndex = 26
        Me.RadioButton27.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton27, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton28.ForeColor = System.Drawing.Color.White
        Me.RadioButton28.Location = New System.Drawing.Point(157, 109)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton28.TabIndex = 27
        Me.RadioButton28.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton28, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton29.ForeColor = System.Drawing.Color.White
        Me.RadioButton29.Location = New System.Drawing.Point(157, 124)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton29.TabIndex = 28
        Me.RadioButton29.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton29, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton30.ForeColor = System.Drawing.Color.White
        Me.RadioButton30.Location = New System.Drawing.Point(157, 141)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton30.TabIndex = 29
        Me.RadioButton30.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton30, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RemoveOnePic
        '
        Me.RemoveOnePic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveOnePic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RemoveOnePic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemoveOnePic.Image = My.Resources.Resources.symbol_delete
        Me.RemoveOnePic.Location = New System.Drawing.Point(66, 5)
        Me.RemoveOnePic.Name = "RemoveOnePic"
        Me.RemoveOnePic.Size = New System.Drawing.Size(1, 1)
        Me.RemoveOnePic.TabIndex = 1255
        Me.ToolTip1.SetToolTip(Me.RemoveOnePic, "Clic to Remove Current Slide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Remover la Diapositiva Corriente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RemoveOnePic.UseVisualStyleBackColor = True
        '
        'RemoveAllPics
        '
        Me.RemoveAllPics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllPics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RemoveAllPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RemoveAllPics.Image = My.Resources.Resources.delete2
        Me.RemoveAllPics.Location = New System.Drawing.Point(5, 5)
        Me.RemoveAllPics.Name = "RemoveAllPics"
        Me.RemoveAllPics.Size = New System.Drawing.Size(1, 1)
        Me.RemoveAllPics.TabIndex = 1254
        Me.ToolTip1.SetToolTip(Me.RemoveAllPics, "Clic to Remove All Slides." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Remover Todas las Diapositivas.")
        Me.RemoveAllPics.UseVisualStyleBackColor = True
        '
        'PreviousPic
        '
        Me.PreviousPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PreviousPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviousPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviousPic.Image = My.Resources.Resources.arrow_left2
        Me.PreviousPic.Location = New System.Drawing.Point(3, 3)
        Me.PreviousPic.Name = "PreviousPic"
        Me.PreviousPic.Size = New System.Drawing.Size(1, 40)
        Me.PreviousPic.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.PreviousPic, "Clic to Go to Previous Slide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para ir a la Diapositiva Anterior.")
        Me.PreviousPic.UseVisualStyleBackColor = True
        '
        'NextPic
        '
        Me.NextPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NextPic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextPic.Image = My.Resources.Resources.arrow_right2
        Me.NextPic.Location = New System.Drawing.Point(3, 3)
        Me.NextPic.Name = "NextPic"
        Me.NextPic.Size = New System.Drawing.Size(1, 40)
        Me.NextPic.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.NextPic, "Clic to Go to Next Slide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para ir a la Diapositiva Siguiente.")
        Me.NextPic.UseVisualStyleBackColor = True
        '
        'PictureSlides
        '
        Me.PictureSlides.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureSlides.AutoSize = True
        Me.PictureSlides.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureSlides.ForeColor = System.Drawing.Color.White
        Me.PictureSlides.Location = New System.Drawing.Point(34, 2)
        Me.PictureSlides.Name = "PictureSlides"
        Me.PictureSlides.Size = New System.Drawing.Size(0, 5)
        Me.PictureSlides.TabIndex = 1256
        Me.ToolTip1.SetToolTip(Me.PictureSlides, "Slides Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Diapositivas.")
        '
        'RadioButton31
        '
        Me.RadioButton31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton31.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton31.ForeColor = System.Drawing.Color.White
        Me.RadioButton31.Location = New System.Drawing.Point(38, 4)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton31.TabIndex = 0
        Me.RadioButton31.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton31, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton32.ForeColor = System.Drawing.Color.White
        Me.RadioButton32.Location = New System.Drawing.Point(38, 21)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton32.TabIndex = 1
        Me.RadioButton32.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton32, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton33.ForeColor = System.Drawing.Color.White
        Me.RadioButton33.Location = New System.Drawing.Point(38, 38)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton33.TabIndex = 2
        Me.RadioButton33.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton33, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton34.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton34.ForeColor = System.Drawing.Color.White
        Me.RadioButton34.Location = New System.Drawing.Point(38, 55)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton34.TabIndex = 3
        Me.RadioButton34.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton34, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton35.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton35.ForeColor = System.Drawing.Color.White
        Me.RadioButton35.Location = New System.Drawing.Point(38, 72)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton35.TabIndex = 4
        Me.RadioButton35.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton35, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton36.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton36.ForeColor = System.Drawing.Color.White
        Me.RadioButton36.Location = New System.Drawing.Point(38, 89)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton36.TabIndex = 5
        Me.RadioButton36.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton36, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton37.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton37.ForeColor = System.Drawing.Color.White
        Me.RadioButton37.Location = New System.Drawing.Point(38, 106)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton37.TabIndex = 6
        Me.RadioButton37.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton37, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton38.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton38.ForeColor = System.Drawing.Color.White
        Me.RadioButton38.Location = New System.Drawing.Point(38, 123)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton38.TabIndex = 7
        Me.RadioButton38.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton38, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton39.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton39.ForeColor = System.Drawing.Color.White
        Me.RadioButton39.Location = New System.Drawing.Point(38, 140)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton39.TabIndex = 8
        Me.RadioButton39.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton39, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'RadioButton40
        '
        Me.RadioButton40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton40.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton40.ForeColor = System.Drawing.Color.White
        Me.RadioButton40.Location = New System.Drawing.Point(38, 160)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton40.TabIndex = 9
        Me.RadioButton40.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton40, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        Me.RadioButton41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton41.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton41.ForeColor = System.Drawing.Color.White
        Me.RadioButton41.Location = New System.Drawing.Point(126, 4)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton41.TabIndex = 10
        Me.RadioButton41.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton41, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'RadioButton42
        '
        Me.RadioButton42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton42.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton42.ForeColor = System.Drawing.Color.White
        Me.RadioButton42.Location = New System.Drawing.Point(126, 21)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton42.TabIndex = 11
        Me.RadioButton42.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton42, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton43.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton43.ForeColor = System.Drawing.Color.White
        Me.RadioButton43.Location = New System.Drawing.Point(126, 38)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton43.TabIndex = 12
        Me.RadioButton43.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton43, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton44.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton44.ForeColor = System.Drawing.Color.White
        Me.RadioButton44.Location = New System.Drawing.Point(126, 55)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton44.TabIndex = 13
        Me.RadioButton44.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton44, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'RadioButton45
        '
        Me.RadioButton45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton45.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton45.ForeColor = System.Drawing.Color.White
        Me.RadioButton45.Location = New System.Drawing.Point(126, 72)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton45.TabIndex = 14
        Me.RadioButton45.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton45, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'RadioButton46
        '
        Me.RadioButton46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton46.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton46.ForeColor = System.Drawing.Color.White
        Me.RadioButton46.Location = New System.Drawing.Point(126, 89)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton46.TabIndex = 15
        Me.RadioButton46.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton46, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton47.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton47.ForeColor = System.Drawing.Color.White
        Me.RadioButton47.Location = New System.Drawing.Point(126, 106)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton47.TabIndex = 16
        Me.RadioButton47.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton47, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton48.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton48.ForeColor = System.Drawing.Color.White
        Me.RadioButton48.Location = New System.Drawing.Point(126, 123)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton48.TabIndex = 17
        Me.RadioButton48.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton48, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton49.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton49.ForeColor = System.Drawing.Color.White
        Me.RadioButton49.Location = New System.Drawing.Point(126, 140)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton49.TabIndex = 18
        Me.RadioButton49.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton49, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton50.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton50.ForeColor = System.Drawing.Color.White
        Me.RadioButton50.Location = New System.Drawing.Point(126, 160)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton50.TabIndex = 19
        Me.RadioButton50.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton50, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton51.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton51.ForeColor = System.Drawing.Color.White
        Me.RadioButton51.Location = New System.Drawing.Point(216, 4)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton51.TabIndex = 20
        Me.RadioButton51.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton51, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton52.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton52.ForeColor = System.Drawing.Color.White
        Me.RadioButton52.Location = New System.Drawing.Point(216, 21)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton52.TabIndex = 21
        Me.RadioButton52.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton52, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opción.")
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton53.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton53.ForeColor = System.Drawing.Color.White
        Me.RadioButton53.Location = New System.Drawing.Point(216, 38)
        Me.RadioButton53.Name = "RadioButton53"
    End Sub

End Class
