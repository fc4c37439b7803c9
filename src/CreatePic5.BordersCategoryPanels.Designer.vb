Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic5))
        Me.rbDirection.Controls.Add(Me.Label8)
        Me.rbDirection.Controls.Add(Me.rbLR)
        Me.rbDirection.Controls.Add(Me.rbRL)
        Me.rbDirection.Controls.Add(Me.rbTB)
        Me.rbDirection.Controls.Add(Me.rbBT)
        Me.rbDirection.Font = New System.Drawing.Font("Engravers MT", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDirection.Location = New System.Drawing.Point(3, 8)
        Me.rbDirection.Name = "rbDirection"
        Me.rbDirection.Size = New System.Drawing.Size(38, 32)
        Me.rbDirection.TabIndex = 1269
        Me.rbDirection.TabStop = False
        Me.rbDirection.Text = "Animation Direction"
        Me.rbDirection.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label7.Location = New System.Drawing.Point(353, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 12)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "U2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.ForeColor = System.Drawing.SystemColors.ButtonFace
        Me.Label8.Location = New System.Drawing.Point(324, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 12)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "U1"
        '
        'rbLR
        '
        Me.rbLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbLR.Font = New System.Drawing.Font("Eras Light ITC", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbLR.Location = New System.Drawing.Point(8, 12)
        Me.rbLR.Name = "rbLR"
        Me.rbLR.Size = New System.Drawing.Size(69, 18)
        Me.rbLR.TabIndex = 1
        Me.rbLR.Text = "Left to Right"
        '
        'rbRL
        '
        Me.rbRL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbRL.Font = New System.Drawing.Font("Eras Light ITC", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRL.Location = New System.Drawing.Point(78, 12)
        Me.rbRL.Name = "rbRL"
        Me.rbRL.Size = New System.Drawing.Size(70, 19)
        Me.rbRL.TabIndex = 2
        Me.rbRL.Text = "Right to Left"
        '
        'rbTB
        '
        Me.rbTB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbTB.Font = New System.Drawing.Font("Eras Light ITC", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbTB.Location = New System.Drawing.Point(151, 12)
        Me.rbTB.Name = "rbTB"
        Me.rbTB.Size = New System.Drawing.Size(63, 17)
        Me.rbTB.TabIndex = 4
        Me.rbTB.Text = "Top to Bottom"
        '
        'rbBT
        '
        Me.rbBT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbBT.Font = New System.Drawing.Font("Eras Light ITC", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbBT.Location = New System.Drawing.Point(217, 12)
        Me.rbBT.Name = "rbBT"
        Me.rbBT.Size = New System.Drawing.Size(96, 16)
        Me.rbBT.TabIndex = 5
        Me.rbBT.Text = "Bottom to Top"
        '
        'SpareTableLayout
        '
        Me.SpareTableLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.SpareTableLayout.ColumnCount = 1
        Me.SpareTableLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.SpareTableLayout.Location = New System.Drawing.Point(5, 5)
        Me.SpareTableLayout.Name = "SpareTableLayout"
        Me.SpareTableLayout.RowCount = 6
        Me.SpareTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66908!))
        Me.SpareTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66908!))
        Me.SpareTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66908!))
        Me.SpareTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66241!))
        Me.SpareTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66908!))
        Me.SpareTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.6613!))
        Me.SpareTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SpareTableLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.SpareTableLayout.Size = New System.Drawing.Size(0, 0)
        Me.SpareTableLayout.TabIndex = 1264
        Me.ToolTip1.SetToolTip(Me.SpareTableLayout, "Drag to desired location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar a la localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move the Web Frame." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover el Navegador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SpareTableLayout.Visible = False
        '
        'ClicGo
        '
        Me.ClicGo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClicGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClicGo.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ClicGo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ClicGo.Image = My.Resources.Resources.find2
        Me.ClicGo.Location = New System.Drawing.Point(4, 203)
        Me.ClicGo.Name = "ClicGo"
        Me.ClicGo.Size = New System.Drawing.Size(16, 17)
        Me.ClicGo.TabIndex = 1255
        Me.ToolTip1.SetToolTip(Me.ClicGo, "Access the Current Url using an External Web Browser." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar esta Dirección usando un Navegador Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ClicGo.UseVisualStyleBackColor = True
        '
        'btnCrop
        '
        Me.btnCrop.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCrop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCrop.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCrop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCrop.Image = My.Resources.Resources.snapshot
        Me.btnCrop.Location = New System.Drawing.Point(4, 156)
        Me.btnCrop.Name = "btnCrop"
        Me.btnCrop.Size = New System.Drawing.Size(16, 17)
        Me.btnCrop.TabIndex = 1261
        Me.ToolTip1.SetToolTip(Me.btnCrop, "Take a Screen Snap Shot." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tomar una Fotografía de la Pantalla de su Computador.")
        Me.btnCrop.UseVisualStyleBackColor = True
        '
        'WebDigest
        '
        Me.WebDigest.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebDigest.AutoSize = True
        Me.WebDigest.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.WebDigest.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.WebDigest.ForeColor = System.Drawing.Color.White
        Me.WebDigest.Location = New System.Drawing.Point(91, 100)
        Me.WebDigest.Name = "WebDigest"
        Me.WebDigest.Size = New System.Drawing.Size(145, 32)
        Me.WebDigest.TabIndex = 0
        Me.WebDigest.TabStop = True
        Me.WebDigest.Text = "Web Digest"
        Me.ToolTip1.SetToolTip(Me.WebDigest, "Automatic Web Page Launcher." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lanzador Automático de Páginas del Internet.")
        Me.WebDigest.UseVisualStyleBackColor = True
        '
        'GamesOn
        '
        Me.GamesOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GamesOn.AutoSize = True
        Me.GamesOn.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GamesOn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GamesOn.ForeColor = System.Drawing.Color.White
        Me.GamesOn.Location = New System.Drawing.Point(18, 100)
        Me.GamesOn.Name = "GamesOn"
        Me.GamesOn.Size = New System.Drawing.Size(128, 32)
        Me.GamesOn.TabIndex = 0
        Me.GamesOn.Text = "Games On"
        Me.ToolTip1.SetToolTip(Me.GamesOn, "Activate dordaRix Games." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Juegos de dordaRix.")
        Me.GamesOn.UseVisualStyleBackColor = True
        '
        'GamesOff
        '
        Me.GamesOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GamesOff.AutoSize = True
        Me.GamesOff.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GamesOff.Checked = True
        Me.GamesOff.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GamesOff.ForeColor = System.Drawing.Color.White
        Me.GamesOff.Location = New System.Drawing.Point(180, 100)
        Me.GamesOff.Name = "GamesOff"
        Me.GamesOff.Size = New System.Drawing.Size(131, 32)
        Me.GamesOff.TabIndex = 1
        Me.GamesOff.TabStop = True
        Me.GamesOff.Text = "Games Off"
        Me.ToolTip1.SetToolTip(Me.GamesOff, "Deactivate dordaRix Games." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desactivar Juegos de dordaRix." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GamesOff.UseVisualStyleBackColor = True
        '
        'uMix
        '
        Me.uMix.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.uMix.AutoSize = True
        Me.uMix.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.uMix.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.uMix.ForeColor = System.Drawing.Color.White
        Me.uMix.Location = New System.Drawing.Point(125, 100)
        Me.uMix.Name = "uMix"
        Me.uMix.Size = New System.Drawing.Size(77, 32)
        Me.uMix.TabIndex = 0
        Me.uMix.TabStop = True
        Me.uMix.Text = "uMix"
        Me.ToolTip1.SetToolTip(Me.uMix, "You Create the Mix." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Usted es el Creador del Mixeo.")
        Me.uMix.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.Color.DimGray
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.BorderPictureBox3)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.MinimumSize = New System.Drawing.Size(5, 183)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(5, 495)
        Me.Panel3.TabIndex = 4
        Me.Panel3.Visible = False
        '
        'BorderPictureBox3
        '
        Me.BorderPictureBox3.BackColor = System.Drawing.Color.White
        Me.BorderPictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox3.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.BorderPictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox3.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox3.Name = "BorderPictureBox3"
        Me.BorderPictureBox3.Size = New System.Drawing.Size(3, 493)
        Me.BorderPictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox3.TabIndex = 1675
        Me.BorderPictureBox3.TabStop = False
        Me.BorderPictureBox3.Visible = False
        '
        'Panel4
        '
        Me.Panel4.AllowDrop = True
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.BorderPictureBox4)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(5, 0)
        Me.Panel4.MinimumSize = New System.Drawing.Size(256, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(795, 5)
        Me.Panel4.TabIndex = 5
        Me.Panel4.Visible = False
        '
        'BorderPictureBox4
        '
        Me.BorderPictureBox4.BackColor = System.Drawing.Color.White
        Me.BorderPictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderPictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox4.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox4.Name = "BorderPictureBox4"
        Me.BorderPictureBox4.Size = New System.Drawing.Size(795, 5)
        Me.BorderPictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox4.TabIndex = 1675
        Me.BorderPictureBox4.TabStop = False
        Me.BorderPictureBox4.Visible = False
        '
        'CreatePictureBox1
        '
        Me.CreatePictureBox1.BackColor = System.Drawing.Color.Black
        Me.CreatePictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreatePictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreatePictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreatePictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreatePictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.Image = My.Resources.Resources.JUSTClicPg
        Me.CreatePictureBox1.InitialImage = Nothing
        Me.CreatePictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.CreatePictureBox1.Name = "CreatePictureBox1"
        Me.CreatePictureBox1.Size = New System.Drawing.Size(322, 227)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 1
        Me.CreatePictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BorderPictureBox1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(795, 5)
        Me.Panel1.MinimumSize = New System.Drawing.Size(5, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 490)
        Me.Panel1.TabIndex = 2
        Me.Panel1.Visible = False
        '
        'BorderPictureBox1
        '
        Me.BorderPictureBox1.BackColor = System.Drawing.Color.White
        Me.BorderPictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.BorderPictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox1.Name = "BorderPictureBox1"
        Me.BorderPictureBox1.Size = New System.Drawing.Size(3, 488)
        Me.BorderPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox1.TabIndex = 0
        Me.BorderPictureBox1.TabStop = False
        Me.BorderPictureBox1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.AllowDrop = True
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.BorderPictureBox2)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 495)
        Me.Panel2.MinimumSize = New System.Drawing.Size(263, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(800, 5)
        Me.Panel2.TabIndex = 3
        Me.Panel2.Visible = False
        '
        'BorderPictureBox2
        '
        Me.BorderPictureBox2.BackColor = System.Drawing.Color.White
        Me.BorderPictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderPictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox2.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox2.Name = "BorderPictureBox2"
        Me.BorderPictureBox2.Size = New System.Drawing.Size(798, 3)
        Me.BorderPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox2.TabIndex = 1675
        Me.BorderPictureBox2.TabStop = False
        Me.BorderPictureBox2.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 60000
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 1000
        '
        'AxAcroPDF1
        '
        Me.AxAcroPDF1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxAcroPDF1.Enabled = True
        Me.AxAcroPDF1.Location = New System.Drawing.Point(9, 7)
        Me.AxAcroPDF1.Name = "AxAcroPDF1"
        Me.AxAcroPDF1.OcxState = CType(resources.GetObject("AxAcroPDF1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxAcroPDF1.Size = New System.Drawing.Size(24, 1)
        Me.AxAcroPDF1.TabIndex = 9
        Me.AxAcroPDF1.Visible = False
        '
        'ClicFileExplorer
        '
        Me.ClicFileExplorer.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.ClicFileExplorer.ColumnCount = 3
        Me.ClicFileExplorer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88!))
        Me.ClicFileExplorer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23!))
        Me.ClicFileExplorer.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.89!))
        Me.ClicFileExplorer.Controls.Add(Me.GoBack, 0, 0)
        Me.ClicFileExplorer.Controls.Add(Me.WebBrowser3, 1, 1)
        Me.ClicFileExplorer.Controls.Add(Me.GoFoward, 2, 0)
        Me.ClicFileExplorer.Controls.Add(Me.FileExlporerTxt, 1, 0)
        Me.ClicFileExplorer.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ClicFileExplorer.Location = New System.Drawing.Point(609, 209)
        Me.ClicFileExplorer.Name = "ClicFileExplorer"
        Me.ClicFileExplorer.RowCount = 2
        Me.ClicFileExplorer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.11!))
        Me.ClicFileExplorer.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89!))
        Me.ClicFileExplorer.Size = New System.Drawing.Size(47, 42)
        Me.ClicFileExplorer.TabIndex = 1251
        Me.ClicFileExplorer.Visible = False
        '
        'FileExlporerTxt
        '
        Me.FileExlporerTxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FileExlporerTxt.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileExlporerTxt.Location = New System.Drawing.Point(10, 5)
        Me.FileExlporerTxt.Name = "FileExlporerTxt"
        Me.FileExlporerTxt.Size = New System.Drawing.Size(26, 33)
        Me.FileExlporerTxt.TabIndex = 28
        '
        'SpeechModule
        '
        Me.SpeechModule.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.SpeechModule.ColumnCount = 3
        Me.SpeechModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88!))
        Me.SpeechModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23!))
        Me.SpeechModule.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.89!))
        Me.SpeechModule.Controls.Add(Me.Label3, 1, 0)
        Me.SpeechModule.Controls.Add(Me.ReadTextInReader, 0, 0)
        Me.SpeechModule.Controls.Add(Me.NewsReadertxt, 1, 1)
        Me.SpeechModule.Controls.Add(Me.TextReaderClear, 2, 0)
        Me.SpeechModule.Cursor = System.Windows.Forms.Cursors.Cross
        Me.SpeechModule.Location = New System.Drawing.Point(403, 161)
        Me.SpeechModule.Name = "SpeechModule"
        Me.SpeechModule.RowCount = 2
        Me.SpeechModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.11!))
        Me.SpeechModule.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89!))
        Me.SpeechModule.Size = New System.Drawing.Size(23, 21)
        Me.SpeechModule.TabIndex = 1252
        Me.SpeechModule.Visible = False
        '
        'CategorySelection
        '
        Me.CategorySelection.AllowDrop = True
        Me.CategorySelection.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.CategorySelection.ColumnCount = 3
        Me.CategorySelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.CategorySelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.CategorySelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.CategorySelection.Controls.Add(Me.LoadCategory, 2, 0)
        Me.CategorySelection.Controls.Add(Me.SiteRefreshCat, 0, 0)
        Me.CategorySelection.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.CategorySelection.Controls.Add(Me.TableLayoutPanel5, 2, 1)
        Me.CategorySelection.Controls.Add(Me.CategoryLbl, 1, 0)
        Me.CategorySelection.Controls.Add(Me.TableLayoutPanel1, 1, 1)
        Me.CategorySelection.Cursor = System.Windows.Forms.Cursors.Cross
        Me.CategorySelection.Location = New System.Drawing.Point(259, 26)
        Me.CategorySelection.Name = "CategorySelection"
        Me.CategorySelection.RowCount = 3
        Me.CategorySelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.CategorySelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.CategorySelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.CategorySelection.Size = New System.Drawing.Size(249, 212)
        Me.CategorySelection.TabIndex = 1254
        Me.CategorySelection.Visible = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.HomeCat, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(5, 25)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 159.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(12, 159)
        Me.TableLayoutPanel4.TabIndex = 1252
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.NextCat, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(230, 25)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 159.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(14, 159)
        Me.TableLayoutPanel5.TabIndex = 1251
        '
        'CategoryLbl
        '
        Me.CategoryLbl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CategoryLbl.AutoSize = True
        Me.CategoryLbl.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryLbl.ForeColor = System.Drawing.Color.White
        Me.CategoryLbl.Location = New System.Drawing.Point(27, 2)
        Me.CategoryLbl.Name = "CategoryLbl"
        Me.CategoryLbl.Size = New System.Drawing.Size(193, 18)
        Me.CategoryLbl.TabIndex = 1256
        Me.CategoryLbl.Text = "CHOOSE A WEB LINK"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton9, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton10, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton11, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton12, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton13, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton14, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton15, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton16, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton17, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton18, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton19, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton20, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton21, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton22, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton23, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton24, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton25, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton26, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton27, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton28, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton29, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton30, 2, 9)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(25, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(197, 159)
        Me.TableLayoutPanel1.TabIndex = 1257
        '
        'MyPicturesDisplay
        '
        Me.MyPicturesDisplay.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.MyPicturesDisplay.ColumnCount = 3
        Me.MyPicturesDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.MyPicturesDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.MyPicturesDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.MyPicturesDisplay.Controls.Add(Me.RemoveOnePic, 2, 0)
        Me.MyPicturesDisplay.Controls.Add(Me.RemoveAllPics, 0, 0)
        Me.MyPicturesDisplay.Controls.Add(Me.TableLayoutPanel7, 0, 1)
        Me.MyPicturesDisplay.Controls.Add(Me.TableLayoutPanel8, 2, 1)
        Me.MyPicturesDisplay.Controls.Add(Me.PictureSlides, 1, 0)
        Me.MyPicturesDisplay.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MyPicturesDisplay.Location = New System.Drawing.Point(530, 120)
        Me.MyPicturesDisplay.Name = "MyPicturesDisplay"
        Me.MyPicturesDisplay.RowCount = 2
        Me.MyPicturesDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.MyPicturesDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.MyPicturesDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MyPicturesDisplay.Size = New System.Drawing.Size(71, 63)
        Me.MyPicturesDisplay.TabIndex = 1255
        Me.MyPicturesDisplay.Visible = False
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.PreviousPic, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(5, 12)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(1, 46)
        Me.TableLayoutPanel7.TabIndex = 1252
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.NextPic, 0, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(66, 12)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(1, 46)
        Me.TableLayoutPanel8.TabIndex = 1251
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton31, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton32, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton33, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton34, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton35, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton36, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton37, 0, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton38, 0, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton39, 0, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton40, 0, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton41, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton42, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton43, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton44, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton45, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton46, 1, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton47, 1, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton48, 1, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton49, 1, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton50, 1, 9)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton51, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton52, 2, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton53, 2, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton54, 2, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton55, 2, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton56, 2, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton57, 2, 6)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton58, 2, 7)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton59, 2, 8)
        Me.TableLayoutPanel11.Controls.Add(Me.RadioButton60, 2, 9)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(32, 27)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 10
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(268, 180)
        Me.TableLayoutPanel11.TabIndex = 1257
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 3
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton61, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton62, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton63, 0, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton64, 0, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton65, 0, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton66, 0, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton67, 0, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton68, 0, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton69, 0, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton70, 0, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton71, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton72, 1, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton73, 1, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton74, 1, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton75, 1, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton76, 1, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton77, 1, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton78, 1, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton79, 1, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton80, 1, 9)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton81, 2, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton82, 2, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton83, 2, 2)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton84, 2, 3)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton85, 2, 4)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton86, 2, 5)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton87, 2, 6)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton88, 2, 7)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton89, 2, 8)
        Me.TableLayoutPanel15.Controls.Add(Me.RadioButton90, 2, 9)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(11, 12)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 10
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(47, 39)
        Me.TableLayoutPanel15.TabIndex = 1257
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel17.ColumnCount = 3
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton91, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton92, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton93, 0, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton94, 0, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton95, 0, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton96, 0, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton97, 0, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton98, 0, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton99, 0, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton100, 0, 9)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton101, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton102, 1, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton103, 1, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton104, 1, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton105, 1, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton106, 1, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton107, 1, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton108, 1, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton109, 1, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton110, 1, 9)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton111, 2, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton112, 2, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton113, 2, 2)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton114, 2, 3)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton115, 2, 4)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton116, 2, 5)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton117, 2, 6)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton118, 2, 7)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton119, 2, 8)
        Me.TableLayoutPanel17.Controls.Add(Me.RadioButton120, 2, 9)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(15, 11)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 10
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(86, 37)
        Me.TableLayoutPanel17.TabIndex = 1257
        '
        'CategorySelection2
        '
        Me.CategorySelection2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.CategorySelection2.ColumnCount = 3
        Me.CategorySelection2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.CategorySelection2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.CategorySelection2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.CategorySelection2.Controls.Add(Me.LoadCategory2, 2, 0)
        Me.CategorySelection2.Controls.Add(Me.SiteRefreshCat2, 0, 0)
        Me.CategorySelection2.Controls.Add(Me.TableLayoutPanel9, 0, 1)
        Me.CategorySelection2.Controls.Add(Me.TableLayoutPanel10, 2, 1)
        Me.CategorySelection2.Controls.Add(Me.Label1, 1, 0)
        Me.CategorySelection2.Controls.Add(Me.TableLayoutPanel11, 1, 1)
        Me.CategorySelection2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.CategorySelection2.Location = New System.Drawing.Point(520, 16)
        Me.CategorySelection2.Name = "CategorySelection2"
        Me.CategorySelection2.RowCount = 2
        Me.CategorySelection2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.CategorySelection2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.CategorySelection2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.CategorySelection2.Size = New System.Drawing.Size(334, 212)
        Me.CategorySelection2.TabIndex = 1259
        Me.CategorySelection2.Visible = False
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.PreviousCat, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(5, 27)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 1
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(19, 180)
        Me.TableLayoutPanel9.TabIndex = 1252
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.NextCat2, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(308, 27)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(21, 180)
        Me.TableLayoutPanel10.TabIndex = 1251
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(39, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(253, 20)
        Me.Label1.TabIndex = 1256
        Me.Label1.Text = "CHOOSE A SELECTION"
        '
        'CategorySelection3
        '
        Me.CategorySelection3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.CategorySelection3.ColumnCount = 3
        Me.CategorySelection3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.88232!))
        Me.CategorySelection3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 84.23264!))
        Me.CategorySelection3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.885041!))
        Me.CategorySelection3.Controls.Add(Me.Button5, 2, 0)
        Me.CategorySelection3.Controls.Add(Me.Button6, 0, 0)
        Me.CategorySelection3.Controls.Add(Me.TableLayoutPanel12, 0, 1)
        Me.CategorySelection3.Controls.Add(Me.TableLayoutPanel13, 2, 1)
        Me.CategorySelection3.Controls.Add(Me.Label2, 1, 0)
        Me.CategorySelection3.Controls.Add(Me.TableLayoutPanel15, 1, 1)
        Me.CategorySelection3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.CategorySelection3.Location = New System.Drawing.Point(530, 186)
        Me.CategorySelection3.Name = "CategorySelection3"
        Me.CategorySelection3.RowCount = 2
        Me.CategorySelection3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.10526!))
        Me.CategorySelection3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.89474!))
        Me.CategorySelection3.Size = New System.Drawing.Size(71, 56)
        Me.CategorySelection3.TabIndex = 1260
        Me.CategorySelection3.Visible = False
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.PreviousCat2, 0, 0)
    End Sub

End Class
