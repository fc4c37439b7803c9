Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic5))
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(513, 317)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(9, 9)
        Me.Label14.TabIndex = 1984
        Me.Label14.Text = "0"
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(571, 317)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(9, 9)
        Me.Label15.TabIndex = 1985
        Me.Label15.Text = "0"
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(636, 318)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(9, 9)
        Me.Label16.TabIndex = 1986
        Me.Label16.Text = "0"
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(688, 317)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(9, 9)
        Me.Label17.TabIndex = 1987
        Me.Label17.Text = "0"
        Me.Timer21.Enabled = True
        Me.Timer21.Interval = 10000
        Me.Timer22.Enabled = True
        Me.Timer22.Interval = 13000
        Me.Timer23.Enabled = True
        Me.Timer23.Interval = 15000
        Me.Timer24.Enabled = True
        Me.Timer24.Interval = 180000
        Me.Timer26.Interval = 90000
        Me.Timer27.Interval = 1000
        Me.Timer28.Interval = 1000
        Me.Timer257.Interval = 1000
        Me.InfoStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.InfoStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClicInfoToolStripMenuItem, Me.ToolStripMenuItem6, Me.TroubleshootingToolStripMenuItem})
        Me.InfoStrip.Name = "ContextMenuStrip1"
        Me.InfoStrip.Size = New System.Drawing.Size(162, 70)
        Me.ClicInfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ESCKeyToolStripMenuItem, Me.ClicOnWebLinksToolStripMenuItem, Me.RightClicYourMouseToolStripMenuItem, Me.ClicOnPictureIconsToolStripMenuItem, Me.MenuOptionsToolStripMenuItem})
        Me.ClicInfoToolStripMenuItem.Name = "ClicInfoToolStripMenuItem"
        Me.ClicInfoToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ClicInfoToolStripMenuItem.Text = "Clic Info"
        Me.ESCKeyToolStripMenuItem.Name = "ESCKeyToolStripMenuItem"
        Me.ESCKeyToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ESCKeyToolStripMenuItem.Text = "ESC Key."
        Me.ClicOnWebLinksToolStripMenuItem.Name = "ClicOnWebLinksToolStripMenuItem"
        Me.ClicOnWebLinksToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ClicOnWebLinksToolStripMenuItem.Text = "Clic on Text Links."
        Me.RightClicYourMouseToolStripMenuItem.Name = "RightClicYourMouseToolStripMenuItem"
        Me.RightClicYourMouseToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.RightClicYourMouseToolStripMenuItem.Text = "Mouse Right Click."
        Me.ClicOnPictureIconsToolStripMenuItem.Name = "ClicOnPictureIconsToolStripMenuItem"
        Me.ClicOnPictureIconsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.ClicOnPictureIconsToolStripMenuItem.Text = "Clic on Picture Icons."
        Me.MenuOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckThisOutToolStripMenuItem, Me.DordaRixArtMemesToolStripMenuItem, Me.WebPreviewToolStripMenuItem, Me.WebDigestToolStripMenuItem, Me.DordaRixGamesToolStripMenuItem, Me.UMixToolStripMenuItem1})
        Me.MenuOptionsToolStripMenuItem.Name = "MenuOptionsToolStripMenuItem"
        Me.MenuOptionsToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.MenuOptionsToolStripMenuItem.Text = "Collage Menu Options"
        Me.CheckThisOutToolStripMenuItem.Name = "CheckThisOutToolStripMenuItem"
        Me.CheckThisOutToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.CheckThisOutToolStripMenuItem.Text = "Check this Out."
        Me.DordaRixArtMemesToolStripMenuItem.Name = "DordaRixArtMemesToolStripMenuItem"
        Me.DordaRixArtMemesToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DordaRixArtMemesToolStripMenuItem.Text = "dordaRix Art / Memes"
        Me.WebPreviewToolStripMenuItem.Name = "WebPreviewToolStripMenuItem"
        Me.WebPreviewToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.WebPreviewToolStripMenuItem.Text = "Web Preview"
        Me.WebDigestToolStripMenuItem.Name = "WebDigestToolStripMenuItem"
        Me.WebDigestToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.WebDigestToolStripMenuItem.Text = "Web Digest"
        Me.DordaRixGamesToolStripMenuItem.Name = "DordaRixGamesToolStripMenuItem"
        Me.DordaRixGamesToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DordaRixGamesToolStripMenuItem.Text = "dordaRix Games"
        Me.UMixToolStripMenuItem1.Name = "UMixToolStripMenuItem1"
        Me.UMixToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.UMixToolStripMenuItem1.Text = "uMix"
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(161, 22)
        Me.ToolStripMenuItem6.Text = "Clic Player"
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem7.Text = "Now Playing Info."
        Me.TroubleshootingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThePlayersAreNotPlayingToolStripMenuItem})
        Me.TroubleshootingToolStripMenuItem.Name = "TroubleshootingToolStripMenuItem"
        Me.TroubleshootingToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.TroubleshootingToolStripMenuItem.Text = "Troubleshooting"
        Me.ThePlayersAreNotPlayingToolStripMenuItem.Name = "ThePlayersAreNotPlayingToolStripMenuItem"
        Me.ThePlayersAreNotPlayingToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.ThePlayersAreNotPlayingToolStripMenuItem.Text = "The Players are not Playing."
        Me.CollagePicStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CollagePicStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentPictureLocationToolStripMenuItem})
        Me.CollagePicStrip1.Name = "ContextMenuStrip1"
        Me.CollagePicStrip1.Size = New System.Drawing.Size(204, 26)
        Me.CurrentPictureLocationToolStripMenuItem.Name = "CurrentPictureLocationToolStripMenuItem"
        Me.CurrentPictureLocationToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.CurrentPictureLocationToolStripMenuItem.Text = "Current Picture Location"
        Me.CollagePicStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CollagePicStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13})
        Me.CollagePicStrip2.Name = "ContextMenuStrip1"
        Me.CollagePicStrip2.Size = New System.Drawing.Size(204, 26)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(203, 22)
        Me.ToolStripMenuItem13.Text = "Current Picture Location"
        Me.CollagePicStrip3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CollagePicStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem14})
        Me.CollagePicStrip3.Name = "ContextMenuStrip1"
        Me.CollagePicStrip3.Size = New System.Drawing.Size(204, 26)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(203, 22)
        Me.ToolStripMenuItem14.Text = "Current Picture Location"
        Me.CollagePicStrip4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CollagePicStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15})
        Me.CollagePicStrip4.Name = "ContextMenuStrip1"
        Me.CollagePicStrip4.Size = New System.Drawing.Size(204, 26)
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(203, 22)
        Me.ToolStripMenuItem15.Text = "Current Picture Location"
        Me.CollageMenuStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CollageMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideToolStripMenuItem1, Me.ToolStripMenuItem16, Me.BackroundColorToolStripMenuItem, Me.BackgroundPictureToolStripMenuItem})
        Me.CollageMenuStrip.Name = "ContextMenuStrip1"
        Me.CollageMenuStrip.Size = New System.Drawing.Size(179, 92)
        Me.HideToolStripMenuItem1.Name = "HideToolStripMenuItem1"
        Me.HideToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.HideToolStripMenuItem1.Text = "Hide"
        Me.ToolStripMenuItem16.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem18, Me.ToolStripMenuItem17})
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(178, 22)
        Me.ToolStripMenuItem16.Text = "Dock"
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripMenuItem18.Text = "Top"
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripMenuItem17.Text = "Bottom"
        Me.BackroundColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeToolStripMenuItem1, Me.NoneToolStripMenuItem3})
        Me.BackroundColorToolStripMenuItem.Name = "BackroundColorToolStripMenuItem"
        Me.BackroundColorToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.BackroundColorToolStripMenuItem.Text = "Backround Color"
        Me.ChangeToolStripMenuItem1.Name = "ChangeToolStripMenuItem1"
        Me.ChangeToolStripMenuItem1.Size = New System.Drawing.Size(115, 22)
        Me.ChangeToolStripMenuItem1.Text = "Change"
        Me.NoneToolStripMenuItem3.Name = "NoneToolStripMenuItem3"
        Me.NoneToolStripMenuItem3.Size = New System.Drawing.Size(115, 22)
        Me.NoneToolStripMenuItem3.Text = "None"
        Me.BackgroundPictureToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeToolStripMenuItem, Me.NoneToolStripMenuItem2})
        Me.BackgroundPictureToolStripMenuItem.Name = "BackgroundPictureToolStripMenuItem"
        Me.BackgroundPictureToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.BackgroundPictureToolStripMenuItem.Text = "Background Picture"
        Me.ChangeToolStripMenuItem.Name = "ChangeToolStripMenuItem"
        Me.ChangeToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.ChangeToolStripMenuItem.Text = "Change"
        Me.NoneToolStripMenuItem2.Name = "NoneToolStripMenuItem2"
        Me.NoneToolStripMenuItem2.Size = New System.Drawing.Size(115, 22)
        Me.NoneToolStripMenuItem2.Text = "None"
        Me.OpenFileDialog3.FileName = "Select Picture"
        Me.OpenFileDialog3.Title = "DordaRix"
        Me.Timer29.Interval = 15000
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.MainMenuLayout)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SpareTableLayout)
        Me.Controls.Add(Me.WebPreviewDisplay)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PDFdocumentViewer)
        Me.Controls.Add(Me.CategorySelection2)
        Me.Controls.Add(Me.CategorySelection4)
        Me.Controls.Add(Me.CategorySelection3)
        Me.Controls.Add(Me.CategorySelection)
        Me.Controls.Add(Me.MyPicturesDisplay)
        Me.Controls.Add(Me.SpeechModule)
        Me.Controls.Add(Me.ClicFileExplorer)
        Me.Controls.Add(Me.Facelnk)
        Me.Controls.Add(Me.SenderGroupBox)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.randomnum)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PicturesQty)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.cmplayer5)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.cmplayer2)
        Me.Controls.Add(Me.cmplayer3)
        Me.Controls.Add(Me.cmplayer4)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.cmplayer1)
        Me.Controls.Add(Me.btnC)
        Me.Controls.Add(Me.scScrollPic)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClipboard)
        Me.Controls.Add(Me.lblPreview)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblPos)
        Me.Controls.Add(Me.rbWindow)
        Me.Controls.Add(Me.rbDesktop)
        Me.Controls.Add(Me.btnScreen)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox5)
        Me.Controls.Add(Me.ListBox6)
        Me.Controls.Add(Me.ListBox7)
        Me.Controls.Add(Me.ListBox8)
        Me.Controls.Add(Me.ListBox9)
        Me.Controls.Add(Me.ListBox10)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.ListBox11)
        Me.Controls.Add(Me.ListBox12)
        Me.Controls.Add(Me.ListBox13)
        Me.Controls.Add(Me.ListBox14)
        Me.Controls.Add(Me.ListBox15)
        Me.Controls.Add(Me.ListBox16)
        Me.Controls.Add(Me.ListBox17)
        Me.Controls.Add(Me.ListBox18)
        Me.Controls.Add(Me.ListBox19)
        Me.Controls.Add(Me.ListBox20)
        Me.Controls.Add(Me.ListBox21)
        Me.Controls.Add(Me.ListBox22)
        Me.Controls.Add(Me.ListBox23)
        Me.Controls.Add(Me.ListBox24)
        Me.Controls.Add(Me.ListBox25)
        Me.Controls.Add(Me.ListBox26)
        Me.Controls.Add(Me.ListBox27)
        Me.Controls.Add(Me.ListBox28)
        Me.Controls.Add(Me.ListBox29)
        Me.Controls.Add(Me.ListBox30)
        Me.Controls.Add(Me.ListBox34)
        Me.Controls.Add(Me.ListBox33)
        Me.Controls.Add(Me.ListBox32)
        Me.Controls.Add(Me.ListBox31)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "CreatePic5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dordaRix"
        Me.ToolTip1.SetToolTip(Me, "Web Page Preview Display." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla de Navegación Vista Previa.")
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.TopTextMenuStrip1.ResumeLayout(False)
        Me.RollingTextStrip.ResumeLayout(False)
        Me.SearchitStrip.ResumeLayout(False)
        CType(Me.ActivateMultipleVideos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreatePictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dordaRixIconOptionsStrip.ResumeLayout(False)
        Me.SenderGroupBox.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.CreatePictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RunningMan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.ActivateCurrentVideo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.NextSelection, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddVideosToList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreatePictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreatePictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WebPreviewDisplay.ResumeLayout(False)
        Me.SiteTextsPanel.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.CarPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RollingPicturePanel.ResumeLayout(False)
        CType(Me.PictureBoxPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GamePictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GamePictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GamePictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GamePictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.GamePictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CarPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileExplorerPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReminderStrip.ResumeLayout(False)
        CType(Me.WebJukePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GamePictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GamePictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreatePictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.GamePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbStyle.ResumeLayout(False)
        Me.gbStyle.PerformLayout()
        Me.rbDirection.ResumeLayout(False)
        Me.rbDirection.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.BorderPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.BorderPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.BorderPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.BorderPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClicFileExplorer.ResumeLayout(False)
        Me.ClicFileExplorer.PerformLayout()
        Me.SpeechModule.ResumeLayout(False)
        Me.SpeechModule.PerformLayout()
        Me.CategorySelection.ResumeLayout(False)
        Me.CategorySelection.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.MyPicturesDisplay.ResumeLayout(False)
        Me.MyPicturesDisplay.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.CategorySelection2.ResumeLayout(False)
        Me.CategorySelection2.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.CategorySelection3.ResumeLayout(False)
        Me.CategorySelection3.PerformLayout()
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.CategorySelection4.ResumeLayout(False)
        Me.CategorySelection4.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.PDFdocumentViewer.ResumeLayout(False)
        Me.PDFdocumentViewer.PerformLayout()
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.MainMenuOptionsStrip.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.PicturesQty.ResumeLayout(False)
        Me.PicturesQty.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.scScrollPic.ResumeLayout(False)
        CType(Me.picPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenuLayout.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.SplitPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.SplitPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel22.PerformLayout()
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.InfoStrip.ResumeLayout(False)
        Me.CollagePicStrip1.ResumeLayout(False)
        Me.CollagePicStrip2.ResumeLayout(False)
        Me.CollagePicStrip3.ResumeLayout(False)
        Me.CollagePicStrip4.ResumeLayout(False)
        Me.CollageMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
