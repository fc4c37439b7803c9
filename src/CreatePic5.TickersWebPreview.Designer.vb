Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the five context menus of the tickers, the address box, the dordaRix icon and the
    ''' reminder, the web preview with its address band (TableLayoutPanel6) and rolling panel
    ''' (Panel5), the hidden media lists, counters, search flags and animation options.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        '
        'SearchitStrip
        '
        Me.SearchitStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SearchitStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchToolStripMenuItem})
        Me.SearchitStrip.Name = "SearchitStrip"
        Me.SearchitStrip.Size = New System.Drawing.Size(110, 26)
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.SearchToolStripMenuItem.Text = "Search it"
        '
        'dordaRixIconOptionsStrip
        '
        Me.dordaRixIconOptionsStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.dordaRixIconOptionsStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MainMenuToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.dordaRixIconOptionsStrip.Name = "dordaRixIconOptionsStrip"
        Me.dordaRixIconOptionsStrip.Size = New System.Drawing.Size(134, 48)
        '
        'MainMenuToolStripMenuItem
        '
        Me.MainMenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem, Me.HideToolStripMenuItem})
        Me.MainMenuToolStripMenuItem.Name = "MainMenuToolStripMenuItem"
        Me.MainMenuToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.MainMenuToolStripMenuItem.Text = "Main Menu"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'HideToolStripMenuItem
        '
        Me.HideToolStripMenuItem.Name = "HideToolStripMenuItem"
        Me.HideToolStripMenuItem.Size = New System.Drawing.Size(99, 22)
        Me.HideToolStripMenuItem.Text = "Hide"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshToolStripMenuItem, Me.FileExplorerToolStripMenuItem, Me.RemindMeToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'FileExplorerToolStripMenuItem
        '
        Me.FileExplorerToolStripMenuItem.Name = "FileExplorerToolStripMenuItem"
        Me.FileExplorerToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.FileExplorerToolStripMenuItem.Text = "File Explorer"
        '
        'RemindMeToolStripMenuItem
        '
        Me.RemindMeToolStripMenuItem.Name = "RemindMeToolStripMenuItem"
        Me.RemindMeToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.RemindMeToolStripMenuItem.Text = "Remind Me"
        '
        'ReminderStrip
        '
        Me.ReminderStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ReminderStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchItToolStripMenuItem, Me.FontToolStripMenuItem1, Me.ToolStripMenuItem4})
        Me.ReminderStrip.Name = "ReminderStrip"
        Me.ReminderStrip.Size = New System.Drawing.Size(164, 70)
        '
        'SearchItToolStripMenuItem
        '
        Me.SearchItToolStripMenuItem.Name = "SearchItToolStripMenuItem"
        Me.SearchItToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SearchItToolStripMenuItem.Text = "Search it"
        '
        'FontToolStripMenuItem1
        '
        Me.FontToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FontToolStripMenuItem2, Me.ColorToolStripMenuItem2})
        Me.FontToolStripMenuItem1.Name = "FontToolStripMenuItem1"
        Me.FontToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.FontToolStripMenuItem1.Text = "Reminder Options"
        '
        'FontToolStripMenuItem2
        '
        Me.FontToolStripMenuItem2.Name = "FontToolStripMenuItem2"
        Me.FontToolStripMenuItem2.Size = New System.Drawing.Size(130, 22)
        Me.FontToolStripMenuItem2.Text = "Font Style"
        '
        'ColorToolStripMenuItem2
        '
        Me.ColorToolStripMenuItem2.Name = "ColorToolStripMenuItem2"
        Me.ColorToolStripMenuItem2.Size = New System.Drawing.Size(130, 22)
        Me.ColorToolStripMenuItem2.Text = "Font Color"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem4.Text = "Remove Reminder"
        '
        'RollingTextStrip
        '
        Me.RollingTextStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.RollingTextStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10})
        Me.RollingTextStrip.Name = "RollingTextStrip"
        Me.RollingTextStrip.Size = New System.Drawing.Size(185, 26)
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.BackgroundColorToolStripMenuItem2})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem10.Text = "Rolling Main Message"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem11.Text = "Font Style"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem12.Text = "Font Color"
        '
        'BackgroundColorToolStripMenuItem2
        '
        Me.BackgroundColorToolStripMenuItem2.Name = "BackgroundColorToolStripMenuItem2"
        Me.BackgroundColorToolStripMenuItem2.Size = New System.Drawing.Size(170, 22)
        Me.BackgroundColorToolStripMenuItem2.Text = "Background Color"
        '
        'TopTextMenuStrip1
        '
        Me.TopTextMenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.TopTextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchItToolStripMenuItem1, Me.ToolStripMenuItem19})
        Me.TopTextMenuStrip1.Name = "TopTextMenuStrip1"
        Me.TopTextMenuStrip1.Size = New System.Drawing.Size(158, 48)
        '
        'SearchItToolStripMenuItem1
        '
        Me.SearchItToolStripMenuItem1.Name = "SearchItToolStripMenuItem1"
        Me.SearchItToolStripMenuItem1.Size = New System.Drawing.Size(157, 22)
        Me.SearchItToolStripMenuItem1.Text = "Search it"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22})
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem19.Text = "Address Options"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem20.Text = "Font Style"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem21.Text = "Font Color"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem22.Text = "Background Color"
        '
        'WebPreviewDisplay
        '
        Me.WebPreviewDisplay.BackColor = System.Drawing.Color.Black
        Me.WebPreviewDisplay.ColumnCount = 1
        Me.WebPreviewDisplay.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.WebPreviewDisplay.Controls.Add(Me.TableLayoutPanel6, 0, 0)
        Me.WebPreviewDisplay.Controls.Add(Me.Panel5, 0, 1)
        Me.WebPreviewDisplay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebPreviewDisplay.ForeColor = System.Drawing.Color.White
        Me.WebPreviewDisplay.Location = New System.Drawing.Point(0, 0)
        Me.WebPreviewDisplay.Name = "WebPreviewDisplay"
        Me.WebPreviewDisplay.RowCount = 2
        Me.WebPreviewDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.WebPreviewDisplay.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.WebPreviewDisplay.Size = New System.Drawing.Size(800, 276)
        Me.WebPreviewDisplay.TabIndex = 2001
        Me.ToolTip1.SetToolTip(Me.WebPreviewDisplay, "Web Page Preview Display." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla de Navegación Vista Previa.")
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.CurrentWebPageDisp, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(800, 32)
        Me.TableLayoutPanel6.TabIndex = 2002
        '
        'CurrentWebPageDisp
        '
        Me.CurrentWebPageDisp.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentWebPageDisp.BackColor = System.Drawing.Color.Black
        Me.CurrentWebPageDisp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CurrentWebPageDisp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CurrentWebPageDisp.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentWebPageDisp.ForeColor = System.Drawing.Color.White
        Me.CurrentWebPageDisp.Location = New System.Drawing.Point(3, 6)
        Me.CurrentWebPageDisp.Name = "CurrentWebPageDisp"
        Me.CurrentWebPageDisp.Size = New System.Drawing.Size(794, 20)
        Me.CurrentWebPageDisp.TabIndex = 2003
        Me.CurrentWebPageDisp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.CurrentWebPageDisp, "Type a Web Address or a Search and press Enter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escribir una Dirección Web o una Búsqueda y pulsar Enter.")
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.Reminder)
        Me.Panel5.Controls.Add(Me.CarPictureBox1)
        Me.Panel5.Controls.Add(Me.RollingMainMOptIcon)
        Me.Panel5.Controls.Add(Me.CreatePictureBox2)
        Me.Panel5.Controls.Add(Me.ActivateMultipleVideos)
        Me.Panel5.Controls.Add(Me.ActivateCurrentVideo)
        Me.Panel5.Controls.Add(Me.NextSelection)
        Me.Panel5.Controls.Add(Me.AddVideosToList)
        Me.Panel5.Controls.Add(Me.CreatePictureBox9)
        Me.Panel5.Controls.Add(Me.CreatePictureBox10)
        Me.Panel5.Controls.Add(Me.CreatePictureBox11)
        Me.Panel5.Controls.Add(Me.CarPictureBox2)
        Me.Panel5.Controls.Add(Me.RollingPicturePanel)
        Me.Panel5.Controls.Add(Me.FileExplorerPictureBox)
        Me.Panel5.Controls.Add(Me.WebJukePictureBox)
        Me.Panel5.Controls.Add(Me.CarPictureBox3)
        Me.Panel5.Controls.Add(Me.RunningMan)
        Me.Panel5.Controls.Add(Me.Mini)
        Me.Panel5.Controls.Add(Me.Maxi)
        Me.Panel5.Controls.Add(Me.CarPictureBox4)
        Me.Panel5.Controls.Add(Me.RollingText)
        Me.Panel5.Controls.Add(Me.Panel9)
        Me.Panel5.Controls.Add(Me.RollingText5)
        Me.Panel5.Controls.Add(Me.RollingText6)
        Me.Panel5.Controls.Add(Me.RollingText7)
        Me.Panel5.Controls.Add(Me.Panel11)
        Me.Panel5.Controls.Add(Me.CreatePictureBox4)
        Me.Panel5.Controls.Add(Me.GamePictureBox1)
        Me.Panel5.Controls.Add(Me.GamePictureBox2)
        Me.Panel5.Controls.Add(Me.GamePictureBox3)
        Me.Panel5.Controls.Add(Me.GamePictureBox4)
        Me.Panel5.Controls.Add(Me.GamePictureBox5)
        Me.Panel5.Controls.Add(Me.GamePictureBox6)
        Me.Panel5.Controls.Add(Me.GamePictureBox7)
        Me.Panel5.Controls.Add(Me.GamePictureBox8)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 32)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(800, 244)
        Me.Panel5.TabIndex = 2004
        '
        'CarPictureBox1
        '
        Me.CarPictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.CarPictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CarPictureBox1.Image = My.Resources.Resources.drive_disk
        Me.CarPictureBox1.Location = New System.Drawing.Point(20, 22)
        Me.CarPictureBox1.Name = "CarPictureBox1"
        Me.CarPictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.CarPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CarPictureBox1.TabIndex = 2005
        Me.CarPictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CarPictureBox1, "Clic to Free Memory." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Liberar Memoria.")
        '
        'RollingMainMOptIcon
        '
        Me.RollingMainMOptIcon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingMainMOptIcon.FlatAppearance.BorderSize = 0
        Me.RollingMainMOptIcon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RollingMainMOptIcon.Image = My.Resources.Resources.application_home
        Me.RollingMainMOptIcon.Location = New System.Drawing.Point(75, 22)
        Me.RollingMainMOptIcon.Name = "RollingMainMOptIcon"
        Me.RollingMainMOptIcon.Size = New System.Drawing.Size(40, 40)
        Me.RollingMainMOptIcon.TabIndex = 2006
        Me.RollingMainMOptIcon.UseVisualStyleBackColor = False
        Me.ToolTip1.SetToolTip(Me.RollingMainMOptIcon, "Clic for the Menu Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para las Opciones del Menú.")
        '
        'CreatePictureBox2
        '
        Me.CreatePictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.CreatePictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreatePictureBox2.Image = My.Resources.Resources.DordaRix
        Me.CreatePictureBox2.Location = New System.Drawing.Point(130, 22)
        Me.CreatePictureBox2.Name = "CreatePictureBox2"
        Me.CreatePictureBox2.Size = New System.Drawing.Size(40, 40)
        Me.CreatePictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CreatePictureBox2.TabIndex = 2007
        Me.CreatePictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox2, "dordaRix Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de dordaRix.")
        '
        'ActivateMultipleVideos
        '
        Me.ActivateMultipleVideos.BackColor = System.Drawing.Color.Transparent
        Me.ActivateMultipleVideos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActivateMultipleVideos.Image = My.Resources.Resources.layout_split_vertical
        Me.ActivateMultipleVideos.Location = New System.Drawing.Point(185, 22)
        Me.ActivateMultipleVideos.Name = "ActivateMultipleVideos"
        Me.ActivateMultipleVideos.Size = New System.Drawing.Size(40, 40)
        Me.ActivateMultipleVideos.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ActivateMultipleVideos.TabIndex = 2008
        Me.ActivateMultipleVideos.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ActivateMultipleVideos, "Clic to Play Multiple Videos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Ver Varios Videos.")
        '
        'ActivateCurrentVideo
        '
        Me.ActivateCurrentVideo.BackColor = System.Drawing.Color.Transparent
        Me.ActivateCurrentVideo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActivateCurrentVideo.Image = My.Resources.Resources.control_play
        Me.ActivateCurrentVideo.Location = New System.Drawing.Point(240, 22)
        Me.ActivateCurrentVideo.Name = "ActivateCurrentVideo"
        Me.ActivateCurrentVideo.Size = New System.Drawing.Size(40, 40)
        Me.ActivateCurrentVideo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ActivateCurrentVideo.TabIndex = 2009
        Me.ActivateCurrentVideo.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ActivateCurrentVideo, "Clic to Play the Current Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Ver el Video Actual.")
        '
        'NextSelection
        '
        Me.NextSelection.BackColor = System.Drawing.Color.Transparent
        Me.NextSelection.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextSelection.Image = My.Resources.Resources.control_fastforward
        Me.NextSelection.Location = New System.Drawing.Point(295, 22)
        Me.NextSelection.Name = "NextSelection"
        Me.NextSelection.Size = New System.Drawing.Size(40, 40)
        Me.NextSelection.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.NextSelection.TabIndex = 2010
        Me.NextSelection.TabStop = False
        Me.ToolTip1.SetToolTip(Me.NextSelection, "Clic for the Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para la Próxima Selección.")
        '
        'AddVideosToList
        '
        Me.AddVideosToList.BackColor = System.Drawing.Color.Transparent
        Me.AddVideosToList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddVideosToList.Image = My.Resources.Resources.add
        Me.AddVideosToList.Location = New System.Drawing.Point(430, 22)
        Me.AddVideosToList.Name = "AddVideosToList"
        Me.AddVideosToList.Size = New System.Drawing.Size(40, 40)
        Me.AddVideosToList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.AddVideosToList.TabIndex = 2011
        Me.AddVideosToList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.AddVideosToList, "Clic to Add Videos to the List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Añadir Videos a la Lista.")
        '
        'CreatePictureBox9
        '
        Me.CreatePictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.CreatePictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreatePictureBox9.Image = My.Resources.Resources.lightbulb
        Me.CreatePictureBox9.Location = New System.Drawing.Point(485, 22)
        Me.CreatePictureBox9.Name = "CreatePictureBox9"
        Me.CreatePictureBox9.Size = New System.Drawing.Size(40, 40)
        Me.CreatePictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CreatePictureBox9.TabIndex = 2012
        Me.CreatePictureBox9.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox9, "Clic for Info." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Información.")
        '
        'CreatePictureBox10
        '
        Me.CreatePictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.CreatePictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreatePictureBox10.Image = My.Resources.Resources.control_equalizer
        Me.CreatePictureBox10.Location = New System.Drawing.Point(540, 22)
        Me.CreatePictureBox10.Name = "CreatePictureBox10"
        Me.CreatePictureBox10.Size = New System.Drawing.Size(40, 40)
        Me.CreatePictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CreatePictureBox10.TabIndex = 2013
        Me.CreatePictureBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox10, "Clic to Refresh the Music." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Actualizar la Música.")
        '
        'CreatePictureBox11
        '
        Me.CreatePictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.CreatePictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreatePictureBox11.Image = My.Resources.Resources.photo
        Me.CreatePictureBox11.Location = New System.Drawing.Point(595, 22)
        Me.CreatePictureBox11.Name = "CreatePictureBox11"
        Me.CreatePictureBox11.Size = New System.Drawing.Size(40, 40)
        Me.CreatePictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CreatePictureBox11.TabIndex = 2014
        Me.CreatePictureBox11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox11, "Clic to Rotate the Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Girar la Foto.")
        '
        'CarPictureBox2
        '
        Me.CarPictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.CarPictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CarPictureBox2.Image = My.Resources.Resources.drive_disk
        Me.CarPictureBox2.Location = New System.Drawing.Point(650, 22)
        Me.CarPictureBox2.Name = "CarPictureBox2"
        Me.CarPictureBox2.Size = New System.Drawing.Size(40, 40)
        Me.CarPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CarPictureBox2.TabIndex = 2015
        Me.CarPictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CarPictureBox2, "Clic to Free Memory." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Liberar Memoria.")
        '
        'FileExplorerPictureBox
        '
        Me.FileExplorerPictureBox.BackColor = System.Drawing.Color.Transparent
        Me.FileExplorerPictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FileExplorerPictureBox.Image = My.Resources.Resources.folder_open
        Me.FileExplorerPictureBox.Location = New System.Drawing.Point(785, 22)
        Me.FileExplorerPictureBox.Name = "FileExplorerPictureBox"
        Me.FileExplorerPictureBox.Size = New System.Drawing.Size(40, 40)
        Me.FileExplorerPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.FileExplorerPictureBox.TabIndex = 2016
        Me.FileExplorerPictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.FileExplorerPictureBox, "Clic to Open the File Explorer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Abrir el Explorador de Archivos.")
        '
        'WebJukePictureBox
        '
        Me.WebJukePictureBox.BackColor = System.Drawing.Color.Transparent
        Me.WebJukePictureBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebJukePictureBox.Image = My.Resources.Resources.page_white_world
        Me.WebJukePictureBox.Location = New System.Drawing.Point(840, 22)
        Me.WebJukePictureBox.Name = "WebJukePictureBox"
        Me.WebJukePictureBox.Size = New System.Drawing.Size(40, 40)
        Me.WebJukePictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.WebJukePictureBox.TabIndex = 2017
        Me.WebJukePictureBox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.WebJukePictureBox, "Clic for the Web Juke." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para el Web Juke.")
        '
        'CarPictureBox3
        '
        Me.CarPictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.CarPictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CarPictureBox3.Image = My.Resources.Resources.drive_disk
        Me.CarPictureBox3.Location = New System.Drawing.Point(895, 22)
        Me.CarPictureBox3.Name = "CarPictureBox3"
        Me.CarPictureBox3.Size = New System.Drawing.Size(40, 40)
        Me.CarPictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CarPictureBox3.TabIndex = 2018
        Me.CarPictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CarPictureBox3, "Clic to Free Memory." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Liberar Memoria.")
        '
        'RunningMan
        '
        Me.RunningMan.BackColor = System.Drawing.Color.Transparent
        Me.RunningMan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RunningMan.Image = My.Resources.Resources.web_browser
        Me.RunningMan.Location = New System.Drawing.Point(950, 22)
        Me.RunningMan.Name = "RunningMan"
        Me.RunningMan.Size = New System.Drawing.Size(40, 40)
        Me.RunningMan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.RunningMan.TabIndex = 2019
        Me.RunningMan.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RunningMan, "Clic to Open the Current Web Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Abrir la Página Web Actual.")
        '
        'Mini
        '
        Me.Mini.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Mini.FlatAppearance.BorderSize = 0
        Me.Mini.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Mini.Image = My.Resources.Resources.minus
        Me.Mini.Location = New System.Drawing.Point(1005, 22)
        Me.Mini.Name = "Mini"
        Me.Mini.Size = New System.Drawing.Size(40, 40)
        Me.Mini.TabIndex = 2020
        Me.Mini.UseVisualStyleBackColor = False
        Me.ToolTip1.SetToolTip(Me.Mini, "Clic to Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Minimizar.")
        '
        'Maxi
        '
        Me.Maxi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Maxi.FlatAppearance.BorderSize = 0
        Me.Maxi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Maxi.Image = My.Resources.Resources.projection_screen_present
        Me.Maxi.Location = New System.Drawing.Point(1060, 22)
        Me.Maxi.Name = "Maxi"
        Me.Maxi.Size = New System.Drawing.Size(40, 40)
        Me.Maxi.TabIndex = 2021
        Me.Maxi.UseVisualStyleBackColor = False
        Me.ToolTip1.SetToolTip(Me.Maxi, "Clic to Maximize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Maximizar.")
        '
        'CarPictureBox4
        '
        Me.CarPictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.CarPictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CarPictureBox4.Image = My.Resources.Resources.drive_disk
        Me.CarPictureBox4.Location = New System.Drawing.Point(1115, 22)
        Me.CarPictureBox4.Name = "CarPictureBox4"
        Me.CarPictureBox4.Size = New System.Drawing.Size(40, 40)
        Me.CarPictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CarPictureBox4.TabIndex = 2022
        Me.CarPictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CarPictureBox4, "Clic to Free Memory." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Liberar Memoria.")
        '
        'RollingPicturePanel
        '
        Me.RollingPicturePanel.BackColor = System.Drawing.Color.Transparent
        Me.RollingPicturePanel.Controls.Add(Me.PictureBoxPanel1)
        Me.RollingPicturePanel.Controls.Add(Me.PictureBoxPanel2)
        Me.RollingPicturePanel.Controls.Add(Me.PictureBoxPanel3)
        Me.RollingPicturePanel.Controls.Add(Me.PictureBoxPanel4)
        Me.RollingPicturePanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingPicturePanel.Location = New System.Drawing.Point(705, 22)
        Me.RollingPicturePanel.Name = "RollingPicturePanel"
        Me.RollingPicturePanel.Size = New System.Drawing.Size(72, 40)
        Me.RollingPicturePanel.TabIndex = 2023
        '
        'PictureBoxPanel1
        '
        Me.PictureBoxPanel1.BackColor = System.Drawing.Color.DimGray
        Me.PictureBoxPanel1.Location = New System.Drawing.Point(0, 11)
        Me.PictureBoxPanel1.Name = "PictureBoxPanel1"
        Me.PictureBoxPanel1.Size = New System.Drawing.Size(16, 18)
        Me.PictureBoxPanel1.TabIndex = 2024
        Me.PictureBoxPanel1.TabStop = False
        '
        'PictureBoxPanel2
        '
        Me.PictureBoxPanel2.BackColor = System.Drawing.Color.DimGray
        Me.PictureBoxPanel2.Location = New System.Drawing.Point(18, 11)
        Me.PictureBoxPanel2.Name = "PictureBoxPanel2"
        Me.PictureBoxPanel2.Size = New System.Drawing.Size(16, 18)
        Me.PictureBoxPanel2.TabIndex = 2025
        Me.PictureBoxPanel2.TabStop = False
        '
        'PictureBoxPanel3
        '
        Me.PictureBoxPanel3.BackColor = System.Drawing.Color.DimGray
        Me.PictureBoxPanel3.Location = New System.Drawing.Point(36, 11)
        Me.PictureBoxPanel3.Name = "PictureBoxPanel3"
        Me.PictureBoxPanel3.Size = New System.Drawing.Size(16, 18)
        Me.PictureBoxPanel3.TabIndex = 2026
        Me.PictureBoxPanel3.TabStop = False
        '
        'PictureBoxPanel4
        '
        Me.PictureBoxPanel4.BackColor = System.Drawing.Color.DimGray
        Me.PictureBoxPanel4.Location = New System.Drawing.Point(54, 11)
        Me.PictureBoxPanel4.Name = "PictureBoxPanel4"
        Me.PictureBoxPanel4.Size = New System.Drawing.Size(16, 18)
        Me.PictureBoxPanel4.TabIndex = 2027
        Me.PictureBoxPanel4.TabStop = False
        '
        'Reminder
        '
        Me.Reminder.AutoSize = True
        Me.Reminder.BackColor = System.Drawing.Color.Transparent
        Me.Reminder.ContextMenuStrip = Me.ReminderStrip
        Me.Reminder.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Reminder.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reminder.ForeColor = System.Drawing.Color.Yellow
        Me.Reminder.Location = New System.Drawing.Point(20, 2)
        Me.Reminder.Name = "Reminder"
        Me.Reminder.Size = New System.Drawing.Size(60, 18)
        Me.Reminder.TabIndex = 2028
        Me.Reminder.Visible = False
        '
        'RollingText
        '
        Me.RollingText.AutoSize = True
        Me.RollingText.BackColor = System.Drawing.Color.Transparent
        Me.RollingText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingText.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText.ForeColor = System.Drawing.Color.White
        Me.RollingText.Location = New System.Drawing.Point(300, 66)
        Me.RollingText.Name = "RollingText"
        Me.RollingText.Size = New System.Drawing.Size(60, 18)
        Me.RollingText.TabIndex = 2029
        Me.RollingText.Text = "dordaRix"
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.RollingText1)
        Me.Panel9.Controls.Add(Me.RollingText3)
        Me.Panel9.Location = New System.Drawing.Point(0, 92)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(800, 44)
        Me.Panel9.TabIndex = 2030
        '
        'RollingText1
        '
        Me.RollingText1.AutoSize = True
        Me.RollingText1.BackColor = System.Drawing.Color.Transparent
        Me.RollingText1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingText1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText1.ForeColor = System.Drawing.Color.White
        Me.RollingText1.Location = New System.Drawing.Point(120, 2)
        Me.RollingText1.Name = "RollingText1"
        Me.RollingText1.Size = New System.Drawing.Size(60, 18)
        Me.RollingText1.TabIndex = 2031
        '
        'RollingText3
        '
        Me.RollingText3.AutoSize = True
        Me.RollingText3.BackColor = System.Drawing.Color.Transparent
        Me.RollingText3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingText3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText3.ForeColor = System.Drawing.Color.White
        Me.RollingText3.Location = New System.Drawing.Point(520, 22)
        Me.RollingText3.Name = "RollingText3"
        Me.RollingText3.Size = New System.Drawing.Size(60, 18)
        Me.RollingText3.TabIndex = 2032
        '
        'RollingText5
        '
        Me.RollingText5.AutoSize = True
        Me.RollingText5.BackColor = System.Drawing.Color.Transparent
        Me.RollingText5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingText5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText5.ForeColor = System.Drawing.Color.White
        Me.RollingText5.Location = New System.Drawing.Point(60, 136)
        Me.RollingText5.Name = "RollingText5"
        Me.RollingText5.Size = New System.Drawing.Size(60, 18)
        Me.RollingText5.TabIndex = 2033
        '
        'RollingText6
        '
        Me.RollingText6.AutoSize = True
        Me.RollingText6.BackColor = System.Drawing.Color.Transparent
        Me.RollingText6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingText6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText6.ForeColor = System.Drawing.Color.White
        Me.RollingText6.Location = New System.Drawing.Point(420, 156)
        Me.RollingText6.Name = "RollingText6"
        Me.RollingText6.Size = New System.Drawing.Size(60, 18)
        Me.RollingText6.TabIndex = 2034
        '
        'RollingText7
        '
        Me.RollingText7.AutoSize = True
        Me.RollingText7.BackColor = System.Drawing.Color.Transparent
        Me.RollingText7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingText7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText7.ForeColor = System.Drawing.Color.White
        Me.RollingText7.Location = New System.Drawing.Point(700, 176)
        Me.RollingText7.Name = "RollingText7"
        Me.RollingText7.Size = New System.Drawing.Size(60, 18)
        Me.RollingText7.TabIndex = 2035
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.Controls.Add(Me.RollingText2)
        Me.Panel11.Controls.Add(Me.RollingText8)
        Me.Panel11.Location = New System.Drawing.Point(0, 198)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(800, 44)
        Me.Panel11.TabIndex = 2036
        '
        'RollingText2
        '
        Me.RollingText2.AutoSize = True
        Me.RollingText2.BackColor = System.Drawing.Color.Transparent
        Me.RollingText2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingText2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText2.ForeColor = System.Drawing.Color.White
        Me.RollingText2.Location = New System.Drawing.Point(220, 2)
        Me.RollingText2.Name = "RollingText2"
        Me.RollingText2.Size = New System.Drawing.Size(60, 18)
        Me.RollingText2.TabIndex = 2037
        '
        'RollingText8
        '
        Me.RollingText8.AutoSize = True
        Me.RollingText8.BackColor = System.Drawing.Color.Transparent
        Me.RollingText8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingText8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText8.ForeColor = System.Drawing.Color.White
        Me.RollingText8.Location = New System.Drawing.Point(600, 22)
        Me.RollingText8.Name = "RollingText8"
        Me.RollingText8.Size = New System.Drawing.Size(60, 18)
        Me.RollingText8.TabIndex = 2038
        '
        'RollingText4
        '
        Me.RollingText4.AutoSize = True
        Me.RollingText4.BackColor = System.Drawing.Color.Transparent
        Me.RollingText4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RollingText4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText4.ForeColor = System.Drawing.Color.White
        Me.RollingText4.Location = New System.Drawing.Point(6, 6)
        Me.RollingText4.Name = "RollingText4"
        Me.RollingText4.Size = New System.Drawing.Size(60, 18)
        Me.RollingText4.TabIndex = 2039
        '
        'CreatePictureBox4
        '
        Me.CreatePictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CreatePictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.CreatePictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreatePictureBox4.Location = New System.Drawing.Point(640, 66)
        Me.CreatePictureBox4.Name = "CreatePictureBox4"
        Me.CreatePictureBox4.Size = New System.Drawing.Size(150, 170)
        Me.CreatePictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.CreatePictureBox4.TabIndex = 2040
        Me.CreatePictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox4, "Clic to Open the Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Abrir la Foto.")
        '
        'GamePictureBox1
        '
        Me.GamePictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.GamePictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GamePictureBox1.Location = New System.Drawing.Point(40, 120)
        Me.GamePictureBox1.Name = "GamePictureBox1"
        Me.GamePictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.GamePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GamePictureBox1.TabIndex = 2041
        Me.GamePictureBox1.TabStop = False
        Me.GamePictureBox1.Visible = False
        '
        'GamePictureBox2
        '
        Me.GamePictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.GamePictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GamePictureBox2.Location = New System.Drawing.Point(130, 120)
        Me.GamePictureBox2.Name = "GamePictureBox2"
        Me.GamePictureBox2.Size = New System.Drawing.Size(60, 60)
        Me.GamePictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GamePictureBox2.TabIndex = 2042
        Me.GamePictureBox2.TabStop = False
        Me.GamePictureBox2.Visible = False
        '
        'GamePictureBox3
        '
        Me.GamePictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.GamePictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GamePictureBox3.Location = New System.Drawing.Point(220, 120)
        Me.GamePictureBox3.Name = "GamePictureBox3"
        Me.GamePictureBox3.Size = New System.Drawing.Size(60, 60)
        Me.GamePictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GamePictureBox3.TabIndex = 2043
        Me.GamePictureBox3.TabStop = False
        Me.GamePictureBox3.Visible = False
        '
        'GamePictureBox4
        '
        Me.GamePictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.GamePictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GamePictureBox4.Location = New System.Drawing.Point(310, 120)
        Me.GamePictureBox4.Name = "GamePictureBox4"
        Me.GamePictureBox4.Size = New System.Drawing.Size(60, 60)
        Me.GamePictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GamePictureBox4.TabIndex = 2044
        Me.GamePictureBox4.TabStop = False
        Me.GamePictureBox4.Visible = False
        '
        'GamePictureBox5
        '
        Me.GamePictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.GamePictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GamePictureBox5.Location = New System.Drawing.Point(400, 120)
        Me.GamePictureBox5.Name = "GamePictureBox5"
        Me.GamePictureBox5.Size = New System.Drawing.Size(60, 60)
        Me.GamePictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GamePictureBox5.TabIndex = 2045
        Me.GamePictureBox5.TabStop = False
        Me.GamePictureBox5.Visible = False
        '
        'GamePictureBox6
        '
        Me.GamePictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.GamePictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GamePictureBox6.Location = New System.Drawing.Point(490, 120)
        Me.GamePictureBox6.Name = "GamePictureBox6"
        Me.GamePictureBox6.Size = New System.Drawing.Size(60, 60)
        Me.GamePictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GamePictureBox6.TabIndex = 2046
        Me.GamePictureBox6.TabStop = False
        Me.GamePictureBox6.Visible = False
        '
        'GamePictureBox7
        '
        Me.GamePictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.GamePictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GamePictureBox7.Location = New System.Drawing.Point(580, 120)
        Me.GamePictureBox7.Name = "GamePictureBox7"
        Me.GamePictureBox7.Size = New System.Drawing.Size(60, 60)
        Me.GamePictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GamePictureBox7.TabIndex = 2047
        Me.GamePictureBox7.TabStop = False
        Me.GamePictureBox7.Visible = False
        '
        'GamePictureBox8
        '
        Me.GamePictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.GamePictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GamePictureBox8.Location = New System.Drawing.Point(670, 120)
        Me.GamePictureBox8.Name = "GamePictureBox8"
        Me.GamePictureBox8.Size = New System.Drawing.Size(60, 60)
        Me.GamePictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.GamePictureBox8.TabIndex = 2048
        Me.GamePictureBox8.TabStop = False
        Me.GamePictureBox8.Visible = False
        '
        'SenderGroupBox
        '
        Me.SenderGroupBox.Controls.Add(Me.ChordsDJList1)
        Me.SenderGroupBox.ForeColor = System.Drawing.Color.White
        Me.SenderGroupBox.Location = New System.Drawing.Point(64, 10)
        Me.SenderGroupBox.Name = "SenderGroupBox"
        Me.SenderGroupBox.Size = New System.Drawing.Size(88, 23)
        Me.SenderGroupBox.TabIndex = 2049
        Me.SenderGroupBox.TabStop = False
        Me.SenderGroupBox.Visible = False
        '
        'ChordsDJList1
        '
        Me.ChordsDJList1.FormattingEnabled = True
        Me.ChordsDJList1.Location = New System.Drawing.Point(4, 8)
        Me.ChordsDJList1.Name = "ChordsDJList1"
        Me.ChordsDJList1.Size = New System.Drawing.Size(80, 4)
        Me.ChordsDJList1.TabIndex = 2050
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TransitionList)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(64, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(88, 23)
        Me.GroupBox1.TabIndex = 2051
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'TransitionList
        '
        Me.TransitionList.FormattingEnabled = True
        Me.TransitionList.Location = New System.Drawing.Point(4, 8)
        Me.TransitionList.Name = "TransitionList"
        Me.TransitionList.Size = New System.Drawing.Size(80, 4)
        Me.TransitionList.TabIndex = 2052
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ChordsDJList2)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(64, 70)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(88, 23)
        Me.GroupBox2.TabIndex = 2053
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'ChordsDJList2
        '
        Me.ChordsDJList2.FormattingEnabled = True
        Me.ChordsDJList2.Location = New System.Drawing.Point(4, 8)
        Me.ChordsDJList2.Name = "ChordsDJList2"
        Me.ChordsDJList2.Size = New System.Drawing.Size(80, 4)
        Me.ChordsDJList2.TabIndex = 2054
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ChordsDJList3)
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(64, 100)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(88, 23)
        Me.GroupBox5.TabIndex = 2055
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Visible = False
        '
        'ChordsDJList3
        '
        Me.ChordsDJList3.FormattingEnabled = True
        Me.ChordsDJList3.Location = New System.Drawing.Point(4, 8)
        Me.ChordsDJList3.Name = "ChordsDJList3"
        Me.ChordsDJList3.Size = New System.Drawing.Size(80, 4)
        Me.ChordsDJList3.TabIndex = 2056
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ChordsDJList4)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(64, 130)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(88, 23)
        Me.GroupBox3.TabIndex = 2057
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        '
        'ChordsDJList4
        '
        Me.ChordsDJList4.FormattingEnabled = True
        Me.ChordsDJList4.Location = New System.Drawing.Point(4, 8)
        Me.ChordsDJList4.Name = "ChordsDJList4"
        Me.ChordsDJList4.Size = New System.Drawing.Size(80, 4)
        Me.ChordsDJList4.TabIndex = 2058
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ChordsDJList5)
        Me.GroupBox9.ForeColor = System.Drawing.Color.White
        Me.GroupBox9.Location = New System.Drawing.Point(64, 160)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(88, 23)
        Me.GroupBox9.TabIndex = 2059
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Visible = False
        '
        'ChordsDJList5
        '
        Me.ChordsDJList5.FormattingEnabled = True
        Me.ChordsDJList5.Location = New System.Drawing.Point(4, 8)
        Me.ChordsDJList5.Name = "ChordsDJList5"
        Me.ChordsDJList5.Size = New System.Drawing.Size(80, 4)
        Me.ChordsDJList5.TabIndex = 2060
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(160, 147)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(9, 9)
        Me.Label10.TabIndex = 2061
        Me.Label10.Text = "0"
        Me.Label10.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(180, 147)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(9, 9)
        Me.Label11.TabIndex = 2062
        Me.Label11.Text = "0"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(200, 147)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(9, 9)
        Me.Label12.TabIndex = 2063
        Me.Label12.Text = "0"
        Me.Label12.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(220, 147)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(9, 9)
        Me.Label13.TabIndex = 2064
        Me.Label13.Text = "0"
        Me.Label13.Visible = False
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 1
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.RBTextTop, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.RBText1, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.RBText2, 0, 2)
        Me.TableLayoutPanel20.Controls.Add(Me.RBText3, 0, 3)
        Me.TableLayoutPanel20.Controls.Add(Me.RBText4, 0, 4)
        Me.TableLayoutPanel20.Controls.Add(Me.RBText5, 0, 5)
        Me.TableLayoutPanel20.Controls.Add(Me.RBText6, 0, 6)
        Me.TableLayoutPanel20.Controls.Add(Me.RBText7, 0, 7)
        Me.TableLayoutPanel20.Controls.Add(Me.RBText8, 0, 8)
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(200, 10)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 9
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(90, 180)
        Me.TableLayoutPanel20.TabIndex = 2065
        Me.TableLayoutPanel20.Visible = False
        '
        'RBTextTop
        '
        Me.RBTextTop.AutoSize = True
        Me.RBTextTop.Location = New System.Drawing.Point(3, 3)
        Me.RBTextTop.Name = "RBTextTop"
        Me.RBTextTop.Size = New System.Drawing.Size(80, 14)
        Me.RBTextTop.TabIndex = 0
        Me.RBTextTop.TabStop = True
        Me.RBTextTop.Text = "Top"
        Me.RBTextTop.UseVisualStyleBackColor = True
        '
        'RBText1
        '
        Me.RBText1.AutoSize = True
        Me.RBText1.Location = New System.Drawing.Point(3, 23)
        Me.RBText1.Name = "RBText1"
        Me.RBText1.Size = New System.Drawing.Size(80, 14)
        Me.RBText1.TabIndex = 1
        Me.RBText1.TabStop = True
        Me.RBText1.Text = "1"
        Me.RBText1.UseVisualStyleBackColor = True
        '
        'RBText2
        '
        Me.RBText2.AutoSize = True
        Me.RBText2.Location = New System.Drawing.Point(3, 43)
        Me.RBText2.Name = "RBText2"
        Me.RBText2.Size = New System.Drawing.Size(80, 14)
        Me.RBText2.TabIndex = 2
        Me.RBText2.TabStop = True
        Me.RBText2.Text = "2"
        Me.RBText2.UseVisualStyleBackColor = True
        '
        'RBText3
        '
        Me.RBText3.AutoSize = True
        Me.RBText3.Location = New System.Drawing.Point(3, 63)
        Me.RBText3.Name = "RBText3"
        Me.RBText3.Size = New System.Drawing.Size(80, 14)
        Me.RBText3.TabIndex = 3
        Me.RBText3.TabStop = True
        Me.RBText3.Text = "3"
        Me.RBText3.UseVisualStyleBackColor = True
        '
        'RBText4
        '
        Me.RBText4.AutoSize = True
        Me.RBText4.Location = New System.Drawing.Point(3, 83)
        Me.RBText4.Name = "RBText4"
        Me.RBText4.Size = New System.Drawing.Size(80, 14)
        Me.RBText4.TabIndex = 4
        Me.RBText4.TabStop = True
        Me.RBText4.Text = "4"
        Me.RBText4.UseVisualStyleBackColor = True
        '
        'RBText5
        '
        Me.RBText5.AutoSize = True
        Me.RBText5.Location = New System.Drawing.Point(3, 103)
        Me.RBText5.Name = "RBText5"
        Me.RBText5.Size = New System.Drawing.Size(80, 14)
        Me.RBText5.TabIndex = 5
        Me.RBText5.TabStop = True
        Me.RBText5.Text = "5"
        Me.RBText5.UseVisualStyleBackColor = True
        '
        'RBText6
        '
        Me.RBText6.AutoSize = True
        Me.RBText6.Location = New System.Drawing.Point(3, 123)
        Me.RBText6.Name = "RBText6"
        Me.RBText6.Size = New System.Drawing.Size(80, 14)
        Me.RBText6.TabIndex = 6
        Me.RBText6.TabStop = True
        Me.RBText6.Text = "6"
        Me.RBText6.UseVisualStyleBackColor = True
        '
        'RBText7
        '
        Me.RBText7.AutoSize = True
        Me.RBText7.Location = New System.Drawing.Point(3, 143)
        Me.RBText7.Name = "RBText7"
        Me.RBText7.Size = New System.Drawing.Size(80, 14)
        Me.RBText7.TabIndex = 7
        Me.RBText7.TabStop = True
        Me.RBText7.Text = "7"
        Me.RBText7.UseVisualStyleBackColor = True
        '
        'RBText8
        '
        Me.RBText8.AutoSize = True
        Me.RBText8.Location = New System.Drawing.Point(3, 163)
        Me.RBText8.Name = "RBText8"
        Me.RBText8.Size = New System.Drawing.Size(80, 14)
        Me.RBText8.TabIndex = 8
        Me.RBText8.TabStop = True
        Me.RBText8.Text = "8"
        Me.RBText8.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextTech, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextSports, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextMovies, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextTravel, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextConfigure, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextDiagnose, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextNews, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextBuy, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextSocialize, 0, 8)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextBroadcast, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextDiscover, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.RBTextSearch, 0, 11)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(300, 10)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 12
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(90, 240)
        Me.TableLayoutPanel2.TabIndex = 2066
        Me.TableLayoutPanel2.Visible = False
        '
        'RBTextTech
        '
        Me.RBTextTech.AutoSize = True
        Me.RBTextTech.Location = New System.Drawing.Point(3, 3)
        Me.RBTextTech.Name = "RBTextTech"
        Me.RBTextTech.Size = New System.Drawing.Size(80, 14)
        Me.RBTextTech.TabIndex = 0
        Me.RBTextTech.TabStop = True
        Me.RBTextTech.Text = "Tech"
        Me.RBTextTech.UseVisualStyleBackColor = True
        '
        'RBTextSports
        '
        Me.RBTextSports.AutoSize = True
        Me.RBTextSports.Location = New System.Drawing.Point(3, 23)
        Me.RBTextSports.Name = "RBTextSports"
        Me.RBTextSports.Size = New System.Drawing.Size(80, 14)
        Me.RBTextSports.TabIndex = 1
        Me.RBTextSports.TabStop = True
        Me.RBTextSports.Text = "Sports"
        Me.RBTextSports.UseVisualStyleBackColor = True
        '
        'RBTextMovies
        '
        Me.RBTextMovies.AutoSize = True
        Me.RBTextMovies.Location = New System.Drawing.Point(3, 43)
        Me.RBTextMovies.Name = "RBTextMovies"
        Me.RBTextMovies.Size = New System.Drawing.Size(80, 14)
        Me.RBTextMovies.TabIndex = 2
        Me.RBTextMovies.TabStop = True
        Me.RBTextMovies.Text = "Movies"
        Me.RBTextMovies.UseVisualStyleBackColor = True
        '
        'RBTextTravel
        '
        Me.RBTextTravel.AutoSize = True
        Me.RBTextTravel.Location = New System.Drawing.Point(3, 63)
        Me.RBTextTravel.Name = "RBTextTravel"
        Me.RBTextTravel.Size = New System.Drawing.Size(80, 14)
        Me.RBTextTravel.TabIndex = 3
        Me.RBTextTravel.TabStop = True
        Me.RBTextTravel.Text = "Travel"
        Me.RBTextTravel.UseVisualStyleBackColor = True
        '
        'RBTextConfigure
        '
        Me.RBTextConfigure.AutoSize = True
        Me.RBTextConfigure.Location = New System.Drawing.Point(3, 83)
        Me.RBTextConfigure.Name = "RBTextConfigure"
        Me.RBTextConfigure.Size = New System.Drawing.Size(80, 14)
        Me.RBTextConfigure.TabIndex = 4
        Me.RBTextConfigure.TabStop = True
        Me.RBTextConfigure.Text = "Configure"
        Me.RBTextConfigure.UseVisualStyleBackColor = True
        '
        'RBTextDiagnose
        '
        Me.RBTextDiagnose.AutoSize = True
        Me.RBTextDiagnose.Location = New System.Drawing.Point(3, 103)
        Me.RBTextDiagnose.Name = "RBTextDiagnose"
        Me.RBTextDiagnose.Size = New System.Drawing.Size(80, 14)
        Me.RBTextDiagnose.TabIndex = 5
        Me.RBTextDiagnose.TabStop = True
        Me.RBTextDiagnose.Text = "Diagnose"
        Me.RBTextDiagnose.UseVisualStyleBackColor = True
        '
        'RBTextNews
        '
        Me.RBTextNews.AutoSize = True
        Me.RBTextNews.Location = New System.Drawing.Point(3, 123)
        Me.RBTextNews.Name = "RBTextNews"
        Me.RBTextNews.Size = New System.Drawing.Size(80, 14)
        Me.RBTextNews.TabIndex = 6
        Me.RBTextNews.TabStop = True
        Me.RBTextNews.Text = "News"
        Me.RBTextNews.UseVisualStyleBackColor = True
        '
        'RBTextBuy
        '
        Me.RBTextBuy.AutoSize = True
        Me.RBTextBuy.Location = New System.Drawing.Point(3, 143)
        Me.RBTextBuy.Name = "RBTextBuy"
        Me.RBTextBuy.Size = New System.Drawing.Size(80, 14)
        Me.RBTextBuy.TabIndex = 7
        Me.RBTextBuy.TabStop = True
        Me.RBTextBuy.Text = "Buy"
        Me.RBTextBuy.UseVisualStyleBackColor = True
        '
        'RBTextSocialize
        '
        Me.RBTextSocialize.AutoSize = True
        Me.RBTextSocialize.Location = New System.Drawing.Point(3, 163)
        Me.RBTextSocialize.Name = "RBTextSocialize"
        Me.RBTextSocialize.Size = New System.Drawing.Size(80, 14)
        Me.RBTextSocialize.TabIndex = 8
        Me.RBTextSocialize.TabStop = True
        Me.RBTextSocialize.Text = "Socialize"
        Me.RBTextSocialize.UseVisualStyleBackColor = True
        '
        'RBTextBroadcast
        '
        Me.RBTextBroadcast.AutoSize = True
        Me.RBTextBroadcast.Location = New System.Drawing.Point(3, 183)
        Me.RBTextBroadcast.Name = "RBTextBroadcast"
        Me.RBTextBroadcast.Size = New System.Drawing.Size(80, 14)
        Me.RBTextBroadcast.TabIndex = 9
        Me.RBTextBroadcast.TabStop = True
        Me.RBTextBroadcast.Text = "Broadcast"
        Me.RBTextBroadcast.UseVisualStyleBackColor = True
        '
        'RBTextDiscover
        '
        Me.RBTextDiscover.AutoSize = True
        Me.RBTextDiscover.Location = New System.Drawing.Point(3, 203)
        Me.RBTextDiscover.Name = "RBTextDiscover"
        Me.RBTextDiscover.Size = New System.Drawing.Size(80, 14)
        Me.RBTextDiscover.TabIndex = 10
        Me.RBTextDiscover.TabStop = True
        Me.RBTextDiscover.Text = "Discover"
        Me.RBTextDiscover.UseVisualStyleBackColor = True
        '
        'RBTextSearch
        '
        Me.RBTextSearch.AutoSize = True
        Me.RBTextSearch.Location = New System.Drawing.Point(3, 223)
        Me.RBTextSearch.Name = "RBTextSearch"
        Me.RBTextSearch.Size = New System.Drawing.Size(80, 14)
        Me.RBTextSearch.TabIndex = 11
        Me.RBTextSearch.TabStop = True
        Me.RBTextSearch.Text = "Search"
        Me.RBTextSearch.UseVisualStyleBackColor = True
        '
        'gbStyle
        '
        Me.gbStyle.Controls.Add(Me.txtSpeed)
        Me.gbStyle.Controls.Add(Me.chkHide)
        Me.gbStyle.Controls.Add(Me.chkCenter)
        Me.gbStyle.Controls.Add(Me.chkSlide)
        Me.gbStyle.Controls.Add(Me.chkBlend)
        Me.gbStyle.Controls.Add(Me.chkActivate)
        Me.gbStyle.Controls.Add(Me.btnAnimate)
        Me.gbStyle.Location = New System.Drawing.Point(400, 10)
        Me.gbStyle.Name = "gbStyle"
        Me.gbStyle.Size = New System.Drawing.Size(120, 190)
        Me.gbStyle.TabIndex = 2067
        Me.gbStyle.TabStop = False
        Me.gbStyle.Text = "Animation Style"
        Me.gbStyle.Visible = False
        '
        'txtSpeed
        '
        Me.txtSpeed.Location = New System.Drawing.Point(6, 19)
        Me.txtSpeed.Name = "txtSpeed"
        Me.txtSpeed.Size = New System.Drawing.Size(100, 20)
        Me.txtSpeed.TabIndex = 0
        Me.txtSpeed.Text = "500"
        '
        'chkHide
        '
        Me.chkHide.AutoSize = True
        Me.chkHide.Checked = True
        Me.chkHide.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkHide.Location = New System.Drawing.Point(6, 45)
        Me.chkHide.Name = "chkHide"
        Me.chkHide.Size = New System.Drawing.Size(80, 17)
        Me.chkHide.TabIndex = 1
        Me.chkHide.Text = "Hide"
        Me.chkHide.UseVisualStyleBackColor = True
        '
        'chkCenter
        '
        Me.chkCenter.AutoSize = True
        Me.chkCenter.Location = New System.Drawing.Point(6, 67)
        Me.chkCenter.Name = "chkCenter"
        Me.chkCenter.Size = New System.Drawing.Size(80, 17)
        Me.chkCenter.TabIndex = 2
        Me.chkCenter.Text = "Center"
        Me.chkCenter.UseVisualStyleBackColor = True
        '
        'chkSlide
        '
        Me.chkSlide.AutoSize = True
        Me.chkSlide.Location = New System.Drawing.Point(6, 89)
        Me.chkSlide.Name = "chkSlide"
        Me.chkSlide.Size = New System.Drawing.Size(80, 17)
        Me.chkSlide.TabIndex = 3
        Me.chkSlide.Text = "Slide"
        Me.chkSlide.UseVisualStyleBackColor = True
        '
        'chkBlend
        '
        Me.chkBlend.AutoSize = True
        Me.chkBlend.Location = New System.Drawing.Point(6, 111)
        Me.chkBlend.Name = "chkBlend"
        Me.chkBlend.Size = New System.Drawing.Size(80, 17)
        Me.chkBlend.TabIndex = 4
        Me.chkBlend.Text = "Blend"
        Me.chkBlend.UseVisualStyleBackColor = True
        '
        'chkActivate
        '
        Me.chkActivate.AutoSize = True
        Me.chkActivate.Checked = True
        Me.chkActivate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkActivate.Location = New System.Drawing.Point(6, 133)
        Me.chkActivate.Name = "chkActivate"
        Me.chkActivate.Size = New System.Drawing.Size(80, 17)
        Me.chkActivate.TabIndex = 5
        Me.chkActivate.Text = "Activate"
        Me.chkActivate.UseVisualStyleBackColor = True
        '
        'btnAnimate
        '
        Me.btnAnimate.Location = New System.Drawing.Point(6, 157)
        Me.btnAnimate.Name = "btnAnimate"
        Me.btnAnimate.Size = New System.Drawing.Size(100, 23)
        Me.btnAnimate.TabIndex = 6
        Me.btnAnimate.Text = "Animate"
        Me.btnAnimate.UseVisualStyleBackColor = True
        '
        'SiteTextsPanel
        '
        Me.SiteTextsPanel.Location = New System.Drawing.Point(540, 10)
        Me.SiteTextsPanel.Name = "SiteTextsPanel"
        Me.SiteTextsPanel.Size = New System.Drawing.Size(40, 20)
        Me.SiteTextsPanel.TabIndex = 2068
        Me.SiteTextsPanel.Visible = False
    End Sub

End Class
