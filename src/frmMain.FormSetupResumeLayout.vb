Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.DisactivateCollaging2, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.ActivateCollaging2, 0, 0)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel18.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.RowCount = 1
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(825, 87)
        Me.TableLayoutPanel18.TabIndex = 7
        '
        'DisactivateCollaging2
        '
        Me.DisactivateCollaging2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DisactivateCollaging2.AutoSize = True
        Me.DisactivateCollaging2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DisactivateCollaging2.Checked = True
        Me.DisactivateCollaging2.ForeColor = System.Drawing.Color.White
        Me.DisactivateCollaging2.Location = New System.Drawing.Point(558, 33)
        Me.DisactivateCollaging2.Name = "DisactivateCollaging2"
        Me.DisactivateCollaging2.Size = New System.Drawing.Size(120, 20)
        Me.DisactivateCollaging2.TabIndex = 1699
        Me.DisactivateCollaging2.TabStop = True
        Me.DisactivateCollaging2.Text = "Scenario II .Off ."
        Me.ToolTip1.SetToolTip(Me.DisactivateCollaging2, "Turn Off Random Collage Views." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Apagar Panoramas de Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.DisactivateCollaging2.UseVisualStyleBackColor = True
        '
        'ActivateCollaging2
        '
        Me.ActivateCollaging2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActivateCollaging2.AutoSize = True
        Me.ActivateCollaging2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActivateCollaging2.ForeColor = System.Drawing.Color.White
        Me.ActivateCollaging2.Location = New System.Drawing.Point(145, 33)
        Me.ActivateCollaging2.Name = "ActivateCollaging2"
        Me.ActivateCollaging2.Size = New System.Drawing.Size(123, 20)
        Me.ActivateCollaging2.TabIndex = 7
        Me.ActivateCollaging2.Text = "Scenario II . On ."
        Me.ToolTip1.SetToolTip(Me.ActivateCollaging2, "Turn On Random Collage Views." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Panoramas de Collage.")
        Me.ActivateCollaging2.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.Black
        Me.TabPage13.Controls.Add(Me.TableLayoutPanel20)
        Me.TabPage13.Location = New System.Drawing.Point(4, 25)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(825, 87)
        Me.TabPage13.TabIndex = 3
        Me.TabPage13.Text = "Selections Scenario Arts III"
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel20.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel20.ColumnCount = 2
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.DeactivateCollaging3, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.ActivateCollaging3, 0, 0)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel20.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.RowCount = 1
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(825, 87)
        Me.TableLayoutPanel20.TabIndex = 8
        '
        'DeactivateCollaging3
        '
        Me.DeactivateCollaging3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DeactivateCollaging3.AutoSize = True
        Me.DeactivateCollaging3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DeactivateCollaging3.Checked = True
        Me.DeactivateCollaging3.ForeColor = System.Drawing.Color.White
        Me.DeactivateCollaging3.Location = New System.Drawing.Point(555, 33)
        Me.DeactivateCollaging3.Name = "DeactivateCollaging3"
        Me.DeactivateCollaging3.Size = New System.Drawing.Size(127, 20)
        Me.DeactivateCollaging3.TabIndex = 1699
        Me.DeactivateCollaging3.TabStop = True
        Me.DeactivateCollaging3.Text = "Scenario III . Off ." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.DeactivateCollaging3, "Turn Off Random Collage Views." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Apagar Panoramas de Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.DeactivateCollaging3.UseVisualStyleBackColor = True
        '
        'ActivateCollaging3
        '
        Me.ActivateCollaging3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActivateCollaging3.AutoSize = True
        Me.ActivateCollaging3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ActivateCollaging3.ForeColor = System.Drawing.Color.White
        Me.ActivateCollaging3.Location = New System.Drawing.Point(143, 33)
        Me.ActivateCollaging3.Name = "ActivateCollaging3"
        Me.ActivateCollaging3.Size = New System.Drawing.Size(126, 20)
        Me.ActivateCollaging3.TabIndex = 7
        Me.ActivateCollaging3.Text = "Scenario III . On ."
        Me.ToolTip1.SetToolTip(Me.ActivateCollaging3, "Turn On Random Collage Views." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Panoramas de Collage.")
        Me.ActivateCollaging3.UseVisualStyleBackColor = True
        '
        'PlayVideos
        '
        Me.PlayVideos.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayVideos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayVideos.Image = Global.DordaRix.My.Resources.Resources.startwithoutdebugging_6556
        Me.PlayVideos.Location = New System.Drawing.Point(590, 8)
        Me.PlayVideos.Name = "PlayVideos"
        Me.PlayVideos.Size = New System.Drawing.Size(17, 18)
        Me.PlayVideos.TabIndex = 6
        Me.PlayVideos.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PlayVideos, "Start all Players." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Todos los Reproductores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'StopVideoPlayers
        '
        Me.StopVideoPlayers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StopVideoPlayers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopVideoPlayers.Image = Global.DordaRix.My.Resources.Resources.StatusAnnotations_Stop_16xLG_color
        Me.StopVideoPlayers.Location = New System.Drawing.Point(419, 8)
        Me.StopVideoPlayers.Name = "StopVideoPlayers"
        Me.StopVideoPlayers.Size = New System.Drawing.Size(18, 18)
        Me.StopVideoPlayers.TabIndex = 7
        Me.StopVideoPlayers.TabStop = False
        Me.ToolTip1.SetToolTip(Me.StopVideoPlayers, "Stop all Players." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener todos los Reproductores.")
        '
        'MinimizeControl
        '
        Me.MinimizeControl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MinimizeControl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizeControl.Image = Global.DordaRix.My.Resources.Resources.minus
        Me.MinimizeControl.Location = New System.Drawing.Point(762, 8)
        Me.MinimizeControl.Name = "MinimizeControl"
        Me.MinimizeControl.Size = New System.Drawing.Size(18, 18)
        Me.MinimizeControl.TabIndex = 8
        Me.MinimizeControl.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimizeControl, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'ScanSelectionsComputer
        '
        Me.ScanSelectionsComputer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ScanSelectionsComputer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScanSelectionsComputer.Image = Global.DordaRix.My.Resources.Resources.OpenFileDialog_692a
        Me.ScanSelectionsComputer.Location = New System.Drawing.Point(77, 8)
        Me.ScanSelectionsComputer.Name = "ScanSelectionsComputer"
        Me.ScanSelectionsComputer.Size = New System.Drawing.Size(18, 18)
        Me.ScanSelectionsComputer.TabIndex = 9
        Me.ScanSelectionsComputer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ScanSelectionsComputer, "Scan Computer for Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escanear la Computadora para Selecciones.")
        '
        'NextSelection
        '
        Me.NextSelection.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.NextSelection.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextSelection.Image = Global.DordaRix.My.Resources.Resources.fast_forward
        Me.NextSelection.Location = New System.Drawing.Point(248, 8)
        Me.NextSelection.Name = "NextSelection"
        Me.NextSelection.Size = New System.Drawing.Size(18, 18)
        Me.NextSelection.TabIndex = 10
        Me.NextSelection.TabStop = False
        Me.ToolTip1.SetToolTip(Me.NextSelection, "Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Próxima Selección.")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Select a Music Selection"
        Me.OpenFileDialog1.Multiselect = True
        Me.OpenFileDialog1.Title = "DordaRix"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel4.ColumnCount = 5
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.NextSelection, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.ScanSelectionsComputer, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.StopVideoPlayers, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.MinimizeControl, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PlayVideos, 3, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 194)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(859, 34)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'OpenFileDialog10
        '
        Me.OpenFileDialog10.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog20
        '
        Me.OpenFileDialog20.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog30
        '
        Me.OpenFileDialog30.FileName = "OpenFileDialog1"
        '
        'Timer98
        '
        Me.Timer98.Interval = 1000
        '
        'Timer99
        '
        Me.Timer99.Interval = 1000
        '
        'Timer26
        '
        Me.Timer26.Interval = 30000
        '
        'Timer9
        '
        Me.Timer9.Interval = 15000
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "All Files |*.*| Bitmap |*.bmp| JPG|*.jpg| JPEG|*.jpeg| GIF|*.gif| PNG|*.png| TIF" & _
            "F|*.tiff| Tif|*.tif| DIB|*.dib"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(859, 228)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "uMix"
        Me.ToolTip1.SetToolTip(Me, "uMix User Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        CType(Me.PlayerTrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerTrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerTrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.MoveVideoScr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveVideoScr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveVideoScr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoveVideoScr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage24.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.ChngVideoSz1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChngVideoSz1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.ChngVideoSz2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChngVideoSz2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel7.ResumeLayout(False)
        CType(Me.ChngVideoSz3b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChngVideoSz3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel8.ResumeLayout(False)
        CType(Me.ChngVideoSz4b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChngVideoSz4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.SaveCreationRbtn4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.SaveCreationRbtn3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.SaveCreationRbtn2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SaveCreationRbtn1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel22.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel47.ResumeLayout(False)
        Me.TableLayoutPanel47.PerformLayout()
        Me.TableLayoutPanel46.ResumeLayout(False)
        Me.TableLayoutPanel46.PerformLayout()
        Me.TableLayoutPanel45.ResumeLayout(False)
        Me.TableLayoutPanel45.PerformLayout()
        Me.TableLayoutPanel44.ResumeLayout(False)
        Me.TableLayoutPanel44.PerformLayout()
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TableLayoutPanel37.ResumeLayout(False)
        Me.TableLayoutPanel39.ResumeLayout(False)
        Me.TableLayoutPanel39.PerformLayout()
        Me.TableLayoutPanel40.ResumeLayout(False)
        Me.TableLayoutPanel40.PerformLayout()
        Me.TableLayoutPanel41.ResumeLayout(False)
        Me.TableLayoutPanel41.PerformLayout()
        Me.TableLayoutPanel38.ResumeLayout(False)
        Me.TableLayoutPanel38.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TableLayoutPanel42.ResumeLayout(False)
        Me.TableLayoutPanel42.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TableLayoutPanel43.ResumeLayout(False)
        Me.TableLayoutPanel43.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TableLayoutPanel32.ResumeLayout(False)
        Me.TableLayoutPanel33.ResumeLayout(False)
        Me.TableLayoutPanel33.PerformLayout()
        Me.TableLayoutPanel34.ResumeLayout(False)
        Me.TableLayoutPanel34.PerformLayout()
        Me.TableLayoutPanel35.ResumeLayout(False)
        Me.TableLayoutPanel35.PerformLayout()
        Me.TableLayoutPanel36.ResumeLayout(False)
        Me.TableLayoutPanel36.PerformLayout()
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel25.PerformLayout()
        CType(Me.Video4_TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Video3_TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Video2_TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Video1_TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        CType(Me.CText13OpaTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPic5OpaTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CPic12OpaTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.TableLayoutPanel31.ResumeLayout(False)
        Me.TableLayoutPanel28.ResumeLayout(False)
        Me.TableLayoutPanel28.PerformLayout()
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.TableLayoutPanel30.ResumeLayout(False)
        Me.TableLayoutPanel30.PerformLayout()
        Me.TableLayoutPanel29.ResumeLayout(False)
        Me.TableLayoutPanel29.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.TableLayoutPanel26.PerformLayout()
        Me.TabPage21.ResumeLayout(False)
        Me.TableLayoutPanel27.ResumeLayout(False)
        Me.TableLayoutPanel27.PerformLayout()
        Me.TabPage27.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        CType(Me.TAinstTimePutter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TAinstdatePutter1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        CType(Me.PlayVideos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StopVideoPlayers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimizeControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanSelectionsComputer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NextSelection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
