Partial Class PlayerControl
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'fowardselec1
        '
        Me.fowardselec1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fowardselec1.TabIndex = 1192
        Me.fowardselec1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.fowardselec1, "Forward Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una Selección.")
        '
        'Seleclist
        '
        Me.Seleclist.BackColor = System.Drawing.Color.Transparent
        Me.Seleclist.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Seleclist.Image = My.Resources.Resources.application_add
        Me.Seleclist.Location = New System.Drawing.Point(8, 14)
        Me.Seleclist.Name = "Seleclist"
        Me.Seleclist.Size = New System.Drawing.Size(16, 16)
        Me.Seleclist.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Seleclist.TabIndex = 427
        Me.Seleclist.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Seleclist, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Selecciones.")
        '
        'removeselec
        '
        Me.removeselec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.removeselec.Image = My.Resources.Resources.application_delete
        Me.removeselec.Location = New System.Drawing.Point(168, 14)
        Me.removeselec.Name = "removeselec"
        Me.removeselec.Size = New System.Drawing.Size(16, 16)
        Me.removeselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.removeselec.TabIndex = 429
        Me.removeselec.TabStop = False
        Me.ToolTip1.SetToolTip(Me.removeselec, "Remove a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una Selección.")
        '
        'Unpause
        '
        Me.Unpause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause.Image = My.Resources.Resources.bgroundBlack
        Me.Unpause.Location = New System.Drawing.Point(144, 14)
        Me.Unpause.Name = "Unpause"
        Me.Unpause.Size = New System.Drawing.Size(16, 16)
        Me.Unpause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause.TabIndex = 1211
        Me.Unpause.TabStop = False
        Me.Unpause.Visible = False
        '
        'CheckBoxPly1AutVol
        '
        Me.CheckBoxPly1AutVol.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxPly1AutVol.AutoSize = True
        Me.CheckBoxPly1AutVol.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxPly1AutVol.FlatAppearance.BorderSize = 0
        Me.CheckBoxPly1AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly1AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly1AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly1AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly1AutVol.Location = New System.Drawing.Point(-202, 121)
        Me.CheckBoxPly1AutVol.Name = "CheckBoxPly1AutVol"
        Me.CheckBoxPly1AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxPly1AutVol.Size = New System.Drawing.Size(144, 26)
        Me.CheckBoxPly1AutVol.TabIndex = 1184
        Me.CheckBoxPly1AutVol.Text = "Automatic Volume Control" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control Automático de Volúmen "
        Me.CheckBoxPly1AutVol.UseVisualStyleBackColor = False
        '
        'Pause
        '
        Me.Pause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pause.Image = My.Resources.Resources.control_pause
        Me.Pause.Location = New System.Drawing.Point(99, 14)
        Me.Pause.Name = "Pause"
        Me.Pause.Size = New System.Drawing.Size(16, 16)
        Me.Pause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pause.TabIndex = 1210
        Me.Pause.TabStop = False
        Me.Pause.Visible = False
        '
        'songsearcherup
        '
        Me.songsearcherup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup.Image = My.Resources.Resources.sport_golf
        Me.songsearcherup.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup.Name = "songsearcherup"
        Me.songsearcherup.Size = New System.Drawing.Size(15, 15)
        Me.songsearcherup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup.TabIndex = 1238
        Me.songsearcherup.TabStop = False
        Me.songsearcherup.Visible = False
        '
        'SrchAutoPlay
        '
        Me.SrchAutoPlay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SrchAutoPlay.AutoSize = True
        Me.SrchAutoPlay.BackColor = System.Drawing.Color.Transparent
        Me.SrchAutoPlay.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.SrchAutoPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SrchAutoPlay.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrchAutoPlay.ForeColor = System.Drawing.Color.White
        Me.SrchAutoPlay.Location = New System.Drawing.Point(-16, 46)
        Me.SrchAutoPlay.Name = "SrchAutoPlay"
        Me.SrchAutoPlay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SrchAutoPlay.Size = New System.Drawing.Size(27, 37)
        Me.SrchAutoPlay.TabIndex = 1244
        Me.SrchAutoPlay.Text = "Auto" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Play"
        Me.SrchAutoPlay.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SrchAutoPlay.UseVisualStyleBackColor = False
        '
        'Timer7
        '
        Me.Timer7.Interval = 1000
        '
        'Timer33
        '
        Me.Timer33.Interval = 1
        '
        'Timer25
        '
        Me.Timer25.Interval = 1
        '
        'ControlsAccessHide
        '
        Me.ControlsAccessHide.BackColor = System.Drawing.Color.Transparent
        Me.ControlsAccessHide.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ControlsAccessHide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ControlsAccessHide.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ControlsAccessHide.FlatAppearance.BorderSize = 0
        Me.ControlsAccessHide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ControlsAccessHide.Image = My.Resources.Resources.application
        Me.ControlsAccessHide.Location = New System.Drawing.Point(75, 17)
        Me.ControlsAccessHide.Name = "ControlsAccessHide"
        Me.ControlsAccessHide.Size = New System.Drawing.Size(16, 16)
        Me.ControlsAccessHide.TabIndex = 1010
        Me.ToolTip1.SetToolTip(Me.ControlsAccessHide, "Hide Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles.")
        Me.ControlsAccessHide.UseVisualStyleBackColor = False
        '
        'nowplayingmnu
        '
        Me.nowplayingmnu.BackColor = System.Drawing.Color.Transparent
        Me.nowplayingmnu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nowplayingmnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nowplayingmnu.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.nowplayingmnu.FlatAppearance.BorderSize = 0
        Me.nowplayingmnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nowplayingmnu.Image = My.Resources.Resources.layout_join_vertical
        Me.nowplayingmnu.Location = New System.Drawing.Point(122, 17)
        Me.nowplayingmnu.Name = "nowplayingmnu"
        Me.nowplayingmnu.Size = New System.Drawing.Size(16, 16)
        Me.nowplayingmnu.TabIndex = 1011
        Me.ToolTip1.SetToolTip(Me.nowplayingmnu, "View Playlists and Visualizers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Listados y los Visualizadores.")
        Me.nowplayingmnu.UseVisualStyleBackColor = False
        '
        'ScrnTrkVolOn
        '
        Me.ScrnTrkVolOn.BackColor = System.Drawing.Color.Transparent
        Me.ScrnTrkVolOn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ScrnTrkVolOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScrnTrkVolOn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ScrnTrkVolOn.FlatAppearance.BorderSize = 0
        Me.ScrnTrkVolOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScrnTrkVolOn.Image = My.Resources.Resources.control_equalizer
        Me.ScrnTrkVolOn.Location = New System.Drawing.Point(168, 17)
        Me.ScrnTrkVolOn.Name = "ScrnTrkVolOn"
        Me.ScrnTrkVolOn.Size = New System.Drawing.Size(16, 16)
        Me.ScrnTrkVolOn.TabIndex = 1013
        Me.ToolTip1.SetToolTip(Me.ScrnTrkVolOn, "View Externals Player Slider." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Controlador de Volumen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Reproductor Externo.")
        Me.ScrnTrkVolOn.UseVisualStyleBackColor = False
        '
        'nowplayingmnuhider
        '
        Me.nowplayingmnuhider.BackColor = System.Drawing.Color.Transparent
        Me.nowplayingmnuhider.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.nowplayingmnuhider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nowplayingmnuhider.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.nowplayingmnuhider.FlatAppearance.BorderSize = 0
        Me.nowplayingmnuhider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nowplayingmnuhider.Image = My.Resources.Resources.layout_split_vertical
        Me.nowplayingmnuhider.Location = New System.Drawing.Point(144, 17)
        Me.nowplayingmnuhider.Name = "nowplayingmnuhider"
        Me.nowplayingmnuhider.Size = New System.Drawing.Size(16, 16)
        Me.nowplayingmnuhider.TabIndex = 1012
        Me.ToolTip1.SetToolTip(Me.nowplayingmnuhider, "Hide Playlists and Visualizers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esconder Listados y los Visualizadores.")
        Me.nowplayingmnuhider.UseVisualStyleBackColor = False
        '
        'ControlsAccess
        '
        Me.ControlsAccess.BackColor = System.Drawing.Color.Transparent
        Me.ControlsAccess.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ControlsAccess.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ControlsAccess.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ControlsAccess.FlatAppearance.BorderSize = 0
        Me.ControlsAccess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ControlsAccess.Image = My.Resources.Resources.application_view_detail
        Me.ControlsAccess.Location = New System.Drawing.Point(52, 17)
        Me.ControlsAccess.Name = "ControlsAccess"
        Me.ControlsAccess.Size = New System.Drawing.Size(16, 16)
        Me.ControlsAccess.TabIndex = 1015
        Me.ToolTip1.SetToolTip(Me.ControlsAccess, "View Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver los Controles." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ControlsAccess.UseVisualStyleBackColor = False
        '
        'ScrnTrkVolOff
        '
        Me.ScrnTrkVolOff.BackColor = System.Drawing.Color.Transparent
        Me.ScrnTrkVolOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ScrnTrkVolOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScrnTrkVolOff.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.ScrnTrkVolOff.FlatAppearance.BorderSize = 0
        Me.ScrnTrkVolOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScrnTrkVolOff.Image = My.Resources.Resources.sport_golf
        Me.ScrnTrkVolOff.Location = New System.Drawing.Point(189, 17)
        Me.ScrnTrkVolOff.Name = "ScrnTrkVolOff"
        Me.ScrnTrkVolOff.Size = New System.Drawing.Size(18, 16)
        Me.ScrnTrkVolOff.TabIndex = 1014
        Me.ToolTip1.SetToolTip(Me.ScrnTrkVolOff, "Hide Externals Player Slider." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Controlador de Volumen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Reproductor Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ScrnTrkVolOff.UseVisualStyleBackColor = False
        '
        'Timer50
        '
        Me.Timer50.Interval = 1
        '
        'Timer81
        '
        Me.Timer81.Interval = 1
        '
        'Timer51
        '
        Me.Timer51.Interval = 1
        '
        'Timer89
        '
        Me.Timer89.Interval = 1
        '
        'TurnRandomOn
        '
        Me.TurnRandomOn.BackColor = System.Drawing.Color.Transparent
        Me.TurnRandomOn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TurnRandomOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TurnRandomOn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TurnRandomOn.FlatAppearance.BorderSize = 0
        Me.TurnRandomOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TurnRandomOn.Image = My.Resources.Resources.add
        Me.TurnRandomOn.Location = New System.Drawing.Point(7, 16)
        Me.TurnRandomOn.Name = "TurnRandomOn"
        Me.TurnRandomOn.Size = New System.Drawing.Size(18, 18)
        Me.TurnRandomOn.TabIndex = 1016
        Me.ToolTip1.SetToolTip(Me.TurnRandomOn, "Activate Random Item Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Selecciones Al Azar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TurnRandomOn.UseVisualStyleBackColor = False
        '
        'TurnRandomOff
        '
        Me.TurnRandomOff.BackColor = System.Drawing.Color.Transparent
        Me.TurnRandomOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TurnRandomOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TurnRandomOff.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TurnRandomOff.FlatAppearance.BorderSize = 0
        Me.TurnRandomOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TurnRandomOff.Image = My.Resources.Resources.minus
        Me.TurnRandomOff.Location = New System.Drawing.Point(28, 16)
        Me.TurnRandomOff.Name = "TurnRandomOff"
        Me.TurnRandomOff.Size = New System.Drawing.Size(18, 18)
        Me.TurnRandomOff.TabIndex = 1601
        Me.ToolTip1.SetToolTip(Me.TurnRandomOff, "Deactivate Random Item Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desactivar Selecciones Al Azar.")
        Me.TurnRandomOff.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.MenuShrink)
        Me.GroupBox1.Controls.Add(Me.nowplayingmnuhider)
        Me.GroupBox1.Controls.Add(Me.TurnRandomOff)
        Me.GroupBox1.Controls.Add(Me.ControlsAccessHide)
        Me.GroupBox1.Controls.Add(Me.nowplayingmnu)
        Me.GroupBox1.Controls.Add(Me.ScrnTrkVolOn)
        Me.GroupBox1.Controls.Add(Me.ScrnTrkVolOff)
        Me.GroupBox1.Controls.Add(Me.ControlsAccess)
        Me.GroupBox1.Controls.Add(Me.TurnRandomOn)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(852, 487)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(10, 30)
        Me.GroupBox1.TabIndex = 1602
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Controls I - Controles I"
        Me.GroupBox1.Visible = False
        '
        'MenuShrink
        '
        Me.MenuShrink.BackColor = System.Drawing.Color.Transparent
        Me.MenuShrink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuShrink.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.MenuShrink.FlatAppearance.BorderSize = 0
        Me.MenuShrink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuShrink.Image = My.Resources.Resources.application_get
        Me.MenuShrink.Location = New System.Drawing.Point(98, 18)
        Me.MenuShrink.Name = "MenuShrink"
        Me.MenuShrink.Size = New System.Drawing.Size(16, 16)
        Me.MenuShrink.TabIndex = 1602
        Me.ToolTip1.SetToolTip(Me.MenuShrink, "Minimize Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MenuShrink.UseVisualStyleBackColor = False
        Me.MenuShrink.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BorderOff)
        Me.GroupBox2.Controls.Add(Me.BorderOn)
        Me.GroupBox2.Controls.Add(Me.TranspOff)
        Me.GroupBox2.Controls.Add(Me.TranspOn)
        Me.GroupBox2.Controls.Add(Me.CallCollageText)
        Me.GroupBox2.Controls.Add(Me.CallCollageI)
        Me.GroupBox2.Controls.Add(Me.poweroff)
        Me.GroupBox2.Controls.Add(Me.RemoveAllSelecR)
        Me.GroupBox2.Controls.Add(Me.EraseAllSelections)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(805, 491)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(10, 28)
        Me.GroupBox2.TabIndex = 1603
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Controls II - Controles II"
        Me.GroupBox2.Visible = False
        '
        'BorderOff
        '
        Me.BorderOff.BackColor = System.Drawing.Color.Transparent
        Me.BorderOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderOff.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BorderOff.FlatAppearance.BorderSize = 0
        Me.BorderOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BorderOff.Image = My.Resources.Resources.minus
        Me.BorderOff.Location = New System.Drawing.Point(74, 16)
        Me.BorderOff.Name = "BorderOff"
        Me.BorderOff.Size = New System.Drawing.Size(18, 18)
        Me.BorderOff.TabIndex = 1607
        Me.ToolTip1.SetToolTip(Me.BorderOff, "Deactivate Random Item Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desactivar Selecciones Al Azar.")
        Me.BorderOff.UseVisualStyleBackColor = False
        '
        'BorderOn
        '
        Me.BorderOn.BackColor = System.Drawing.Color.Transparent
        Me.BorderOn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderOn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BorderOn.FlatAppearance.BorderSize = 0
        Me.BorderOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BorderOn.Image = My.Resources.Resources.add
        Me.BorderOn.Location = New System.Drawing.Point(53, 16)
        Me.BorderOn.Name = "BorderOn"
        Me.BorderOn.Size = New System.Drawing.Size(18, 18)
        Me.BorderOn.TabIndex = 1606
        Me.ToolTip1.SetToolTip(Me.BorderOn, "Activate Border." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar el Marco." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BorderOn.UseVisualStyleBackColor = False
        '
        'TranspOff
        '
        Me.TranspOff.BackColor = System.Drawing.Color.Transparent
        Me.TranspOff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TranspOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspOff.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TranspOff.FlatAppearance.BorderSize = 0
        Me.TranspOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspOff.Image = My.Resources.Resources.minus
        Me.TranspOff.Location = New System.Drawing.Point(29, 16)
        Me.TranspOff.Name = "TranspOff"
        Me.TranspOff.Size = New System.Drawing.Size(18, 18)
        Me.TranspOff.TabIndex = 1605
        Me.ToolTip1.SetToolTip(Me.TranspOff, "Deactivate Transparency." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Desactivar Transparencia.")
        Me.TranspOff.UseVisualStyleBackColor = False
        '
        'TranspOn
        '
        Me.TranspOn.BackColor = System.Drawing.Color.Transparent
        Me.TranspOn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TranspOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspOn.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.TranspOn.FlatAppearance.BorderSize = 0
        Me.TranspOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspOn.Image = My.Resources.Resources.add
        Me.TranspOn.Location = New System.Drawing.Point(8, 16)
        Me.TranspOn.Name = "TranspOn"
        Me.TranspOn.Size = New System.Drawing.Size(18, 18)
        Me.TranspOn.TabIndex = 1604
        Me.ToolTip1.SetToolTip(Me.TranspOn, "Activate Transparency." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activer Transparencia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TranspOn.UseVisualStyleBackColor = False
        '
        'CallCollageText
        '
        Me.CallCollageText.BackColor = System.Drawing.Color.Transparent
        Me.CallCollageText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CallCollageText.Image = My.Resources.Resources.projection_screen_present
        Me.CallCollageText.Location = New System.Drawing.Point(144, 18)
        Me.CallCollageText.Name = "CallCollageText"
        Me.CallCollageText.Size = New System.Drawing.Size(18, 18)
        Me.CallCollageText.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CallCollageText.TabIndex = 1603
        Me.CallCollageText.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CallCollageText, "Access Collage with Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Colage con Texto." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CallCollageI
        '
        Me.CallCollageI.BackColor = System.Drawing.Color.Transparent
        Me.CallCollageI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CallCollageI.Image = My.Resources.Resources.projection_screen
        Me.CallCollageI.Location = New System.Drawing.Point(122, 18)
        Me.CallCollageI.Name = "CallCollageI"
        Me.CallCollageI.Size = New System.Drawing.Size(18, 18)
        Me.CallCollageI.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CallCollageI.TabIndex = 1602
        Me.CallCollageI.TabStop = False
        Me.CallCollageI.Tag = "Raise Volume"
        Me.ToolTip1.SetToolTip(Me.CallCollageI, "Access Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Colage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'poweroff
        '
        Me.poweroff.BackColor = System.Drawing.Color.Transparent
        Me.poweroff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.poweroff.Image = My.Resources.Resources.power_off
        Me.poweroff.Location = New System.Drawing.Point(191, 18)
        Me.poweroff.Name = "poweroff"
        Me.poweroff.Size = New System.Drawing.Size(16, 16)
        Me.poweroff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.poweroff.TabIndex = 1601
        Me.poweroff.TabStop = False
        Me.ToolTip1.SetToolTip(Me.poweroff, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'RemoveAllSelecR
        '
        Me.RemoveAllSelecR.BackColor = System.Drawing.Color.Transparent
        Me.RemoveAllSelecR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllSelecR.Image = My.Resources.Resources.application_get
        Me.RemoveAllSelecR.Location = New System.Drawing.Point(100, 18)
        Me.RemoveAllSelecR.Name = "RemoveAllSelecR"
        Me.RemoveAllSelecR.Size = New System.Drawing.Size(16, 16)
        Me.RemoveAllSelecR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelecR.TabIndex = 1600
        Me.RemoveAllSelecR.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RemoveAllSelecR, "Open Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Abrir Menú de Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'EraseAllSelections
        '
        Me.EraseAllSelections.BackColor = System.Drawing.Color.Transparent
        Me.EraseAllSelections.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseAllSelections.Image = My.Resources.Resources.delete
        Me.EraseAllSelections.Location = New System.Drawing.Point(168, 18)
        Me.EraseAllSelections.Name = "EraseAllSelections"
        Me.EraseAllSelections.Size = New System.Drawing.Size(16, 16)
        Me.EraseAllSelections.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.EraseAllSelections.TabIndex = 1599
        Me.EraseAllSelections.TabStop = False
        Me.EraseAllSelections.Tag = "Raise Volume"
        Me.ToolTip1.SetToolTip(Me.EraseAllSelections, "Remove All Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Todas las Selecciones.")
        '
        'SelectPlayer1
        '
        Me.SelectPlayer1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer1.AutoSize = True
        Me.SelectPlayer1.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer1.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer1.Location = New System.Drawing.Point(52, 5)
        Me.SelectPlayer1.Name = "SelectPlayer1"
        Me.SelectPlayer1.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer1.TabIndex = 2
        Me.SelectPlayer1.Text = "Player 1"
        Me.ToolTip1.SetToolTip(Me.SelectPlayer1, "Send to Player 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor 1.")
        Me.SelectPlayer1.UseVisualStyleBackColor = False
        '
        'SelectPlayer2
        '
        Me.SelectPlayer2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer2.AutoSize = True
        Me.SelectPlayer2.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer2.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer2.Location = New System.Drawing.Point(52, 27)
        Me.SelectPlayer2.Name = "SelectPlayer2"
        Me.SelectPlayer2.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer2.TabIndex = 3
        Me.SelectPlayer2.Text = "Player 2"
        Me.ToolTip1.SetToolTip(Me.SelectPlayer2, "Send to Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor 2.")
        Me.SelectPlayer2.UseVisualStyleBackColor = False
        '
        'SelectPlayer3
        '
        Me.SelectPlayer3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer3.AutoSize = True
        Me.SelectPlayer3.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer3.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer3.Location = New System.Drawing.Point(129, 5)
        Me.SelectPlayer3.Name = "SelectPlayer3"
        Me.SelectPlayer3.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer3.TabIndex = 4
        Me.SelectPlayer3.Text = "Player 3"
        Me.ToolTip1.SetToolTip(Me.SelectPlayer3, "Send to Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor 3.")
        Me.SelectPlayer3.UseVisualStyleBackColor = False
        '
        'SelectPlayer4
        '
        Me.SelectPlayer4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer4.AutoSize = True
        Me.SelectPlayer4.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer4.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer4.Location = New System.Drawing.Point(129, 27)
        Me.SelectPlayer4.Name = "SelectPlayer4"
        Me.SelectPlayer4.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer4.TabIndex = 5
        Me.SelectPlayer4.Text = "Player 4"
        Me.ToolTip1.SetToolTip(Me.SelectPlayer4, "Send to Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor 4.")
        Me.SelectPlayer4.UseVisualStyleBackColor = False
        '
        'SelectPlayer8
        '
        Me.SelectPlayer8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer8.AutoSize = True
        Me.SelectPlayer8.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer8.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer8.Location = New System.Drawing.Point(287, 27)
        Me.SelectPlayer8.Name = "SelectPlayer8"
        Me.SelectPlayer8.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer8.TabIndex = 9
        Me.SelectPlayer8.Text = "Player 8"
        Me.ToolTip1.SetToolTip(Me.SelectPlayer8, "Send to Player 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor 8.")
        Me.SelectPlayer8.UseVisualStyleBackColor = False
        '
        'SelectPlayer7
        '
        Me.SelectPlayer7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer7.AutoSize = True
        Me.SelectPlayer7.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer7.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer7.Location = New System.Drawing.Point(287, 5)
        Me.SelectPlayer7.Name = "SelectPlayer7"
        Me.SelectPlayer7.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer7.TabIndex = 8
        Me.SelectPlayer7.Text = "Player 7"
        Me.ToolTip1.SetToolTip(Me.SelectPlayer7, "Send to Player 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor 7.")
        Me.SelectPlayer7.UseVisualStyleBackColor = False
        '
        'SelectPlayer6
        '
        Me.SelectPlayer6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer6.AutoSize = True
        Me.SelectPlayer6.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer6.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer6.Location = New System.Drawing.Point(209, 27)
        Me.SelectPlayer6.Name = "SelectPlayer6"
        Me.SelectPlayer6.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer6.TabIndex = 7
        Me.SelectPlayer6.Text = "Player 6"
        Me.ToolTip1.SetToolTip(Me.SelectPlayer6, "Send to Player 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor 6.")
        Me.SelectPlayer6.UseVisualStyleBackColor = False
        '
        'SelectPlayer5
        '
        Me.SelectPlayer5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectPlayer5.AutoSize = True
        Me.SelectPlayer5.BackColor = System.Drawing.Color.Transparent
        Me.SelectPlayer5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectPlayer5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectPlayer5.ForeColor = System.Drawing.Color.Black
        Me.SelectPlayer5.Location = New System.Drawing.Point(209, 5)
        Me.SelectPlayer5.Name = "SelectPlayer5"
        Me.SelectPlayer5.Size = New System.Drawing.Size(61, 17)
        Me.SelectPlayer5.TabIndex = 6
        Me.SelectPlayer5.Text = "Player 5"
        Me.ToolTip1.SetToolTip(Me.SelectPlayer5, "Send to Player 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor 5.")
        Me.SelectPlayer5.UseVisualStyleBackColor = False
        '
        'SelectMainPlayer
        '
        Me.SelectMainPlayer.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectMainPlayer.AutoSize = True
        Me.SelectMainPlayer.BackColor = System.Drawing.Color.Transparent
        Me.SelectMainPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectMainPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectMainPlayer.ForeColor = System.Drawing.Color.Black
        Me.SelectMainPlayer.Location = New System.Drawing.Point(364, 5)
        Me.SelectMainPlayer.Name = "SelectMainPlayer"
        Me.SelectMainPlayer.Size = New System.Drawing.Size(103, 17)
        Me.SelectMainPlayer.TabIndex = 10
        Me.SelectMainPlayer.Text = "Controller Player"
        Me.ToolTip1.SetToolTip(Me.SelectMainPlayer, "Send to Controller Main Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor de Controlador.")
        Me.SelectMainPlayer.UseVisualStyleBackColor = False
        '
        'SelectCVideoPlayer
        '
        Me.SelectCVideoPlayer.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.SelectCVideoPlayer.AutoSize = True
        Me.SelectCVideoPlayer.BackColor = System.Drawing.Color.Transparent
        Me.SelectCVideoPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectCVideoPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectCVideoPlayer.ForeColor = System.Drawing.Color.Black
        Me.SelectCVideoPlayer.Location = New System.Drawing.Point(479, 27)
        Me.SelectCVideoPlayer.Name = "SelectCVideoPlayer"
        Me.SelectCVideoPlayer.Size = New System.Drawing.Size(142, 17)
        Me.SelectCVideoPlayer.TabIndex = 11
        Me.SelectCVideoPlayer.Text = "Collage with Video Player"
        Me.ToolTip1.SetToolTip(Me.SelectCVideoPlayer, "Send to Video Collage Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor de Collage de Video.")
        Me.SelectCVideoPlayer.UseVisualStyleBackColor = False
        '
        'MonitorMainPlayer
        '
        Me.MonitorMainPlayer.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MonitorMainPlayer.AutoSize = True
        Me.MonitorMainPlayer.BackColor = System.Drawing.Color.Transparent
        Me.MonitorMainPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MonitorMainPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonitorMainPlayer.ForeColor = System.Drawing.Color.Black
        Me.MonitorMainPlayer.Location = New System.Drawing.Point(364, 27)
        Me.MonitorMainPlayer.Name = "MonitorMainPlayer"
        Me.MonitorMainPlayer.Size = New System.Drawing.Size(87, 17)
        Me.MonitorMainPlayer.TabIndex = 1913
        Me.MonitorMainPlayer.Text = "Screen Player"
        Me.ToolTip1.SetToolTip(Me.MonitorMainPlayer, "Send to Main Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar al Reproductor Principal.")
        Me.MonitorMainPlayer.UseVisualStyleBackColor = False
        '
        'CollageSenderClose
        '
        Me.CollageSenderClose.BackColor = System.Drawing.Color.Transparent
        Me.CollageSenderClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageSenderClose.Image = My.Resources.Resources.power_off
        Me.CollageSenderClose.Location = New System.Drawing.Point(848, 29)
        Me.CollageSenderClose.Name = "CollageSenderClose"
        Me.CollageSenderClose.Size = New System.Drawing.Size(16, 16)
        Me.CollageSenderClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageSenderClose.TabIndex = 1912
        Me.CollageSenderClose.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CollageSenderClose, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú.")
        '
        'GFDown
        '
        Me.GFDown.BackColor = System.Drawing.Color.Transparent
        Me.GFDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GFDown.Image = My.Resources.Resources.application_put
        Me.GFDown.Location = New System.Drawing.Point(3, 6)
        Me.GFDown.Name = "GFDown"
        Me.GFDown.Size = New System.Drawing.Size(16, 16)
        Me.GFDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GFDown.TabIndex = 1911
        Me.GFDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GFDown, "Expand Selection Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Expandir Opciones de Selección.")
        '
        'PicSelSubtr1
        '
        Me.PicSelSubtr1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PicSelSubtr1.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr1.Image = My.Resources.Resources.minus
        Me.PicSelSubtr1.Location = New System.Drawing.Point(1262, 18)
        Me.PicSelSubtr1.Name = "PicSelSubtr1"
        Me.PicSelSubtr1.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr1.TabIndex = 1596
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr1, "Remover Todas las Selecciones del Listado.")
        Me.PicSelSubtr1.UseVisualStyleBackColor = True
        '
        'SearchSfiles
        '
        Me.SearchSfiles.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SearchSfiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchSfiles.FlatAppearance.BorderSize = 0
        Me.SearchSfiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchSfiles.Image = My.Resources.Resources.find
        Me.SearchSfiles.Location = New System.Drawing.Point(35, 34)
        Me.SearchSfiles.Name = "SearchSfiles"
        Me.SearchSfiles.Size = New System.Drawing.Size(14, 13)
        Me.SearchSfiles.TabIndex = 77
        Me.ToolTip1.SetToolTip(Me.SearchSfiles, "Buscar Archivos de Música.")
        Me.SearchSfiles.UseVisualStyleBackColor = True
        '
        'PicSeladd1
        '
        Me.PicSeladd1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.PicSeladd1.FlatAppearance.BorderSize = 0
        Me.PicSeladd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd1.Image = My.Resources.Resources.add
        Me.PicSeladd1.Location = New System.Drawing.Point(1207, 18)
        Me.PicSeladd1.Name = "PicSeladd1"
        Me.PicSeladd1.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd1.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.PicSeladd1, "Añadir Selecciones al Listado.")
        Me.PicSeladd1.UseVisualStyleBackColor = True
        '
        'SavedPicList1
        '
        Me.SavedPicList1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SavedPicList1.FlatAppearance.BorderSize = 0
        Me.SavedPicList1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList1.Image = My.Resources.Resources.folder_open
        Me.SavedPicList1.Location = New System.Drawing.Point(1424, 18)
        Me.SavedPicList1.Name = "SavedPicList1"
        Me.SavedPicList1.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList1.TabIndex = 1646
        Me.ToolTip1.SetToolTip(Me.SavedPicList1, "Cargar Listado de Selecciones Guardadas.")
        Me.SavedPicList1.UseVisualStyleBackColor = True
        '
        'savePiclist1
        '
        Me.savePiclist1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.savePiclist1.FlatAppearance.BorderSize = 0
        Me.savePiclist1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist1.Image = My.Resources.Resources.page_save
        Me.savePiclist1.Location = New System.Drawing.Point(1351, 20)
        Me.savePiclist1.Name = "savePiclist1"
        Me.savePiclist1.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist1.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.savePiclist1, "Guardar la Lista de Todas las Selecciones.")
        Me.savePiclist1.UseVisualStyleBackColor = True
        '
        'ShortenOptions
        '
        Me.ShortenOptions.BackColor = System.Drawing.Color.Transparent
        Me.ShortenOptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShortenOptions.Image = My.Resources.Resources.application_get
        Me.ShortenOptions.Location = New System.Drawing.Point(3, 20)
        Me.ShortenOptions.Name = "ShortenOptions"
        Me.ShortenOptions.Size = New System.Drawing.Size(17, 17)
        Me.ShortenOptions.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ShortenOptions.TabIndex = 1912
        Me.ShortenOptions.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ShortenOptions, "Expand Selection Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Expandir Opciones de Selección.")
        '
        'MinimizePC
        '
        Me.MinimizePC.BackColor = System.Drawing.Color.Transparent
        Me.MinimizePC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizePC.Image = My.Resources.Resources.minus
        Me.MinimizePC.Location = New System.Drawing.Point(3, 29)
        Me.MinimizePC.Name = "MinimizePC"
        Me.MinimizePC.Size = New System.Drawing.Size(16, 16)
        Me.MinimizePC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinimizePC.TabIndex = 1914
        Me.MinimizePC.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimizePC, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Menú.")
        '
        'StartSelectionsRoutine
        '
        Me.StartSelectionsRoutine.AutoSize = True
        Me.StartSelectionsRoutine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartSelectionsRoutine.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartSelectionsRoutine.Location = New System.Drawing.Point(132, 11)
        Me.StartSelectionsRoutine.Name = "StartSelectionsRoutine"
        Me.StartSelectionsRoutine.Size = New System.Drawing.Size(101, 17)
        Me.StartSelectionsRoutine.TabIndex = 1915
        Me.StartSelectionsRoutine.Text = "Start Application"
        Me.ToolTip1.SetToolTip(Me.StartSelectionsRoutine, "Comienza la Aplicación.")
        Me.StartSelectionsRoutine.UseVisualStyleBackColor = True
        '
        'MainPicTimmingTxt
        '
        Me.MainPicTimmingTxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainPicTimmingTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPicTimmingTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicTimmingTxt.Location = New System.Drawing.Point(793, 11)
        Me.MainPicTimmingTxt.MaxLength = 7
        Me.MainPicTimmingTxt.Name = "MainPicTimmingTxt"
        Me.MainPicTimmingTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainPicTimmingTxt.Size = New System.Drawing.Size(52, 18)
        Me.MainPicTimmingTxt.TabIndex = 1916
        Me.MainPicTimmingTxt.Text = "3"
        Me.MainPicTimmingTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.MainPicTimmingTxt, "Entrar la Sequencia del Tiempo.")
        '
        'SenderListFont
        '
        Me.SenderListFont.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.SenderListFont.FlatAppearance.BorderSize = 0
        Me.SenderListFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SenderListFont.Image = My.Resources.Resources.font
        Me.SenderListFont.Location = New System.Drawing.Point(1499, 18)
        Me.SenderListFont.Name = "SenderListFont"
        Me.SenderListFont.Size = New System.Drawing.Size(18, 18)
        Me.SenderListFont.TabIndex = 1919
        Me.ToolTip1.SetToolTip(Me.SenderListFont, "Cargar Listado de Selecciones Guardadas.")
        Me.SenderListFont.UseVisualStyleBackColor = True
        '
        'ExtendToControllerTxts
        '
        Me.ExtendToControllerTxts.AutoSize = True
        Me.ExtendToControllerTxts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtendToControllerTxts.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendToControllerTxts.Location = New System.Drawing.Point(350, 29)
        Me.ExtendToControllerTxts.Name = "ExtendToControllerTxts"
        Me.ExtendToControllerTxts.Size = New System.Drawing.Size(198, 17)
        Me.ExtendToControllerTxts.TabIndex = 1920
        Me.ExtendToControllerTxts.Text = "Extend Selections to Controllers Texts"
        Me.ToolTip1.SetToolTip(Me.ExtendToControllerTxts, "Extender las Selecciones a Textos en " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "el Controlador Principal.")
        Me.ExtendToControllerTxts.UseVisualStyleBackColor = True
        '
        'CompactSender
        '
        Me.CompactSender.BackColor = System.Drawing.Color.Transparent
        Me.CompactSender.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CompactSender.Image = My.Resources.Resources.arrow_left
        Me.CompactSender.Location = New System.Drawing.Point(848, 7)
        Me.CompactSender.Name = "CompactSender"
        Me.CompactSender.Size = New System.Drawing.Size(16, 16)
        Me.CompactSender.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CompactSender.TabIndex = 1915
        Me.CompactSender.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CompactSender, "Compact Selection Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Achicar Opciones de Selección.")
        '
        'ExtendToTPopOuts
        '
        Me.ExtendToTPopOuts.AutoSize = True
        Me.ExtendToTPopOuts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtendToTPopOuts.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendToTPopOuts.Location = New System.Drawing.Point(564, 11)
        Me.ExtendToTPopOuts.Name = "ExtendToTPopOuts"
        Me.ExtendToTPopOuts.Size = New System.Drawing.Size(170, 17)
        Me.ExtendToTPopOuts.TabIndex = 1921
        Me.ExtendToTPopOuts.Text = "Extend Selections Text Pop Outs"
        Me.ToolTip1.SetToolTip(Me.ExtendToTPopOuts, "Extender las Selecciones a los Textos Saltantes.")
        Me.ExtendToTPopOuts.UseVisualStyleBackColor = True
        '
        'AddMovToTxtPopOuts
        '
        Me.AddMovToTxtPopOuts.AutoSize = True
        Me.AddMovToTxtPopOuts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddMovToTxtPopOuts.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddMovToTxtPopOuts.Location = New System.Drawing.Point(564, 29)
        Me.AddMovToTxtPopOuts.Name = "AddMovToTxtPopOuts"
        Me.AddMovToTxtPopOuts.Size = New System.Drawing.Size(171, 17)
        Me.AddMovToTxtPopOuts.TabIndex = 1922
        Me.AddMovToTxtPopOuts.Text = "Add Movement to Text Pop Outs"
        Me.ToolTip1.SetToolTip(Me.AddMovToTxtPopOuts, "Añadir Movimiento a los Textos Saltantes.")
        Me.AddMovToTxtPopOuts.UseVisualStyleBackColor = True
        '
        'PlayRandomly
        '
        Me.PlayRandomly.AutoSize = True
        Me.PlayRandomly.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayRandomly.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayRandomly.Location = New System.Drawing.Point(757, 29)
        Me.PlayRandomly.Name = "PlayRandomly"
        Me.PlayRandomly.Size = New System.Drawing.Size(92, 17)
        Me.PlayRandomly.TabIndex = 1923
        Me.PlayRandomly.Text = "Play Randomly"
        Me.ToolTip1.SetToolTip(Me.PlayRandomly, "Change Selections Play Mode to Random." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Modo de Reproducción al Azar.")
        Me.PlayRandomly.UseVisualStyleBackColor = True
        '
        'AutoAddSelec
        '
        Me.AutoAddSelec.AutoSize = True
        Me.AutoAddSelec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AutoAddSelec.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoAddSelec.Location = New System.Drawing.Point(245, 11)
        Me.AutoAddSelec.Name = "AutoAddSelec"
        Me.AutoAddSelec.Size = New System.Drawing.Size(86, 17)
        Me.AutoAddSelec.TabIndex = 1924
        Me.AutoAddSelec.Text = "Auto add Qty:"
        Me.ToolTip1.SetToolTip(Me.AutoAddSelec, "Añadir Selecciones Automáticamente.")
        Me.AutoAddSelec.UseVisualStyleBackColor = True
        '
        'MaxSelecs
        '
        Me.MaxSelecs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaxSelecs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MaxSelecs.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxSelecs.Location = New System.Drawing.Point(244, 29)
        Me.MaxSelecs.MaxLength = 7
        Me.MaxSelecs.Name = "MaxSelecs"
        Me.MaxSelecs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MaxSelecs.Size = New System.Drawing.Size(86, 18)
        Me.MaxSelecs.TabIndex = 1925
        Me.MaxSelecs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.MaxSelecs, "Enter Maximum of Selections to Add." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar La Cantidad Máxima de Selecciones para añ" & _
        "adir.")
        '
        'theprocessor
        '
        Me.theprocessor.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.theprocessor.AutoSize = True
        Me.theprocessor.BackColor = System.Drawing.Color.Transparent
        Me.theprocessor.Checked = True
        Me.theprocessor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.theprocessor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.theprocessor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.theprocessor.ForeColor = System.Drawing.Color.Black
        Me.theprocessor.Location = New System.Drawing.Point(479, 5)
        Me.theprocessor.Name = "theprocessor"
        Me.theprocessor.Size = New System.Drawing.Size(117, 17)
        Me.theprocessor.TabIndex = 1918
        Me.theprocessor.Text = "Load Selections Link"
        Me.ToolTip1.SetToolTip(Me.theprocessor, "Open File." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Car" & _
        "gar el Archivo.")
        Me.theprocessor.UseVisualStyleBackColor = False
        '
        'SenderGroupBox
        '
        Me.SenderGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SenderGroupBox.BackColor = System.Drawing.Color.Black
        Me.SenderGroupBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SenderGroupBox.Controls.Add(Me.SenderListBox)
        Me.SenderGroupBox.ForeColor = System.Drawing.Color.White
        Me.SenderGroupBox.Location = New System.Drawing.Point(5, 61)
        Me.SenderGroupBox.Name = "SenderGroupBox"
        Me.SenderGroupBox.Size = New System.Drawing.Size(90, 130)
        Me.SenderGroupBox.TabIndex = 1666
        Me.SenderGroupBox.TabStop = False
        Me.SenderGroupBox.Text = "List 1"
        Me.ToolTip1.SetToolTip(Me.SenderGroupBox, "Selection List 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 1.")
        '
        'SenderListBox
        '
        Me.SenderListBox.AllowDrop = True
        Me.SenderListBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderListBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderListBox.FormattingEnabled = True
        Me.SenderListBox.Location = New System.Drawing.Point(3, 16)
        Me.SenderListBox.Name = "SenderListBox"
        Me.SenderListBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderListBox.Size = New System.Drawing.Size(84, 111)
        Me.SenderListBox.TabIndex = 1627
        '
        'GroupBoxA
        '
        Me.GroupBoxA.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxA.Controls.Add(Me.SenderGroupBoxA)
        Me.GroupBoxA.ForeColor = System.Drawing.Color.White
        Me.GroupBoxA.Location = New System.Drawing.Point(101, 61)
        Me.GroupBoxA.Name = "GroupBoxA"
        Me.GroupBoxA.Size = New System.Drawing.Size(90, 130)
        Me.GroupBoxA.TabIndex = 1667
        Me.GroupBoxA.TabStop = False
        Me.GroupBoxA.Text = "List 2"
        Me.ToolTip1.SetToolTip(Me.GroupBoxA, "Selection List 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de Selecciones 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'SenderGroupBoxA
        '
        Me.SenderGroupBoxA.AllowDrop = True
        Me.SenderGroupBoxA.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxA.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxA.FormattingEnabled = True
        Me.SenderGroupBoxA.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxA.Name = "SenderGroupBoxA"
        Me.SenderGroupBoxA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxA.Size = New System.Drawing.Size(84, 111)
    End Sub

End Class
