Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the tabs of the panel that InitializeComponentPart6 does not: the selection lists,
    ''' links, players (volume, move, size, templates, opacity), collage scenarios, border frame,
    ''' captions and timed close. It ends with the first lines of TableLayoutPanel18, which
    ''' InitializeComponentPart6 goes on with.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage27)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage21)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(859, 194)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(851, 165)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Selections"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(851, 165)
        Me.Panel2.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LoadMainSelections, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LeftSideSelections, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RightSideSelectionsI, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RightSideSelectionsII, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.MainSelQty, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LeftSideQty, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RightSideQty, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BottomRightQty, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.MiddleSideSelections, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton4, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton5, 3, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(851, 165)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'LoadMainSelections
        '
        Me.LoadMainSelections.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadMainSelections.AutoSize = True
        Me.LoadMainSelections.ForeColor = System.Drawing.Color.White
        Me.LoadMainSelections.Location = New System.Drawing.Point(33, 19)
        Me.LoadMainSelections.Name = "LoadMainSelections"
        Me.LoadMainSelections.Size = New System.Drawing.Size(146, 17)
        Me.LoadMainSelections.TabIndex = 4
        Me.LoadMainSelections.Text = "Load Main Selections"
        Me.LoadMainSelections.UseVisualStyleBackColor = True
        '
        'LeftSideSelections
        '
        Me.LeftSideSelections.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LeftSideSelections.AutoSize = True
        Me.LeftSideSelections.ForeColor = System.Drawing.Color.White
        Me.LeftSideSelections.Location = New System.Drawing.Point(264, 19)
        Me.LeftSideSelections.Name = "LeftSideSelections"
        Me.LeftSideSelections.Size = New System.Drawing.Size(108, 17)
        Me.LeftSideSelections.TabIndex = 5
        Me.LeftSideSelections.Text = "Load Left Side"
        Me.LeftSideSelections.UseVisualStyleBackColor = True
        '
        'RightSideSelectionsI
        '
        Me.RightSideSelectionsI.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RightSideSelectionsI.AutoSize = True
        Me.RightSideSelectionsI.ForeColor = System.Drawing.Color.White
        Me.RightSideSelectionsI.Location = New System.Drawing.Point(474, 19)
        Me.RightSideSelectionsI.Name = "RightSideSelectionsI"
        Me.RightSideSelectionsI.Size = New System.Drawing.Size(115, 17)
        Me.RightSideSelectionsI.TabIndex = 6
        Me.RightSideSelectionsI.Text = "Load Right Side"
        Me.RightSideSelectionsI.UseVisualStyleBackColor = True
        '
        'RightSideSelectionsII
        '
        Me.RightSideSelectionsII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RightSideSelectionsII.AutoSize = True
        Me.RightSideSelectionsII.ForeColor = System.Drawing.Color.White
        Me.RightSideSelectionsII.Location = New System.Drawing.Point(680, 19)
        Me.RightSideSelectionsII.Name = "RightSideSelectionsII"
        Me.RightSideSelectionsII.Size = New System.Drawing.Size(127, 17)
        Me.RightSideSelectionsII.TabIndex = 7
        Me.RightSideSelectionsII.Text = "Load Bottom Right"
        Me.RightSideSelectionsII.UseVisualStyleBackColor = True
        '
        'MainSelQty
        '
        Me.MainSelQty.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainSelQty.AutoSize = True
        Me.MainSelQty.ForeColor = System.Drawing.Color.White
        Me.MainSelQty.Location = New System.Drawing.Point(101, 75)
        Me.MainSelQty.Name = "MainSelQty"
        Me.MainSelQty.Size = New System.Drawing.Size(10, 13)
        Me.MainSelQty.TabIndex = 8
        Me.MainSelQty.Text = "0"
        '
        'LeftSideQty
        '
        Me.LeftSideQty.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LeftSideQty.AutoSize = True
        Me.LeftSideQty.ForeColor = System.Drawing.Color.White
        Me.LeftSideQty.Location = New System.Drawing.Point(313, 75)
        Me.LeftSideQty.Name = "LeftSideQty"
        Me.LeftSideQty.Size = New System.Drawing.Size(10, 13)
        Me.LeftSideQty.TabIndex = 9
        Me.LeftSideQty.Text = "0"
        '
        'RightSideQty
        '
        Me.RightSideQty.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RightSideQty.AutoSize = True
        Me.RightSideQty.ForeColor = System.Drawing.Color.White
        Me.RightSideQty.Location = New System.Drawing.Point(526, 75)
        Me.RightSideQty.Name = "RightSideQty"
        Me.RightSideQty.Size = New System.Drawing.Size(10, 13)
        Me.RightSideQty.TabIndex = 10
        Me.RightSideQty.Text = "0"
        '
        'BottomRightQty
        '
        Me.BottomRightQty.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BottomRightQty.AutoSize = True
        Me.BottomRightQty.ForeColor = System.Drawing.Color.White
        Me.BottomRightQty.Location = New System.Drawing.Point(738, 75)
        Me.BottomRightQty.Name = "BottomRightQty"
        Me.BottomRightQty.Size = New System.Drawing.Size(10, 13)
        Me.BottomRightQty.TabIndex = 11
        Me.BottomRightQty.Text = "0"
        '
        'MiddleSideSelections
        '
        Me.MiddleSideSelections.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MiddleSideSelections.AutoSize = True
        Me.MiddleSideSelections.ForeColor = System.Drawing.Color.White
        Me.MiddleSideSelections.Location = New System.Drawing.Point(30, 128)
        Me.MiddleSideSelections.Name = "MiddleSideSelections"
        Me.MiddleSideSelections.Size = New System.Drawing.Size(152, 17)
        Me.MiddleSideSelections.TabIndex = 12
        Me.MiddleSideSelections.Text = "Clear Main Selections"
        Me.MiddleSideSelections.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.Location = New System.Drawing.Point(261, 128)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(115, 17)
        Me.RadioButton3.TabIndex = 13
        Me.RadioButton3.Text = "Clear Left Side"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.ForeColor = System.Drawing.Color.White
        Me.RadioButton4.Location = New System.Drawing.Point(471, 128)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(121, 17)
        Me.RadioButton4.TabIndex = 14
        Me.RadioButton4.Text = "Clear Right Side"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.ForeColor = System.Drawing.Color.White
        Me.RadioButton5.Location = New System.Drawing.Point(677, 128)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(133, 17)
        Me.RadioButton5.TabIndex = 15
        Me.RadioButton5.Text = "Clear Bottom Right"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(851, 165)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Links"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.TableLayoutPanel11)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(851, 165)
        Me.Panel1.TabIndex = 16
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel11.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.TableLayoutPanel21, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.ClearAlTexts, 0, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(851, 165)
        Me.TableLayoutPanel11.TabIndex = 17
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel21.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel21.ColumnCount = 3
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel21.Controls.Add(Me.AddTopTexts, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.AddBodyTexts, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.AddBottomTexts, 2, 0)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(843, 75)
        Me.TableLayoutPanel21.TabIndex = 18
        '
        'AddTopTexts
        '
        Me.AddTopTexts.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddTopTexts.AutoSize = True
        Me.AddTopTexts.ForeColor = System.Drawing.Color.White
        Me.AddTopTexts.Location = New System.Drawing.Point(89, 29)
        Me.AddTopTexts.Name = "AddTopTexts"
        Me.AddTopTexts.Size = New System.Drawing.Size(102, 17)
        Me.AddTopTexts.TabIndex = 19
        Me.AddTopTexts.Text = "Add Top Links"
        Me.AddTopTexts.UseVisualStyleBackColor = True
        '
        'AddBodyTexts
        '
        Me.AddBodyTexts.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddBodyTexts.AutoSize = True
        Me.AddBodyTexts.ForeColor = System.Drawing.Color.White
        Me.AddBodyTexts.Location = New System.Drawing.Point(382, 29)
        Me.AddBodyTexts.Name = "AddBodyTexts"
        Me.AddBodyTexts.Size = New System.Drawing.Size(77, 17)
        Me.AddBodyTexts.TabIndex = 20
        Me.AddBodyTexts.Text = "Add Links"
        Me.AddBodyTexts.UseVisualStyleBackColor = True
        '
        'AddBottomTexts
        '
        Me.AddBottomTexts.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddBottomTexts.AutoSize = True
        Me.AddBottomTexts.ForeColor = System.Drawing.Color.White
        Me.AddBottomTexts.Location = New System.Drawing.Point(641, 29)
        Me.AddBottomTexts.Name = "AddBottomTexts"
        Me.AddBottomTexts.Size = New System.Drawing.Size(121, 17)
        Me.AddBottomTexts.TabIndex = 21
        Me.AddBottomTexts.Text = "Add Bottom Links"
        Me.AddBottomTexts.UseVisualStyleBackColor = True
        '
        'ClearAlTexts
        '
        Me.ClearAlTexts.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClearAlTexts.AutoSize = True
        Me.ClearAlTexts.ForeColor = System.Drawing.Color.White
        Me.ClearAlTexts.Location = New System.Drawing.Point(368, 115)
        Me.ClearAlTexts.Name = "ClearAlTexts"
        Me.ClearAlTexts.Size = New System.Drawing.Size(115, 17)
        Me.ClearAlTexts.TabIndex = 22
        Me.ClearAlTexts.Text = "Clear All Links"
        Me.ClearAlTexts.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.TabControl4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(851, 165)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Players"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage22)
        Me.TabControl4.Controls.Add(Me.TabPage23)
        Me.TabControl4.Controls.Add(Me.TabPage24)
        Me.TabControl4.Controls.Add(Me.TabPage25)
        Me.TabControl4.Controls.Add(Me.TabPage26)
        Me.TabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl4.Location = New System.Drawing.Point(0, 0)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(851, 165)
        Me.TabControl4.TabIndex = 23
        '
        'TabPage22
        '
        Me.TabPage22.BackColor = System.Drawing.Color.Black
        Me.TabPage22.Controls.Add(Me.TableLayoutPanel9)
        Me.TabPage22.Location = New System.Drawing.Point(4, 25)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(843, 136)
        Me.TabPage22.TabIndex = 0
        Me.TabPage22.Text = "Volume"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel9.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel9.ColumnCount = 4
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label6, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label7, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label8, 3, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.PlayerTrackBar, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PlayerTrackBar2, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PlayerTrackBar3, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PlayerTrackBar4, 3, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.PlayerVolume, 0, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.PlayerVolume2, 1, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.PlayerVolume3, 2, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.PlayerVolume4, 3, 2)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(843, 136)
        Me.TableLayoutPanel9.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(69, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Main Player"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(289, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Player 2"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(500, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Player 3"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(710, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Player 4"
        '
        'PlayerTrackBar
        '
        Me.PlayerTrackBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlayerTrackBar.Location = New System.Drawing.Point(4, 49)
        Me.PlayerTrackBar.Maximum = 100
        Me.PlayerTrackBar.Name = "PlayerTrackBar"
        Me.PlayerTrackBar.Size = New System.Drawing.Size(203, 38)
        Me.PlayerTrackBar.TabIndex = 29
        Me.PlayerTrackBar.TickFrequency = 10
        Me.PlayerTrackBar.Value = 100
        '
        'PlayerTrackBar2
        '
        Me.PlayerTrackBar2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlayerTrackBar2.Location = New System.Drawing.Point(214, 49)
        Me.PlayerTrackBar2.Maximum = 100
        Me.PlayerTrackBar2.Name = "PlayerTrackBar2"
        Me.PlayerTrackBar2.Size = New System.Drawing.Size(203, 38)
        Me.PlayerTrackBar2.TabIndex = 30
        Me.PlayerTrackBar2.TickFrequency = 10
        '
        'PlayerTrackBar3
        '
        Me.PlayerTrackBar3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlayerTrackBar3.Location = New System.Drawing.Point(425, 49)
        Me.PlayerTrackBar3.Maximum = 100
        Me.PlayerTrackBar3.Name = "PlayerTrackBar3"
        Me.PlayerTrackBar3.Size = New System.Drawing.Size(203, 38)
        Me.PlayerTrackBar3.TabIndex = 31
        Me.PlayerTrackBar3.TickFrequency = 10
        '
        'PlayerTrackBar4
        '
        Me.PlayerTrackBar4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PlayerTrackBar4.Location = New System.Drawing.Point(635, 49)
        Me.PlayerTrackBar4.Maximum = 100
        Me.PlayerTrackBar4.Name = "PlayerTrackBar4"
        Me.PlayerTrackBar4.Size = New System.Drawing.Size(203, 38)
        Me.PlayerTrackBar4.TabIndex = 32
        Me.PlayerTrackBar4.TickFrequency = 10
        '
        'PlayerVolume
        '
        Me.PlayerVolume.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerVolume.AutoSize = True
        Me.PlayerVolume.ForeColor = System.Drawing.Color.White
        Me.PlayerVolume.Location = New System.Drawing.Point(91, 106)
        Me.PlayerVolume.Name = "PlayerVolume"
        Me.PlayerVolume.Size = New System.Drawing.Size(28, 13)
        Me.PlayerVolume.TabIndex = 33
        Me.PlayerVolume.Text = "100%"
        '
        'PlayerVolume2
        '
        Me.PlayerVolume2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerVolume2.AutoSize = True
        Me.PlayerVolume2.ForeColor = System.Drawing.Color.White
        Me.PlayerVolume2.Location = New System.Drawing.Point(307, 106)
        Me.PlayerVolume2.Name = "PlayerVolume2"
        Me.PlayerVolume2.Size = New System.Drawing.Size(16, 13)
        Me.PlayerVolume2.TabIndex = 34
        Me.PlayerVolume2.Text = "0%"
        '
        'PlayerVolume3
        '
        Me.PlayerVolume3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerVolume3.AutoSize = True
        Me.PlayerVolume3.ForeColor = System.Drawing.Color.White
        Me.PlayerVolume3.Location = New System.Drawing.Point(518, 106)
        Me.PlayerVolume3.Name = "PlayerVolume3"
        Me.PlayerVolume3.Size = New System.Drawing.Size(16, 13)
        Me.PlayerVolume3.TabIndex = 35
        Me.PlayerVolume3.Text = "0%"
        '
        'PlayerVolume4
        '
        Me.PlayerVolume4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PlayerVolume4.AutoSize = True
        Me.PlayerVolume4.ForeColor = System.Drawing.Color.White
        Me.PlayerVolume4.Location = New System.Drawing.Point(728, 106)
        Me.PlayerVolume4.Name = "PlayerVolume4"
        Me.PlayerVolume4.Size = New System.Drawing.Size(16, 13)
        Me.PlayerVolume4.TabIndex = 36
        Me.PlayerVolume4.Text = "0%"
        '
        'TabPage23
        '
        Me.TabPage23.BackColor = System.Drawing.Color.Black
        Me.TabPage23.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage23.Controls.Add(Me.Label16)
        Me.TabPage23.Controls.Add(Me.MoveVideoScr1)
        Me.TabPage23.Controls.Add(Me.Label17)
        Me.TabPage23.Controls.Add(Me.MoveVideoScr2)
        Me.TabPage23.Controls.Add(Me.Label18)
        Me.TabPage23.Controls.Add(Me.MoveVideoScr3)
        Me.TabPage23.Controls.Add(Me.Label19)
        Me.TabPage23.Controls.Add(Me.MoveVideoScr4)
        Me.TabPage23.Location = New System.Drawing.Point(4, 25)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(843, 136)
        Me.TabPage23.TabIndex = 1
        Me.TabPage23.Text = "Move"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel3.ColumnCount = 8
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel3.Controls.Add(Me.RestoreAll, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton2, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton8, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton7, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.BlankVideo, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.RadioButton10, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox1, 6, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PictureBox2, 7, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(843, 34)
        Me.TableLayoutPanel3.TabIndex = 37
        '
        'RestoreAll
        '
        Me.RestoreAll.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RestoreAll.AutoSize = True
        Me.RestoreAll.ForeColor = System.Drawing.Color.White
        Me.RestoreAll.Location = New System.Drawing.Point(8, 8)
        Me.RestoreAll.Name = "RestoreAll"
        Me.RestoreAll.Size = New System.Drawing.Size(90, 17)
        Me.RestoreAll.TabIndex = 38
        Me.RestoreAll.Text = "Restore All"
        Me.RestoreAll.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(107, 8)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton2.TabIndex = 39
        Me.RadioButton2.Text = "Dock Player 2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.ForeColor = System.Drawing.Color.White
        Me.RadioButton8.Location = New System.Drawing.Point(212, 8)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton8.TabIndex = 40
        Me.RadioButton8.Text = "Dock Player 3"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.ForeColor = System.Drawing.Color.White
        Me.RadioButton7.Location = New System.Drawing.Point(317, 8)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton7.TabIndex = 41
        Me.RadioButton7.Text = "Dock Player 4"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'BlankVideo
        '
        Me.BlankVideo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BlankVideo.AutoSize = True
        Me.BlankVideo.ForeColor = System.Drawing.Color.White
        Me.BlankVideo.Location = New System.Drawing.Point(429, 8)
        Me.BlankVideo.Name = "BlankVideo"
        Me.BlankVideo.Size = New System.Drawing.Size(90, 17)
        Me.BlankVideo.TabIndex = 42
        Me.BlankVideo.Text = "Web Preview"
        Me.BlankVideo.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.ForeColor = System.Drawing.Color.White
        Me.RadioButton10.Location = New System.Drawing.Point(543, 8)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(71, 17)
        Me.RadioButton10.TabIndex = 43
        Me.RadioButton10.Text = "Hide All"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = Global.DordaRix.My.Resources.Resources.DordaRix
        Me.PictureBox1.Location = New System.Drawing.Point(675, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 44
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "DordaRix web site." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sitio web de DordaRix.")
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = Global.DordaRix.My.Resources.Resources.DordaRix
        Me.PictureBox2.Location = New System.Drawing.Point(780, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 45
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "DordaRix web site." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sitio web de DordaRix.")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(60, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 13)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Web Preview"
        '
        'MoveVideoScr1
        '
        Me.MoveVideoScr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MoveVideoScr1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MoveVideoScr1.Image = Global.DordaRix.My.Resources.Resources.mouse
        Me.MoveVideoScr1.Location = New System.Drawing.Point(80, 75)
        Me.MoveVideoScr1.Name = "MoveVideoScr1"
        Me.MoveVideoScr1.Size = New System.Drawing.Size(18, 18)
        Me.MoveVideoScr1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveVideoScr1.TabIndex = 47
        Me.MoveVideoScr1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MoveVideoScr1, "Drag to move the Web Preview." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar para mover la Vista Web.")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(260, 50)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 13)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "Player 2"
        '
        'MoveVideoScr2
        '
        Me.MoveVideoScr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MoveVideoScr2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MoveVideoScr2.Image = Global.DordaRix.My.Resources.Resources.mouse
        Me.MoveVideoScr2.Location = New System.Drawing.Point(280, 75)
        Me.MoveVideoScr2.Name = "MoveVideoScr2"
        Me.MoveVideoScr2.Size = New System.Drawing.Size(18, 18)
        Me.MoveVideoScr2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveVideoScr2.TabIndex = 49
        Me.MoveVideoScr2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MoveVideoScr2, "Drag to move Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar para mover el Reproductor 2.")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(460, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 13)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "Player 3"
        '
        'MoveVideoScr3
        '
        Me.MoveVideoScr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MoveVideoScr3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MoveVideoScr3.Image = Global.DordaRix.My.Resources.Resources.mouse
        Me.MoveVideoScr3.Location = New System.Drawing.Point(480, 75)
        Me.MoveVideoScr3.Name = "MoveVideoScr3"
        Me.MoveVideoScr3.Size = New System.Drawing.Size(18, 18)
        Me.MoveVideoScr3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveVideoScr3.TabIndex = 51
        Me.MoveVideoScr3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MoveVideoScr3, "Drag to move Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar para mover el Reproductor 3.")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(660, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 13)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "Player 4"
        '
        'MoveVideoScr4
        '
        Me.MoveVideoScr4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MoveVideoScr4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MoveVideoScr4.Image = Global.DordaRix.My.Resources.Resources.mouse
        Me.MoveVideoScr4.Location = New System.Drawing.Point(680, 75)
        Me.MoveVideoScr4.Name = "MoveVideoScr4"
        Me.MoveVideoScr4.Size = New System.Drawing.Size(18, 18)
        Me.MoveVideoScr4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MoveVideoScr4.TabIndex = 53
        Me.MoveVideoScr4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MoveVideoScr4, "Drag to move Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar para mover el Reproductor 4.")
        '
        'TabPage24
        '
        Me.TabPage24.BackColor = System.Drawing.Color.Black
        Me.TabPage24.Controls.Add(Me.TableLayoutPanel2)
        Me.TabPage24.Location = New System.Drawing.Point(4, 25)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(843, 136)
        Me.TabPage24.TabIndex = 2
        Me.TabPage24.Text = "Size"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 6
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel6, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel7, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel8, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ChngVideoSzRstAll, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox3, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ChngVideoSzRst1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ChngVideoSzRst2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ChngVideoSzRst3, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ChngVideoSzRst4, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ChngVideoSzRstHide, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox4, 5, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(843, 136)
        Me.TableLayoutPanel2.TabIndex = 54
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel5.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.ChngVideoSz1, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.ChngVideoSz1b, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(133, 60)
        Me.TableLayoutPanel5.TabIndex = 55
        '
        'ChngVideoSz1
        '
        Me.ChngVideoSz1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSz1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChngVideoSz1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngVideoSz1.Image = Global.DordaRix.My.Resources.Resources.arrow_left
        Me.ChngVideoSz1.Location = New System.Drawing.Point(24, 21)
        Me.ChngVideoSz1.Name = "ChngVideoSz1"
        Me.ChngVideoSz1.Size = New System.Drawing.Size(18, 18)
        Me.ChngVideoSz1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngVideoSz1.TabIndex = 56
        Me.ChngVideoSz1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngVideoSz1, "Hold to shrink the Web Preview." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mantener para reducir la Vista Web.")
        '
        'ChngVideoSz1b
        '
        Me.ChngVideoSz1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSz1b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChngVideoSz1b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngVideoSz1b.Image = Global.DordaRix.My.Resources.Resources.arrow_right2
        Me.ChngVideoSz1b.Location = New System.Drawing.Point(90, 21)
        Me.ChngVideoSz1b.Name = "ChngVideoSz1b"
        Me.ChngVideoSz1b.Size = New System.Drawing.Size(18, 18)
        Me.ChngVideoSz1b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngVideoSz1b.TabIndex = 57
        Me.ChngVideoSz1b.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngVideoSz1b, "Hold to enlarge the Web Preview." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mantener para agrandar la Vista Web.")
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel6.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.ChngVideoSz2, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.ChngVideoSz2b, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(144, 4)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(133, 60)
        Me.TableLayoutPanel6.TabIndex = 58
        '
        'ChngVideoSz2
        '
        Me.ChngVideoSz2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSz2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChngVideoSz2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngVideoSz2.Image = Global.DordaRix.My.Resources.Resources.arrow_left
        Me.ChngVideoSz2.Location = New System.Drawing.Point(24, 21)
        Me.ChngVideoSz2.Name = "ChngVideoSz2"
        Me.ChngVideoSz2.Size = New System.Drawing.Size(18, 18)
        Me.ChngVideoSz2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngVideoSz2.TabIndex = 59
        Me.ChngVideoSz2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngVideoSz2, "Hold to shrink Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mantener para reducir el Reproductor 2.")
        '
        'ChngVideoSz2b
        '
        Me.ChngVideoSz2b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSz2b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChngVideoSz2b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngVideoSz2b.Image = Global.DordaRix.My.Resources.Resources.arrow_right2
        Me.ChngVideoSz2b.Location = New System.Drawing.Point(90, 21)
        Me.ChngVideoSz2b.Name = "ChngVideoSz2b"
        Me.ChngVideoSz2b.Size = New System.Drawing.Size(18, 18)
        Me.ChngVideoSz2b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngVideoSz2b.TabIndex = 60
        Me.ChngVideoSz2b.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngVideoSz2b, "Hold to enlarge Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mantener para agrandar el Reproductor 2.")
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel7.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel7.ColumnCount = 2
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.ChngVideoSz3, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ChngVideoSz3b, 1, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(284, 4)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(133, 60)
        Me.TableLayoutPanel7.TabIndex = 61
        '
        'ChngVideoSz3
        '
        Me.ChngVideoSz3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSz3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChngVideoSz3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngVideoSz3.Image = Global.DordaRix.My.Resources.Resources.arrow_left
        Me.ChngVideoSz3.Location = New System.Drawing.Point(24, 21)
        Me.ChngVideoSz3.Name = "ChngVideoSz3"
        Me.ChngVideoSz3.Size = New System.Drawing.Size(18, 18)
        Me.ChngVideoSz3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngVideoSz3.TabIndex = 62
        Me.ChngVideoSz3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngVideoSz3, "Hold to shrink Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mantener para reducir el Reproductor 3.")
        '
        'ChngVideoSz3b
        '
        Me.ChngVideoSz3b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSz3b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChngVideoSz3b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngVideoSz3b.Image = Global.DordaRix.My.Resources.Resources.arrow_right2
        Me.ChngVideoSz3b.Location = New System.Drawing.Point(90, 21)
        Me.ChngVideoSz3b.Name = "ChngVideoSz3b"
        Me.ChngVideoSz3b.Size = New System.Drawing.Size(18, 18)
        Me.ChngVideoSz3b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngVideoSz3b.TabIndex = 63
        Me.ChngVideoSz3b.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngVideoSz3b, "Hold to enlarge Player 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mantener para agrandar el Reproductor 3.")
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel8.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel8.ColumnCount = 2
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.ChngVideoSz4, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.ChngVideoSz4b, 1, 0)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(425, 4)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 1
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(133, 60)
        Me.TableLayoutPanel8.TabIndex = 64
        '
        'ChngVideoSz4
        '
        Me.ChngVideoSz4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSz4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChngVideoSz4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngVideoSz4.Image = Global.DordaRix.My.Resources.Resources.arrow_left
        Me.ChngVideoSz4.Location = New System.Drawing.Point(24, 21)
        Me.ChngVideoSz4.Name = "ChngVideoSz4"
        Me.ChngVideoSz4.Size = New System.Drawing.Size(18, 18)
        Me.ChngVideoSz4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngVideoSz4.TabIndex = 65
        Me.ChngVideoSz4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngVideoSz4, "Hold to shrink Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mantener para reducir el Reproductor 4.")
        '
        'ChngVideoSz4b
        '
        Me.ChngVideoSz4b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSz4b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChngVideoSz4b.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngVideoSz4b.Image = Global.DordaRix.My.Resources.Resources.arrow_right2
        Me.ChngVideoSz4b.Location = New System.Drawing.Point(90, 21)
        Me.ChngVideoSz4b.Name = "ChngVideoSz4b"
        Me.ChngVideoSz4b.Size = New System.Drawing.Size(18, 18)
        Me.ChngVideoSz4b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngVideoSz4b.TabIndex = 66
        Me.ChngVideoSz4b.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngVideoSz4b, "Hold to enlarge Player 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mantener para agrandar el Reproductor 4.")
        '
        'ChngVideoSzRstAll
        '
        Me.ChngVideoSzRstAll.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSzRstAll.AutoSize = True
        Me.ChngVideoSzRstAll.ForeColor = System.Drawing.Color.White
        Me.ChngVideoSzRstAll.Location = New System.Drawing.Point(596, 25)
        Me.ChngVideoSzRstAll.Name = "ChngVideoSzRstAll"
        Me.ChngVideoSzRstAll.Size = New System.Drawing.Size(71, 17)
        Me.ChngVideoSzRstAll.TabIndex = 67
        Me.ChngVideoSzRstAll.Text = "Show All"
        Me.ChngVideoSzRstAll.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = Global.DordaRix.My.Resources.Resources.DordaRix
        Me.PictureBox3.Location = New System.Drawing.Point(762, 25)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 68
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "DordaRix web site." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sitio web de DordaRix.")
        '
        'ChngVideoSzRst1
        '
        Me.ChngVideoSzRst1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSzRst1.AutoSize = True
        Me.ChngVideoSzRst1.ForeColor = System.Drawing.Color.White
        Me.ChngVideoSzRst1.Location = New System.Drawing.Point(7, 92)
        Me.ChngVideoSzRst1.Name = "ChngVideoSzRst1"
        Me.ChngVideoSzRst1.Size = New System.Drawing.Size(127, 17)
        Me.ChngVideoSzRst1.TabIndex = 69
        Me.ChngVideoSzRst1.Text = "Reset Web Preview"
        Me.ChngVideoSzRst1.UseVisualStyleBackColor = True
        '
        'ChngVideoSzRst2
        '
        Me.ChngVideoSzRst2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSzRst2.AutoSize = True
        Me.ChngVideoSzRst2.ForeColor = System.Drawing.Color.White
        Me.ChngVideoSzRst2.Location = New System.Drawing.Point(156, 92)
        Me.ChngVideoSzRst2.Name = "ChngVideoSzRst2"
        Me.ChngVideoSzRst2.Size = New System.Drawing.Size(108, 17)
        Me.ChngVideoSzRst2.TabIndex = 70
        Me.ChngVideoSzRst2.Text = "Reset Player 2"
        Me.ChngVideoSzRst2.UseVisualStyleBackColor = True
        '
        'ChngVideoSzRst3
        '
        Me.ChngVideoSzRst3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSzRst3.AutoSize = True
        Me.ChngVideoSzRst3.ForeColor = System.Drawing.Color.White
        Me.ChngVideoSzRst3.Location = New System.Drawing.Point(296, 92)
        Me.ChngVideoSzRst3.Name = "ChngVideoSzRst3"
        Me.ChngVideoSzRst3.Size = New System.Drawing.Size(108, 17)
        Me.ChngVideoSzRst3.TabIndex = 71
        Me.ChngVideoSzRst3.Text = "Reset Player 3"
        Me.ChngVideoSzRst3.UseVisualStyleBackColor = True
        '
        'ChngVideoSzRst4
        '
        Me.ChngVideoSzRst4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSzRst4.AutoSize = True
        Me.ChngVideoSzRst4.ForeColor = System.Drawing.Color.White
        Me.ChngVideoSzRst4.Location = New System.Drawing.Point(437, 92)
        Me.ChngVideoSzRst4.Name = "ChngVideoSzRst4"
        Me.ChngVideoSzRst4.Size = New System.Drawing.Size(108, 17)
        Me.ChngVideoSzRst4.TabIndex = 72
        Me.ChngVideoSzRst4.Text = "Reset Player 4"
        Me.ChngVideoSzRst4.UseVisualStyleBackColor = True
        '
        'ChngVideoSzRstHide
        '
        Me.ChngVideoSzRstHide.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChngVideoSzRstHide.AutoSize = True
        Me.ChngVideoSzRstHide.ForeColor = System.Drawing.Color.White
        Me.ChngVideoSzRstHide.Location = New System.Drawing.Point(596, 92)
        Me.ChngVideoSzRstHide.Name = "ChngVideoSzRstHide"
        Me.ChngVideoSzRstHide.Size = New System.Drawing.Size(71, 17)
        Me.ChngVideoSzRstHide.TabIndex = 73
        Me.ChngVideoSzRstHide.Text = "Hide All"
        Me.ChngVideoSzRstHide.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = Global.DordaRix.My.Resources.Resources.DordaRix
        Me.PictureBox4.Location = New System.Drawing.Point(762, 92)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 74
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "DordaRix web site." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sitio web de DordaRix.")
        '
        'TabPage25
        '
        Me.TabPage25.BackColor = System.Drawing.Color.Black
        Me.TabPage25.Controls.Add(Me.TableLayoutPanel12)
        Me.TabPage25.Location = New System.Drawing.Point(4, 25)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(843, 136)
        Me.TabPage25.TabIndex = 3
        Me.TabPage25.Text = "Templates"
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel12.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel12.ColumnCount = 4
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.GroupBox2, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.GroupBox3, 2, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.GroupBox4, 3, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 1
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(843, 136)
        Me.TableLayoutPanel12.TabIndex = 75
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CreationRbtn1)
        Me.GroupBox1.Controls.Add(Me.SaveCreationRbtn1)
        Me.GroupBox1.Controls.Add(Me.TemplateName)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(203, 128)
        Me.GroupBox1.TabIndex = 76
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Template 1"
        '
        'CreationRbtn1
        '
        Me.CreationRbtn1.AutoSize = True
        Me.CreationRbtn1.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn1.Location = New System.Drawing.Point(12, 22)
        Me.CreationRbtn1.Name = "CreationRbtn1"
        Me.CreationRbtn1.Size = New System.Drawing.Size(53, 17)
        Me.CreationRbtn1.TabIndex = 77
        Me.CreationRbtn1.Text = "Apply"
        Me.CreationRbtn1.UseVisualStyleBackColor = True
        '
        'SaveCreationRbtn1
        '
        Me.SaveCreationRbtn1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveCreationRbtn1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn1.Image = Global.DordaRix.My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn1.Location = New System.Drawing.Point(120, 24)
        Me.SaveCreationRbtn1.Name = "SaveCreationRbtn1"
        Me.SaveCreationRbtn1.Size = New System.Drawing.Size(18, 18)
        Me.SaveCreationRbtn1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn1.TabIndex = 78
        Me.SaveCreationRbtn1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn1, "Save the current layout as Template 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el diseño actual como Plantilla 1.")
        '
        'TemplateName
        '
        Me.TemplateName.AutoSize = True
        Me.TemplateName.ForeColor = System.Drawing.Color.White
        Me.TemplateName.Location = New System.Drawing.Point(12, 55)
        Me.TemplateName.Name = "TemplateName"
        Me.TemplateName.Size = New System.Drawing.Size(10, 13)
        Me.TemplateName.TabIndex = 79
        Me.TemplateName.Text = ""
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CreationRbtn2)
        Me.GroupBox2.Controls.Add(Me.SaveCreationRbtn2)
        Me.GroupBox2.Controls.Add(Me.TemplateName2)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(214, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(203, 128)
        Me.GroupBox2.TabIndex = 80
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Template 2"
        '
        'CreationRbtn2
        '
        Me.CreationRbtn2.AutoSize = True
        Me.CreationRbtn2.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn2.Location = New System.Drawing.Point(12, 22)
        Me.CreationRbtn2.Name = "CreationRbtn2"
        Me.CreationRbtn2.Size = New System.Drawing.Size(53, 17)
        Me.CreationRbtn2.TabIndex = 81
        Me.CreationRbtn2.Text = "Apply"
        Me.CreationRbtn2.UseVisualStyleBackColor = True
        '
        'SaveCreationRbtn2
        '
        Me.SaveCreationRbtn2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveCreationRbtn2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn2.Image = Global.DordaRix.My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn2.Location = New System.Drawing.Point(120, 24)
        Me.SaveCreationRbtn2.Name = "SaveCreationRbtn2"
        Me.SaveCreationRbtn2.Size = New System.Drawing.Size(18, 18)
        Me.SaveCreationRbtn2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn2.TabIndex = 82
        Me.SaveCreationRbtn2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn2, "Save the current layout as Template 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el diseño actual como Plantilla 2.")
        '
        'TemplateName2
        '
        Me.TemplateName2.AutoSize = True
        Me.TemplateName2.ForeColor = System.Drawing.Color.White
        Me.TemplateName2.Location = New System.Drawing.Point(12, 55)
        Me.TemplateName2.Name = "TemplateName2"
        Me.TemplateName2.Size = New System.Drawing.Size(10, 13)
        Me.TemplateName2.TabIndex = 83
        Me.TemplateName2.Text = ""
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CreationRbtn3)
        Me.GroupBox3.Controls.Add(Me.SaveCreationRbtn3)
        Me.GroupBox3.Controls.Add(Me.TemplateName3)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(425, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(203, 128)
        Me.GroupBox3.TabIndex = 84
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Template 3"
        '
        'CreationRbtn3
        '
        Me.CreationRbtn3.AutoSize = True
        Me.CreationRbtn3.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn3.Location = New System.Drawing.Point(12, 22)
        Me.CreationRbtn3.Name = "CreationRbtn3"
        Me.CreationRbtn3.Size = New System.Drawing.Size(53, 17)
        Me.CreationRbtn3.TabIndex = 85
        Me.CreationRbtn3.Text = "Apply"
        Me.CreationRbtn3.UseVisualStyleBackColor = True
        '
        'SaveCreationRbtn3
        '
        Me.SaveCreationRbtn3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveCreationRbtn3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn3.Image = Global.DordaRix.My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn3.Location = New System.Drawing.Point(120, 24)
        Me.SaveCreationRbtn3.Name = "SaveCreationRbtn3"
        Me.SaveCreationRbtn3.Size = New System.Drawing.Size(18, 18)
        Me.SaveCreationRbtn3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn3.TabIndex = 86
        Me.SaveCreationRbtn3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn3, "Save the current layout as Template 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el diseño actual como Plantilla 3.")
        '
        'TemplateName3
        '
        Me.TemplateName3.AutoSize = True
        Me.TemplateName3.ForeColor = System.Drawing.Color.White
        Me.TemplateName3.Location = New System.Drawing.Point(12, 55)
        Me.TemplateName3.Name = "TemplateName3"
        Me.TemplateName3.Size = New System.Drawing.Size(10, 13)
        Me.TemplateName3.TabIndex = 87
        Me.TemplateName3.Text = ""
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CreationRbtn4)
        Me.GroupBox4.Controls.Add(Me.SaveCreationRbtn4)
        Me.GroupBox4.Controls.Add(Me.TemplateName4)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(635, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(203, 128)
        Me.GroupBox4.TabIndex = 88
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Template 4"
        '
        'CreationRbtn4
        '
        Me.CreationRbtn4.AutoSize = True
        Me.CreationRbtn4.ForeColor = System.Drawing.Color.White
        Me.CreationRbtn4.Location = New System.Drawing.Point(12, 22)
        Me.CreationRbtn4.Name = "CreationRbtn4"
        Me.CreationRbtn4.Size = New System.Drawing.Size(53, 17)
        Me.CreationRbtn4.TabIndex = 89
        Me.CreationRbtn4.Text = "Apply"
        Me.CreationRbtn4.UseVisualStyleBackColor = True
        '
        'SaveCreationRbtn4
        '
        Me.SaveCreationRbtn4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SaveCreationRbtn4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveCreationRbtn4.Image = Global.DordaRix.My.Resources.Resources.drive_disk
        Me.SaveCreationRbtn4.Location = New System.Drawing.Point(120, 24)
        Me.SaveCreationRbtn4.Name = "SaveCreationRbtn4"
        Me.SaveCreationRbtn4.Size = New System.Drawing.Size(18, 18)
        Me.SaveCreationRbtn4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SaveCreationRbtn4.TabIndex = 90
        Me.SaveCreationRbtn4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.SaveCreationRbtn4, "Save the current layout as Template 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el diseño actual como Plantilla 4.")
        '
        'TemplateName4
        '
        Me.TemplateName4.AutoSize = True
        Me.TemplateName4.ForeColor = System.Drawing.Color.White
        Me.TemplateName4.Location = New System.Drawing.Point(12, 55)
        Me.TemplateName4.Name = "TemplateName4"
        Me.TemplateName4.Size = New System.Drawing.Size(10, 13)
        Me.TemplateName4.TabIndex = 91
        Me.TemplateName4.Text = ""
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.Black
        Me.TabPage26.Controls.Add(Me.TableLayoutPanel10)
        Me.TabPage26.Location = New System.Drawing.Point(4, 25)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(843, 136)
        Me.TabPage26.TabIndex = 4
        Me.TabPage26.Text = "Opacity"
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel10.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel10.ColumnCount = 3
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label20, 2, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.CPic5OpaTrackBar, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.CPic12OpaTrackBar, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.CText13OpaTrackBar, 2, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelOpacity, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelOpacity2, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.LabelOpacity3, 2, 2)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 3
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(843, 136)
        Me.TableLayoutPanel10.TabIndex = 92
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(104, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Main Window"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(363, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 13)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "Full Screen Player"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(659, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 13)
        Me.Label20.TabIndex = 95
        Me.Label20.Text = "Picture Frame"
        '
        'CPic5OpaTrackBar
        '
        Me.CPic5OpaTrackBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CPic5OpaTrackBar.Location = New System.Drawing.Point(4, 49)
        Me.CPic5OpaTrackBar.Maximum = 100
        Me.CPic5OpaTrackBar.Name = "CPic5OpaTrackBar"
        Me.CPic5OpaTrackBar.Size = New System.Drawing.Size(273, 38)
        Me.CPic5OpaTrackBar.TabIndex = 96
        Me.CPic5OpaTrackBar.TickFrequency = 10
        '
        'CPic12OpaTrackBar
        '
        Me.CPic12OpaTrackBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CPic12OpaTrackBar.Location = New System.Drawing.Point(284, 49)
        Me.CPic12OpaTrackBar.Maximum = 100
        Me.CPic12OpaTrackBar.Name = "CPic12OpaTrackBar"
        Me.CPic12OpaTrackBar.Size = New System.Drawing.Size(273, 38)
        Me.CPic12OpaTrackBar.TabIndex = 97
        Me.CPic12OpaTrackBar.TickFrequency = 10
        '
        'CText13OpaTrackBar
        '
        Me.CText13OpaTrackBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CText13OpaTrackBar.Location = New System.Drawing.Point(565, 49)
        Me.CText13OpaTrackBar.Maximum = 100
        Me.CText13OpaTrackBar.Name = "CText13OpaTrackBar"
        Me.CText13OpaTrackBar.Size = New System.Drawing.Size(273, 38)
        Me.CText13OpaTrackBar.TabIndex = 98
        Me.CText13OpaTrackBar.TickFrequency = 10
        '
        'LabelOpacity
        '
        Me.LabelOpacity.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelOpacity.AutoSize = True
        Me.LabelOpacity.ForeColor = System.Drawing.Color.White
        Me.LabelOpacity.Location = New System.Drawing.Point(126, 106)
        Me.LabelOpacity.Name = "LabelOpacity"
        Me.LabelOpacity.Size = New System.Drawing.Size(28, 13)
        Me.LabelOpacity.TabIndex = 99
        Me.LabelOpacity.Text = "100%"
        '
        'LabelOpacity2
        '
        Me.LabelOpacity2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelOpacity2.AutoSize = True
        Me.LabelOpacity2.ForeColor = System.Drawing.Color.White
        Me.LabelOpacity2.Location = New System.Drawing.Point(406, 106)
        Me.LabelOpacity2.Name = "LabelOpacity2"
        Me.LabelOpacity2.Size = New System.Drawing.Size(28, 13)
        Me.LabelOpacity2.TabIndex = 100
        Me.LabelOpacity2.Text = "100%"
        '
        'LabelOpacity3
        '
        Me.LabelOpacity3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelOpacity3.AutoSize = True
        Me.LabelOpacity3.ForeColor = System.Drawing.Color.White
        Me.LabelOpacity3.Location = New System.Drawing.Point(687, 106)
        Me.LabelOpacity3.Name = "LabelOpacity3"
        Me.LabelOpacity3.Size = New System.Drawing.Size(28, 13)
        Me.LabelOpacity3.TabIndex = 101
        Me.LabelOpacity3.Text = "100%"
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.Black
        Me.TabPage27.Controls.Add(Me.Panel3)
        Me.TabPage27.Location = New System.Drawing.Point(4, 25)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(851, 165)
        Me.TabPage27.TabIndex = 3
        Me.TabPage27.Text = "Collage"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.TabControl2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(851, 165)
        Me.Panel3.TabIndex = 102
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage11)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(851, 165)
        Me.TabControl2.TabIndex = 103
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.Color.Black
        Me.TabPage11.Controls.Add(Me.TableLayoutPanel17)
        Me.TabPage11.Location = New System.Drawing.Point(4, 25)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(843, 136)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Selections Scenario Arts I"
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel17.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel17.ColumnCount = 2
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.ActivateCollager, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.DisactivateCollager, 1, 0)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel17.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.RowCount = 1
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(843, 136)
        Me.TableLayoutPanel17.TabIndex = 104
        '
        'ActivateCollager
        '
        Me.ActivateCollager.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActivateCollager.AutoSize = True
        Me.ActivateCollager.ForeColor = System.Drawing.Color.White
        Me.ActivateCollager.Location = New System.Drawing.Point(147, 59)
        Me.ActivateCollager.Name = "ActivateCollager"
        Me.ActivateCollager.Size = New System.Drawing.Size(127, 17)
        Me.ActivateCollager.TabIndex = 105
        Me.ActivateCollager.Text = "Scenario I . On ."
        Me.ActivateCollager.UseVisualStyleBackColor = True
        '
        'DisactivateCollager
        '
        Me.DisactivateCollager.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DisactivateCollager.AutoSize = True
        Me.DisactivateCollager.Checked = True
        Me.DisactivateCollager.ForeColor = System.Drawing.Color.White
        Me.DisactivateCollager.Location = New System.Drawing.Point(565, 59)
        Me.DisactivateCollager.Name = "DisactivateCollager"
        Me.DisactivateCollager.Size = New System.Drawing.Size(133, 17)
        Me.DisactivateCollager.TabIndex = 106
        Me.DisactivateCollager.TabStop = True
        Me.DisactivateCollager.Text = "Scenario I . Off ."
        Me.DisactivateCollager.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.Black
        Me.TabPage12.Controls.Add(Me.TableLayoutPanel18)
        Me.TabPage12.Location = New System.Drawing.Point(4, 25)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(843, 136)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Selections Scenario Arts II"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel22)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(843, 136)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Selections Scenario Arts IV"
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel22.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel22.ColumnCount = 4
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.ActivateCollaging4, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.DeactivateCollaging4, 1, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.TableLayoutPanel13, 2, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.TableLayoutPanel16, 3, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(843, 136)
        Me.TableLayoutPanel22.TabIndex = 107
        '
        'ActivateCollaging4
        '
        Me.ActivateCollaging4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActivateCollaging4.AutoSize = True
        Me.ActivateCollaging4.ForeColor = System.Drawing.Color.White
        Me.ActivateCollaging4.Location = New System.Drawing.Point(39, 59)
        Me.ActivateCollaging4.Name = "ActivateCollaging4"
        Me.ActivateCollaging4.Size = New System.Drawing.Size(133, 17)
        Me.ActivateCollaging4.TabIndex = 108
        Me.ActivateCollaging4.Text = "Scenario IV . On ."
        Me.ActivateCollaging4.UseVisualStyleBackColor = True
        '
        'DeactivateCollaging4
        '
        Me.DeactivateCollaging4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DeactivateCollaging4.AutoSize = True
        Me.DeactivateCollaging4.Checked = True
        Me.DeactivateCollaging4.ForeColor = System.Drawing.Color.White
        Me.DeactivateCollaging4.Location = New System.Drawing.Point(246, 59)
        Me.DeactivateCollaging4.Name = "DeactivateCollaging4"
        Me.DeactivateCollaging4.Size = New System.Drawing.Size(139, 17)
        Me.DeactivateCollaging4.TabIndex = 109
        Me.DeactivateCollaging4.TabStop = True
        Me.DeactivateCollaging4.Text = "Scenario IV . Off ."
        Me.DeactivateCollaging4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel13.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.PicTransparencyOn, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.PicTransparencyOff, 0, 1)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(425, 4)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 2
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(203, 128)
        Me.TableLayoutPanel13.TabIndex = 110
        '
        'PicTransparencyOn
        '
        Me.PicTransparencyOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicTransparencyOn.AutoSize = True
        Me.PicTransparencyOn.ForeColor = System.Drawing.Color.White
        Me.PicTransparencyOn.Location = New System.Drawing.Point(35, 23)
        Me.PicTransparencyOn.Name = "PicTransparencyOn"
        Me.PicTransparencyOn.Size = New System.Drawing.Size(133, 17)
        Me.PicTransparencyOn.TabIndex = 111
        Me.PicTransparencyOn.Text = "Transparent . On ."
        Me.PicTransparencyOn.UseVisualStyleBackColor = True
        '
        'PicTransparencyOff
        '
        Me.PicTransparencyOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicTransparencyOff.AutoSize = True
        Me.PicTransparencyOff.Checked = True
        Me.PicTransparencyOff.ForeColor = System.Drawing.Color.White
        Me.PicTransparencyOff.Location = New System.Drawing.Point(32, 86)
        Me.PicTransparencyOff.Name = "PicTransparencyOff"
        Me.PicTransparencyOff.Size = New System.Drawing.Size(139, 17)
        Me.PicTransparencyOff.TabIndex = 112
        Me.PicTransparencyOff.TabStop = True
        Me.PicTransparencyOff.Text = "Transparent . Off ."
        Me.PicTransparencyOff.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel16.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel16.ColumnCount = 1
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.PausePicSlidesOn, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.PausePicSlidesOff, 0, 1)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel16.Location = New System.Drawing.Point(635, 4)
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 2
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(203, 128)
        Me.TableLayoutPanel16.TabIndex = 113
        '
        'PausePicSlidesOn
        '
        Me.PausePicSlidesOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PausePicSlidesOn.AutoSize = True
        Me.PausePicSlidesOn.ForeColor = System.Drawing.Color.White
        Me.PausePicSlidesOn.Location = New System.Drawing.Point(53, 23)
        Me.PausePicSlidesOn.Name = "PausePicSlidesOn"
        Me.PausePicSlidesOn.Size = New System.Drawing.Size(96, 17)
        Me.PausePicSlidesOn.TabIndex = 114
        Me.PausePicSlidesOn.Text = "Pause Slides"
        Me.PausePicSlidesOn.UseVisualStyleBackColor = True
        '
        'PausePicSlidesOff
        '
        Me.PausePicSlidesOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PausePicSlidesOff.AutoSize = True
        Me.PausePicSlidesOff.Checked = True
        Me.PausePicSlidesOff.ForeColor = System.Drawing.Color.White
        Me.PausePicSlidesOff.Location = New System.Drawing.Point(56, 86)
        Me.PausePicSlidesOff.Name = "PausePicSlidesOff"
        Me.PausePicSlidesOff.Size = New System.Drawing.Size(90, 17)
        Me.PausePicSlidesOff.TabIndex = 115
        Me.PausePicSlidesOff.TabStop = True
        Me.PausePicSlidesOff.Text = "Play Slides"
        Me.PausePicSlidesOff.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Black
        Me.TabPage9.Controls.Add(Me.TabControl3)
        Me.TabPage9.Location = New System.Drawing.Point(4, 25)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(851, 165)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Text = "Frames"
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage18)
        Me.TabControl3.Controls.Add(Me.TabPage20)
        Me.TabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl3.Location = New System.Drawing.Point(0, 0)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(851, 165)
        Me.TabControl3.TabIndex = 116
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.Black
        Me.TabPage15.Controls.Add(Me.TabControl5)
        Me.TabPage15.Location = New System.Drawing.Point(4, 25)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(843, 136)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Borders"
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage7)
        Me.TabControl5.Controls.Add(Me.TabPage4)
        Me.TabControl5.Controls.Add(Me.TabPage6)
        Me.TabControl5.Controls.Add(Me.TabPage14)
        Me.TabControl5.Controls.Add(Me.TabPage16)
        Me.TabControl5.Controls.Add(Me.TabPage8)
        Me.TabControl5.Controls.Add(Me.TabPage19)
        Me.TabControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl5.Location = New System.Drawing.Point(0, 0)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(843, 136)
        Me.TabControl5.TabIndex = 117
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.Controls.Add(Me.TableLayoutPanel15)
        Me.TabPage7.Location = New System.Drawing.Point(4, 25)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(835, 107)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "All"
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel15.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.TurnBordersOn, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.TurnBordersOff, 1, 0)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel15.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.RowCount = 1
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(835, 107)
        Me.TableLayoutPanel15.TabIndex = 118
        '
        'TurnBordersOn
        '
        Me.TurnBordersOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TurnBordersOn.AutoSize = True
        Me.TurnBordersOn.ForeColor = System.Drawing.Color.White
        Me.TurnBordersOn.Location = New System.Drawing.Point(142, 45)
        Me.TurnBordersOn.Name = "TurnBordersOn"
        Me.TurnBordersOn.Size = New System.Drawing.Size(133, 17)
        Me.TurnBordersOn.TabIndex = 119
        Me.TurnBordersOn.Text = "All Borders . On ."
        Me.TurnBordersOn.UseVisualStyleBackColor = True
        '
        'TurnBordersOff
        '
        Me.TurnBordersOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TurnBordersOff.AutoSize = True
        Me.TurnBordersOff.Checked = True
        Me.TurnBordersOff.ForeColor = System.Drawing.Color.White
        Me.TurnBordersOff.Location = New System.Drawing.Point(556, 45)
        Me.TurnBordersOff.Name = "TurnBordersOff"
        Me.TurnBordersOff.Size = New System.Drawing.Size(139, 17)
        Me.TurnBordersOff.TabIndex = 120
        Me.TurnBordersOff.TabStop = True
        Me.TurnBordersOff.Text = "All Borders . Off ."
        Me.TurnBordersOff.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel23)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(835, 107)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Each"
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel23.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel23.ColumnCount = 2
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.TableLayoutPanel44, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.TableLayoutPanel45, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.TableLayoutPanel46, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.TableLayoutPanel47, 1, 1)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 2
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(835, 107)
        Me.TableLayoutPanel23.TabIndex = 121
        '
        'TableLayoutPanel44
        '
        Me.TableLayoutPanel44.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel44.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel44.ColumnCount = 3
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel44.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel44.Controls.Add(Me.Label28, 0, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.borderI, 1, 0)
        Me.TableLayoutPanel44.Controls.Add(Me.borderIOff, 2, 0)
        Me.TableLayoutPanel44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel44.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel44.Name = "TableLayoutPanel44"
        Me.TableLayoutPanel44.RowCount = 1
        Me.TableLayoutPanel44.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel44.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel44.TabIndex = 122
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(42, 16)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 13)
        Me.Label28.TabIndex = 123
        Me.Label28.Text = "Border I"
        '
        'borderI
        '
        Me.borderI.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.borderI.AutoSize = True
        Me.borderI.ForeColor = System.Drawing.Color.White
        Me.borderI.Location = New System.Drawing.Point(187, 14)
        Me.borderI.Name = "borderI"
        Me.borderI.Size = New System.Drawing.Size(34, 17)
        Me.borderI.TabIndex = 124
        Me.borderI.Text = "On"
        Me.borderI.UseVisualStyleBackColor = True
        '
        'borderIOff
        '
        Me.borderIOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.borderIOff.AutoSize = True
        Me.borderIOff.Checked = True
        Me.borderIOff.ForeColor = System.Drawing.Color.White
        Me.borderIOff.Location = New System.Drawing.Point(320, 14)
        Me.borderIOff.Name = "borderIOff"
        Me.borderIOff.Size = New System.Drawing.Size(40, 17)
        Me.borderIOff.TabIndex = 125
        Me.borderIOff.TabStop = True
        Me.borderIOff.Text = "Off"
        Me.borderIOff.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel45
        '
        Me.TableLayoutPanel45.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel45.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel45.ColumnCount = 3
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel45.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel45.Controls.Add(Me.Label30, 0, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.borderII, 1, 0)
        Me.TableLayoutPanel45.Controls.Add(Me.borderIIOff, 2, 0)
        Me.TableLayoutPanel45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel45.Location = New System.Drawing.Point(421, 4)
        Me.TableLayoutPanel45.Name = "TableLayoutPanel45"
        Me.TableLayoutPanel45.RowCount = 1
        Me.TableLayoutPanel45.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel45.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel45.TabIndex = 126
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(39, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(59, 13)
        Me.Label30.TabIndex = 127
        Me.Label30.Text = "Border II"
        '
        'borderII
        '
        Me.borderII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.borderII.AutoSize = True
        Me.borderII.ForeColor = System.Drawing.Color.White
        Me.borderII.Location = New System.Drawing.Point(187, 14)
        Me.borderII.Name = "borderII"
        Me.borderII.Size = New System.Drawing.Size(34, 17)
        Me.borderII.TabIndex = 128
        Me.borderII.Text = "On"
        Me.borderII.UseVisualStyleBackColor = True
        '
        'borderIIOff
        '
        Me.borderIIOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.borderIIOff.AutoSize = True
        Me.borderIIOff.Checked = True
        Me.borderIIOff.ForeColor = System.Drawing.Color.White
        Me.borderIIOff.Location = New System.Drawing.Point(320, 14)
        Me.borderIIOff.Name = "borderIIOff"
        Me.borderIIOff.Size = New System.Drawing.Size(40, 17)
        Me.borderIIOff.TabIndex = 129
        Me.borderIIOff.TabStop = True
        Me.borderIIOff.Text = "Off"
        Me.borderIIOff.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel46
        '
        Me.TableLayoutPanel46.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel46.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel46.ColumnCount = 3
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel46.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel46.Controls.Add(Me.Label31, 0, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.borderIII, 1, 0)
        Me.TableLayoutPanel46.Controls.Add(Me.borderIIIOff, 2, 0)
        Me.TableLayoutPanel46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel46.Location = New System.Drawing.Point(4, 57)
        Me.TableLayoutPanel46.Name = "TableLayoutPanel46"
        Me.TableLayoutPanel46.RowCount = 1
        Me.TableLayoutPanel46.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel46.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel46.TabIndex = 130
        '
        'Label31
        '
        Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(35, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(66, 13)
        Me.Label31.TabIndex = 131
        Me.Label31.Text = "Border III"
        '
        'borderIII
        '
        Me.borderIII.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.borderIII.AutoSize = True
        Me.borderIII.ForeColor = System.Drawing.Color.White
        Me.borderIII.Location = New System.Drawing.Point(187, 14)
        Me.borderIII.Name = "borderIII"
        Me.borderIII.Size = New System.Drawing.Size(34, 17)
        Me.borderIII.TabIndex = 132
        Me.borderIII.Text = "On"
        Me.borderIII.UseVisualStyleBackColor = True
        '
        'borderIIIOff
        '
        Me.borderIIIOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.borderIIIOff.AutoSize = True
        Me.borderIIIOff.Checked = True
        Me.borderIIIOff.ForeColor = System.Drawing.Color.White
        Me.borderIIIOff.Location = New System.Drawing.Point(320, 14)
        Me.borderIIIOff.Name = "borderIIIOff"
        Me.borderIIIOff.Size = New System.Drawing.Size(40, 17)
        Me.borderIIIOff.TabIndex = 133
        Me.borderIIIOff.TabStop = True
        Me.borderIIIOff.Text = "Off"
        Me.borderIIIOff.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel47
        '
        Me.TableLayoutPanel47.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel47.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel47.ColumnCount = 3
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel47.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel47.Controls.Add(Me.Label32, 0, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.borderIV, 1, 0)
        Me.TableLayoutPanel47.Controls.Add(Me.borderIVOff, 2, 0)
        Me.TableLayoutPanel47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel47.Location = New System.Drawing.Point(421, 57)
        Me.TableLayoutPanel47.Name = "TableLayoutPanel47"
        Me.TableLayoutPanel47.RowCount = 1
        Me.TableLayoutPanel47.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel47.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel47.TabIndex = 134
        '
        'Label32
        '
        Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(39, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(59, 13)
        Me.Label32.TabIndex = 135
        Me.Label32.Text = "Border IV"
        '
        'borderIV
        '
        Me.borderIV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.borderIV.AutoSize = True
        Me.borderIV.ForeColor = System.Drawing.Color.White
        Me.borderIV.Location = New System.Drawing.Point(187, 14)
        Me.borderIV.Name = "borderIV"
        Me.borderIV.Size = New System.Drawing.Size(34, 17)
        Me.borderIV.TabIndex = 136
        Me.borderIV.Text = "On"
        Me.borderIV.UseVisualStyleBackColor = True
        '
        'borderIVOff
        '
        Me.borderIVOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.borderIVOff.AutoSize = True
        Me.borderIVOff.Checked = True
        Me.borderIVOff.ForeColor = System.Drawing.Color.White
        Me.borderIVOff.Location = New System.Drawing.Point(320, 14)
        Me.borderIVOff.Name = "borderIVOff"
        Me.borderIVOff.Size = New System.Drawing.Size(40, 17)
        Me.borderIVOff.TabIndex = 137
        Me.borderIVOff.TabStop = True
        Me.borderIVOff.Text = "Off"
        Me.borderIVOff.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel37)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(835, 107)
        Me.TabPage6.TabIndex = 2
        Me.TabPage6.Text = "Dock"
        '
        'TableLayoutPanel37
        '
        Me.TableLayoutPanel37.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel37.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel37.ColumnCount = 2
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.Controls.Add(Me.TableLayoutPanel38, 0, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.TableLayoutPanel41, 1, 0)
        Me.TableLayoutPanel37.Controls.Add(Me.TableLayoutPanel40, 0, 1)
        Me.TableLayoutPanel37.Controls.Add(Me.TableLayoutPanel39, 1, 1)
        Me.TableLayoutPanel37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel37.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel37.Name = "TableLayoutPanel37"
        Me.TableLayoutPanel37.RowCount = 2
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel37.Size = New System.Drawing.Size(835, 107)
        Me.TableLayoutPanel37.TabIndex = 138
        '
        'TableLayoutPanel38
        '
        Me.TableLayoutPanel38.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel38.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel38.ColumnCount = 3
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel38.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel38.Controls.Add(Me.Label24, 0, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.DockBorder1, 1, 0)
        Me.TableLayoutPanel38.Controls.Add(Me.UnDockBorder1, 2, 0)
        Me.TableLayoutPanel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel38.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel38.Name = "TableLayoutPanel38"
        Me.TableLayoutPanel38.RowCount = 1
        Me.TableLayoutPanel38.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel38.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel38.TabIndex = 139
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(42, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 13)
        Me.Label24.TabIndex = 140
        Me.Label24.Text = "Border I"
        '
        'DockBorder1
        '
        Me.DockBorder1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DockBorder1.AutoSize = True
        Me.DockBorder1.ForeColor = System.Drawing.Color.White
        Me.DockBorder1.Location = New System.Drawing.Point(181, 14)
        Me.DockBorder1.Name = "DockBorder1"
        Me.DockBorder1.Size = New System.Drawing.Size(46, 17)
        Me.DockBorder1.TabIndex = 141
        Me.DockBorder1.Text = "Dock"
        Me.DockBorder1.UseVisualStyleBackColor = True
        '
        'UnDockBorder1
        '
        Me.UnDockBorder1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnDockBorder1.AutoSize = True
        Me.UnDockBorder1.ForeColor = System.Drawing.Color.White
        Me.UnDockBorder1.Location = New System.Drawing.Point(311, 14)
        Me.UnDockBorder1.Name = "UnDockBorder1"
        Me.UnDockBorder1.Size = New System.Drawing.Size(59, 17)
        Me.UnDockBorder1.TabIndex = 142
        Me.UnDockBorder1.Text = "Undock"
        Me.UnDockBorder1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel41
        '
        Me.TableLayoutPanel41.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel41.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel41.ColumnCount = 3
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel41.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel41.Controls.Add(Me.Label27, 0, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.DockBorder2, 1, 0)
        Me.TableLayoutPanel41.Controls.Add(Me.UnDockBorder2, 2, 0)
        Me.TableLayoutPanel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel41.Location = New System.Drawing.Point(421, 4)
        Me.TableLayoutPanel41.Name = "TableLayoutPanel41"
        Me.TableLayoutPanel41.RowCount = 1
        Me.TableLayoutPanel41.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel41.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel41.TabIndex = 143
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(39, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(59, 13)
        Me.Label27.TabIndex = 144
        Me.Label27.Text = "Border II"
        '
        'DockBorder2
        '
        Me.DockBorder2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DockBorder2.AutoSize = True
        Me.DockBorder2.ForeColor = System.Drawing.Color.White
        Me.DockBorder2.Location = New System.Drawing.Point(181, 14)
        Me.DockBorder2.Name = "DockBorder2"
        Me.DockBorder2.Size = New System.Drawing.Size(46, 17)
        Me.DockBorder2.TabIndex = 145
        Me.DockBorder2.Text = "Dock"
        Me.DockBorder2.UseVisualStyleBackColor = True
        '
        'UnDockBorder2
        '
        Me.UnDockBorder2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnDockBorder2.AutoSize = True
        Me.UnDockBorder2.ForeColor = System.Drawing.Color.White
        Me.UnDockBorder2.Location = New System.Drawing.Point(311, 14)
        Me.UnDockBorder2.Name = "UnDockBorder2"
        Me.UnDockBorder2.Size = New System.Drawing.Size(59, 17)
        Me.UnDockBorder2.TabIndex = 146
        Me.UnDockBorder2.Text = "Undock"
        Me.UnDockBorder2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel40
        '
        Me.TableLayoutPanel40.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel40.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel40.ColumnCount = 3
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel40.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel40.Controls.Add(Me.Label26, 0, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.DockBorder3, 1, 0)
        Me.TableLayoutPanel40.Controls.Add(Me.UnDockBorder3, 2, 0)
        Me.TableLayoutPanel40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel40.Location = New System.Drawing.Point(4, 57)
        Me.TableLayoutPanel40.Name = "TableLayoutPanel40"
        Me.TableLayoutPanel40.RowCount = 1
        Me.TableLayoutPanel40.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel40.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel40.TabIndex = 147
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(35, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(66, 13)
        Me.Label26.TabIndex = 148
        Me.Label26.Text = "Border III"
        '
        'DockBorder3
        '
        Me.DockBorder3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DockBorder3.AutoSize = True
        Me.DockBorder3.ForeColor = System.Drawing.Color.White
        Me.DockBorder3.Location = New System.Drawing.Point(181, 14)
        Me.DockBorder3.Name = "DockBorder3"
        Me.DockBorder3.Size = New System.Drawing.Size(46, 17)
        Me.DockBorder3.TabIndex = 149
        Me.DockBorder3.Text = "Dock"
        Me.DockBorder3.UseVisualStyleBackColor = True
        '
        'UnDockBorder3
        '
        Me.UnDockBorder3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnDockBorder3.AutoSize = True
        Me.UnDockBorder3.ForeColor = System.Drawing.Color.White
        Me.UnDockBorder3.Location = New System.Drawing.Point(311, 14)
        Me.UnDockBorder3.Name = "UnDockBorder3"
        Me.UnDockBorder3.Size = New System.Drawing.Size(59, 17)
        Me.UnDockBorder3.TabIndex = 150
        Me.UnDockBorder3.Text = "Undock"
        Me.UnDockBorder3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel39
        '
        Me.TableLayoutPanel39.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel39.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel39.ColumnCount = 3
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel39.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel39.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.DockBorder4, 1, 0)
        Me.TableLayoutPanel39.Controls.Add(Me.UnDockBorder4, 2, 0)
        Me.TableLayoutPanel39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel39.Location = New System.Drawing.Point(421, 57)
        Me.TableLayoutPanel39.Name = "TableLayoutPanel39"
        Me.TableLayoutPanel39.RowCount = 1
        Me.TableLayoutPanel39.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel39.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel39.TabIndex = 151
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(39, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(59, 13)
        Me.Label25.TabIndex = 152
        Me.Label25.Text = "Border IV"
        '
        'DockBorder4
        '
        Me.DockBorder4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DockBorder4.AutoSize = True
        Me.DockBorder4.ForeColor = System.Drawing.Color.White
        Me.DockBorder4.Location = New System.Drawing.Point(181, 14)
        Me.DockBorder4.Name = "DockBorder4"
        Me.DockBorder4.Size = New System.Drawing.Size(46, 17)
        Me.DockBorder4.TabIndex = 153
        Me.DockBorder4.Text = "Dock"
        Me.DockBorder4.UseVisualStyleBackColor = True
        '
        'UnDockBorder4
        '
        Me.UnDockBorder4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UnDockBorder4.AutoSize = True
        Me.UnDockBorder4.ForeColor = System.Drawing.Color.White
        Me.UnDockBorder4.Location = New System.Drawing.Point(311, 14)
        Me.UnDockBorder4.Name = "UnDockBorder4"
        Me.UnDockBorder4.Size = New System.Drawing.Size(59, 17)
        Me.UnDockBorder4.TabIndex = 154
        Me.UnDockBorder4.Text = "Undock"
        Me.UnDockBorder4.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.Black
        Me.TabPage14.Controls.Add(Me.TableLayoutPanel24)
        Me.TabPage14.Location = New System.Drawing.Point(4, 25)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(835, 107)
        Me.TabPage14.TabIndex = 3
        Me.TabPage14.Text = "Resize"
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel24.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel24.ColumnCount = 2
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.BorderCreateOn, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.BorderCreateOff, 1, 0)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 1
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(835, 107)
        Me.TableLayoutPanel24.TabIndex = 155
        '
        'BorderCreateOn
        '
        Me.BorderCreateOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BorderCreateOn.AutoSize = True
        Me.BorderCreateOn.ForeColor = System.Drawing.Color.White
        Me.BorderCreateOn.Location = New System.Drawing.Point(133, 45)
        Me.BorderCreateOn.Name = "BorderCreateOn"
        Me.BorderCreateOn.Size = New System.Drawing.Size(152, 17)
        Me.BorderCreateOn.TabIndex = 156
        Me.BorderCreateOn.Text = "Hold to Resize . On ."
        Me.BorderCreateOn.UseVisualStyleBackColor = True
        '
        'BorderCreateOff
        '
        Me.BorderCreateOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BorderCreateOff.AutoSize = True
        Me.BorderCreateOff.Checked = True
        Me.BorderCreateOff.ForeColor = System.Drawing.Color.White
        Me.BorderCreateOff.Location = New System.Drawing.Point(547, 45)
        Me.BorderCreateOff.Name = "BorderCreateOff"
        Me.BorderCreateOff.Size = New System.Drawing.Size(158, 17)
        Me.BorderCreateOff.TabIndex = 157
        Me.BorderCreateOff.TabStop = True
        Me.BorderCreateOff.Text = "Hold to Resize . Off ."
        Me.BorderCreateOff.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.Black
        Me.TabPage16.Controls.Add(Me.TableLayoutPanel43)
        Me.TabPage16.Location = New System.Drawing.Point(4, 25)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Size = New System.Drawing.Size(835, 107)
        Me.TabPage16.TabIndex = 4
        Me.TabPage16.Text = "Lock"
        '
        'TableLayoutPanel43
        '
        Me.TableLayoutPanel43.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel43.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel43.ColumnCount = 2
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel43.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel43.Controls.Add(Me.BordersLockedOn, 0, 0)
        Me.TableLayoutPanel43.Controls.Add(Me.BordersLockedOff, 1, 0)
        Me.TableLayoutPanel43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel43.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel43.Name = "TableLayoutPanel43"
        Me.TableLayoutPanel43.RowCount = 1
        Me.TableLayoutPanel43.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel43.Size = New System.Drawing.Size(835, 107)
        Me.TableLayoutPanel43.TabIndex = 158
        '
        'BordersLockedOn
        '
        Me.BordersLockedOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BordersLockedOn.AutoSize = True
        Me.BordersLockedOn.ForeColor = System.Drawing.Color.White
        Me.BordersLockedOn.Location = New System.Drawing.Point(136, 45)
        Me.BordersLockedOn.Name = "BordersLockedOn"
        Me.BordersLockedOn.Size = New System.Drawing.Size(146, 17)
        Me.BordersLockedOn.TabIndex = 159
        Me.BordersLockedOn.Text = "Always on Top . On ."
        Me.BordersLockedOn.UseVisualStyleBackColor = True
        '
        'BordersLockedOff
        '
        Me.BordersLockedOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BordersLockedOff.AutoSize = True
        Me.BordersLockedOff.Checked = True
        Me.BordersLockedOff.ForeColor = System.Drawing.Color.White
        Me.BordersLockedOff.Location = New System.Drawing.Point(550, 45)
        Me.BordersLockedOff.Name = "BordersLockedOff"
        Me.BordersLockedOff.Size = New System.Drawing.Size(152, 17)
        Me.BordersLockedOff.TabIndex = 160
        Me.BordersLockedOff.TabStop = True
        Me.BordersLockedOff.Text = "Always on Top . Off ."
        Me.BordersLockedOff.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Black
        Me.TabPage8.Controls.Add(Me.Panel5)
        Me.TabPage8.Controls.Add(Me.TableLayoutPanel42)
        Me.TabPage8.Location = New System.Drawing.Point(4, 25)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(835, 107)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "Style"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.BorderStyleSing)
        Me.Panel5.Controls.Add(Me.BorderStyle3d)
        Me.Panel5.Controls.Add(Me.BorderStyleNone)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 34)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(835, 73)
        Me.Panel5.TabIndex = 161
        '
        'BorderStyleSing
        '
        Me.BorderStyleSing.AutoSize = True
        Me.BorderStyleSing.ForeColor = System.Drawing.Color.White
        Me.BorderStyleSing.Location = New System.Drawing.Point(140, 14)
        Me.BorderStyleSing.Name = "BorderStyleSing"
        Me.BorderStyleSing.Size = New System.Drawing.Size(90, 17)
        Me.BorderStyleSing.TabIndex = 162
        Me.BorderStyleSing.Text = "Single Line"
        Me.BorderStyleSing.UseVisualStyleBackColor = True
        '
        'BorderStyle3d
        '
        Me.BorderStyle3d.AutoSize = True
        Me.BorderStyle3d.ForeColor = System.Drawing.Color.White
        Me.BorderStyle3d.Location = New System.Drawing.Point(360, 14)
        Me.BorderStyle3d.Name = "BorderStyle3d"
        Me.BorderStyle3d.Size = New System.Drawing.Size(34, 17)
        Me.BorderStyle3d.TabIndex = 163
        Me.BorderStyle3d.Text = "3D"
        Me.BorderStyle3d.UseVisualStyleBackColor = True
        '
        'BorderStyleNone
        '
        Me.BorderStyleNone.AutoSize = True
        Me.BorderStyleNone.ForeColor = System.Drawing.Color.White
        Me.BorderStyleNone.Location = New System.Drawing.Point(580, 14)
        Me.BorderStyleNone.Name = "BorderStyleNone"
        Me.BorderStyleNone.Size = New System.Drawing.Size(65, 17)
        Me.BorderStyleNone.TabIndex = 164
        Me.BorderStyleNone.Text = "No Line"
        Me.BorderStyleNone.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel42
        '
        Me.TableLayoutPanel42.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel42.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel42.ColumnCount = 2
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel42.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel42.Controls.Add(Me.TurnAutoColorOn, 0, 0)
        Me.TableLayoutPanel42.Controls.Add(Me.TurnAutoColorOff, 1, 0)
        Me.TableLayoutPanel42.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel42.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel42.Name = "TableLayoutPanel42"
        Me.TableLayoutPanel42.RowCount = 1
        Me.TableLayoutPanel42.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel42.Size = New System.Drawing.Size(835, 34)
        Me.TableLayoutPanel42.TabIndex = 165
        '
        'TurnAutoColorOn
        '
        Me.TurnAutoColorOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TurnAutoColorOn.AutoSize = True
        Me.TurnAutoColorOn.ForeColor = System.Drawing.Color.White
        Me.TurnAutoColorOn.Location = New System.Drawing.Point(139, 8)
        Me.TurnAutoColorOn.Name = "TurnAutoColorOn"
        Me.TurnAutoColorOn.Size = New System.Drawing.Size(139, 17)
        Me.TurnAutoColorOn.TabIndex = 166
        Me.TurnAutoColorOn.Text = "Auto Colours . On ."
        Me.TurnAutoColorOn.UseVisualStyleBackColor = True
        '
        'TurnAutoColorOff
        '
        Me.TurnAutoColorOff.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TurnAutoColorOff.AutoSize = True
        Me.TurnAutoColorOff.Checked = True
        Me.TurnAutoColorOff.ForeColor = System.Drawing.Color.White
        Me.TurnAutoColorOff.Location = New System.Drawing.Point(553, 8)
        Me.TurnAutoColorOff.Name = "TurnAutoColorOff"
        Me.TurnAutoColorOff.Size = New System.Drawing.Size(146, 17)
        Me.TurnAutoColorOff.TabIndex = 167
        Me.TurnAutoColorOff.TabStop = True
        Me.TurnAutoColorOff.Text = "Auto Colours . Off ."
        Me.TurnAutoColorOff.UseVisualStyleBackColor = True
        '
        'TabPage19
        '
        Me.TabPage19.BackColor = System.Drawing.Color.Black
        Me.TabPage19.Controls.Add(Me.TableLayoutPanel32)
        Me.TabPage19.Location = New System.Drawing.Point(4, 25)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Size = New System.Drawing.Size(835, 107)
        Me.TabPage19.TabIndex = 6
        Me.TabPage19.Text = "Transparent"
        '
        'TableLayoutPanel32
        '
        Me.TableLayoutPanel32.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel32.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel32.ColumnCount = 2
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel32.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel32.Controls.Add(Me.TableLayoutPanel33, 0, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.TableLayoutPanel36, 1, 0)
        Me.TableLayoutPanel32.Controls.Add(Me.TableLayoutPanel35, 0, 1)
        Me.TableLayoutPanel32.Controls.Add(Me.TableLayoutPanel34, 1, 1)
        Me.TableLayoutPanel32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel32.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel32.Name = "TableLayoutPanel32"
        Me.TableLayoutPanel32.RowCount = 2
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel32.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel32.Size = New System.Drawing.Size(835, 107)
        Me.TableLayoutPanel32.TabIndex = 168
        '
        'TableLayoutPanel33
        '
        Me.TableLayoutPanel33.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel33.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel33.ColumnCount = 3
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel33.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel33.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.BorderTransOn1, 1, 0)
        Me.TableLayoutPanel33.Controls.Add(Me.BorderTransOff1, 2, 0)
        Me.TableLayoutPanel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel33.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel33.Name = "TableLayoutPanel33"
        Me.TableLayoutPanel33.RowCount = 1
        Me.TableLayoutPanel33.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel33.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel33.TabIndex = 169
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(42, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 170
        Me.Label3.Text = "Border I"
        '
        'BorderTransOn1
        '
        Me.BorderTransOn1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BorderTransOn1.AutoSize = True
        Me.BorderTransOn1.ForeColor = System.Drawing.Color.White
        Me.BorderTransOn1.Location = New System.Drawing.Point(159, 14)
        Me.BorderTransOn1.Name = "BorderTransOn1"
        Me.BorderTransOn1.Size = New System.Drawing.Size(90, 17)
        Me.BorderTransOn1.TabIndex = 171
        Me.BorderTransOn1.Text = "Transparent"
        Me.BorderTransOn1.UseVisualStyleBackColor = True
        '
        'BorderTransOff1
        '
        Me.BorderTransOff1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BorderTransOff1.AutoSize = True
        Me.BorderTransOff1.Checked = True
        Me.BorderTransOff1.ForeColor = System.Drawing.Color.White
        Me.BorderTransOff1.Location = New System.Drawing.Point(311, 14)
        Me.BorderTransOff1.Name = "BorderTransOff1"
        Me.BorderTransOff1.Size = New System.Drawing.Size(59, 17)
        Me.BorderTransOff1.TabIndex = 172
        Me.BorderTransOff1.TabStop = True
        Me.BorderTransOff1.Text = "Colour"
        Me.BorderTransOff1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel36
        '
        Me.TableLayoutPanel36.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel36.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel36.ColumnCount = 3
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel36.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel36.Controls.Add(Me.Label23, 0, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.BorderTransOn2, 1, 0)
        Me.TableLayoutPanel36.Controls.Add(Me.BorderTransOff2, 2, 0)
        Me.TableLayoutPanel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel36.Location = New System.Drawing.Point(421, 4)
        Me.TableLayoutPanel36.Name = "TableLayoutPanel36"
        Me.TableLayoutPanel36.RowCount = 1
        Me.TableLayoutPanel36.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel36.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel36.TabIndex = 173
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(39, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(59, 13)
        Me.Label23.TabIndex = 174
        Me.Label23.Text = "Border II"
        '
        'BorderTransOn2
        '
        Me.BorderTransOn2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BorderTransOn2.AutoSize = True
        Me.BorderTransOn2.ForeColor = System.Drawing.Color.White
        Me.BorderTransOn2.Location = New System.Drawing.Point(159, 14)
        Me.BorderTransOn2.Name = "BorderTransOn2"
        Me.BorderTransOn2.Size = New System.Drawing.Size(90, 17)
        Me.BorderTransOn2.TabIndex = 175
        Me.BorderTransOn2.Text = "Transparent"
        Me.BorderTransOn2.UseVisualStyleBackColor = True
        '
        'BorderTransOff2
        '
        Me.BorderTransOff2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BorderTransOff2.AutoSize = True
        Me.BorderTransOff2.Checked = True
        Me.BorderTransOff2.ForeColor = System.Drawing.Color.White
        Me.BorderTransOff2.Location = New System.Drawing.Point(311, 14)
        Me.BorderTransOff2.Name = "BorderTransOff2"
        Me.BorderTransOff2.Size = New System.Drawing.Size(59, 17)
        Me.BorderTransOff2.TabIndex = 176
        Me.BorderTransOff2.TabStop = True
        Me.BorderTransOff2.Text = "Colour"
        Me.BorderTransOff2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel35
        '
        Me.TableLayoutPanel35.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel35.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel35.ColumnCount = 3
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel35.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel35.Controls.Add(Me.Label22, 0, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.BorderTransOn3, 1, 0)
        Me.TableLayoutPanel35.Controls.Add(Me.BorderTransOff3, 2, 0)
        Me.TableLayoutPanel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel35.Location = New System.Drawing.Point(4, 57)
        Me.TableLayoutPanel35.Name = "TableLayoutPanel35"
        Me.TableLayoutPanel35.RowCount = 1
        Me.TableLayoutPanel35.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel35.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel35.TabIndex = 177
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(35, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(66, 13)
        Me.Label22.TabIndex = 178
        Me.Label22.Text = "Border III"
        '
        'BorderTransOn3
        '
        Me.BorderTransOn3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BorderTransOn3.AutoSize = True
        Me.BorderTransOn3.ForeColor = System.Drawing.Color.White
        Me.BorderTransOn3.Location = New System.Drawing.Point(159, 14)
        Me.BorderTransOn3.Name = "BorderTransOn3"
        Me.BorderTransOn3.Size = New System.Drawing.Size(90, 17)
        Me.BorderTransOn3.TabIndex = 179
        Me.BorderTransOn3.Text = "Transparent"
        Me.BorderTransOn3.UseVisualStyleBackColor = True
        '
        'BorderTransOff3
        '
        Me.BorderTransOff3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BorderTransOff3.AutoSize = True
        Me.BorderTransOff3.Checked = True
        Me.BorderTransOff3.ForeColor = System.Drawing.Color.White
        Me.BorderTransOff3.Location = New System.Drawing.Point(311, 14)
        Me.BorderTransOff3.Name = "BorderTransOff3"
        Me.BorderTransOff3.Size = New System.Drawing.Size(59, 17)
        Me.BorderTransOff3.TabIndex = 180
        Me.BorderTransOff3.TabStop = True
        Me.BorderTransOff3.Text = "Colour"
        Me.BorderTransOff3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel34
        '
        Me.TableLayoutPanel34.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel34.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel34.ColumnCount = 3
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel34.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel34.Controls.Add(Me.Label21, 0, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.BorderTransOn4, 1, 0)
        Me.TableLayoutPanel34.Controls.Add(Me.BorderTransOff4, 2, 0)
        Me.TableLayoutPanel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel34.Location = New System.Drawing.Point(421, 57)
        Me.TableLayoutPanel34.Name = "TableLayoutPanel34"
        Me.TableLayoutPanel34.RowCount = 1
        Me.TableLayoutPanel34.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel34.Size = New System.Drawing.Size(410, 46)
        Me.TableLayoutPanel34.TabIndex = 181
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(39, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 13)
        Me.Label21.TabIndex = 182
        Me.Label21.Text = "Border IV"
        '
        'BorderTransOn4
        '
        Me.BorderTransOn4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BorderTransOn4.AutoSize = True
        Me.BorderTransOn4.ForeColor = System.Drawing.Color.White
        Me.BorderTransOn4.Location = New System.Drawing.Point(159, 14)
        Me.BorderTransOn4.Name = "BorderTransOn4"
        Me.BorderTransOn4.Size = New System.Drawing.Size(90, 17)
        Me.BorderTransOn4.TabIndex = 183
        Me.BorderTransOn4.Text = "Transparent"
        Me.BorderTransOn4.UseVisualStyleBackColor = True
        '
        'BorderTransOff4
        '
        Me.BorderTransOff4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BorderTransOff4.AutoSize = True
        Me.BorderTransOff4.Checked = True
        Me.BorderTransOff4.ForeColor = System.Drawing.Color.White
        Me.BorderTransOff4.Location = New System.Drawing.Point(311, 14)
        Me.BorderTransOff4.Name = "BorderTransOff4"
        Me.BorderTransOff4.Size = New System.Drawing.Size(59, 17)
        Me.BorderTransOff4.TabIndex = 184
        Me.BorderTransOff4.TabStop = True
        Me.BorderTransOff4.Text = "Colour"
        Me.BorderTransOff4.UseVisualStyleBackColor = True
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.Black
        Me.TabPage18.Controls.Add(Me.TableLayoutPanel31)
        Me.TabPage18.Location = New System.Drawing.Point(4, 25)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(843, 136)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Contents"
        '
        'TableLayoutPanel31
        '
        Me.TableLayoutPanel31.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel31.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel31.ColumnCount = 4
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel31.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel31.Controls.Add(Me.TableLayoutPanel19, 0, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.TableLayoutPanel28, 1, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.TableLayoutPanel29, 2, 0)
        Me.TableLayoutPanel31.Controls.Add(Me.TableLayoutPanel30, 3, 0)
        Me.TableLayoutPanel31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel31.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel31.Name = "TableLayoutPanel31"
        Me.TableLayoutPanel31.RowCount = 1
        Me.TableLayoutPanel31.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel31.Size = New System.Drawing.Size(843, 136)
        Me.TableLayoutPanel31.TabIndex = 185
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel19.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel19.ColumnCount = 2
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Video1, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Picture1, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.FeatureNone1, 1, 1)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel19.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.RowCount = 2
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(203, 128)
        Me.TableLayoutPanel19.TabIndex = 186
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(24, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 187
        Me.Label12.Text = "Border I"
        '
        'Video1
        '
        Me.Video1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Video1.AutoSize = True
        Me.Video1.ForeColor = System.Drawing.Color.White
        Me.Video1.Location = New System.Drawing.Point(125, 23)
        Me.Video1.Name = "Video1"
        Me.Video1.Size = New System.Drawing.Size(53, 17)
        Me.Video1.TabIndex = 188
        Me.Video1.Text = "Video"
        Me.Video1.UseVisualStyleBackColor = True
        '
        'Picture1
        '
        Me.Picture1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Picture1.AutoSize = True
        Me.Picture1.ForeColor = System.Drawing.Color.White
        Me.Picture1.Location = New System.Drawing.Point(18, 86)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(65, 17)
        Me.Picture1.TabIndex = 189
        Me.Picture1.Text = "Picture"
        Me.Picture1.UseVisualStyleBackColor = True
        '
        'FeatureNone1
        '
        Me.FeatureNone1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FeatureNone1.AutoSize = True
        Me.FeatureNone1.ForeColor = System.Drawing.Color.White
        Me.FeatureNone1.Location = New System.Drawing.Point(129, 86)
        Me.FeatureNone1.Name = "FeatureNone1"
        Me.FeatureNone1.Size = New System.Drawing.Size(46, 17)
        Me.FeatureNone1.TabIndex = 190
        Me.FeatureNone1.Text = "None"
        Me.FeatureNone1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel28.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel28.ColumnCount = 2
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Video2, 1, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.Picture2, 0, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.FeatureNone2, 1, 1)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(214, 4)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 2
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(203, 128)
        Me.TableLayoutPanel28.TabIndex = 191
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(21, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 192
        Me.Label4.Text = "Border II"
        '
        'Video2
        '
        Me.Video2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Video2.AutoSize = True
        Me.Video2.ForeColor = System.Drawing.Color.White
        Me.Video2.Location = New System.Drawing.Point(125, 23)
        Me.Video2.Name = "Video2"
        Me.Video2.Size = New System.Drawing.Size(53, 17)
        Me.Video2.TabIndex = 193
        Me.Video2.Text = "Video"
        Me.Video2.UseVisualStyleBackColor = True
        '
        'Picture2
        '
        Me.Picture2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Picture2.AutoSize = True
        Me.Picture2.ForeColor = System.Drawing.Color.White
        Me.Picture2.Location = New System.Drawing.Point(18, 86)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.Size = New System.Drawing.Size(65, 17)
        Me.Picture2.TabIndex = 194
        Me.Picture2.Text = "Picture"
        Me.Picture2.UseVisualStyleBackColor = True
        '
        'FeatureNone2
        '
        Me.FeatureNone2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FeatureNone2.AutoSize = True
        Me.FeatureNone2.ForeColor = System.Drawing.Color.White
        Me.FeatureNone2.Location = New System.Drawing.Point(129, 86)
        Me.FeatureNone2.Name = "FeatureNone2"
        Me.FeatureNone2.Size = New System.Drawing.Size(46, 17)
        Me.FeatureNone2.TabIndex = 195
        Me.FeatureNone2.Text = "None"
        Me.FeatureNone2.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel29.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel29.ColumnCount = 2
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.Label9, 0, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Video3, 1, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.Picture3, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.FeatureNone3, 1, 1)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(425, 4)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 2
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(203, 128)
        Me.TableLayoutPanel29.TabIndex = 196
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(18, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 13)
        Me.Label9.TabIndex = 197
        Me.Label9.Text = "Border III"
        '
        'Video3
        '
        Me.Video3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Video3.AutoSize = True
        Me.Video3.ForeColor = System.Drawing.Color.White
        Me.Video3.Location = New System.Drawing.Point(125, 23)
        Me.Video3.Name = "Video3"
        Me.Video3.Size = New System.Drawing.Size(53, 17)
        Me.Video3.TabIndex = 198
        Me.Video3.Text = "Video"
        Me.Video3.UseVisualStyleBackColor = True
        '
        'Picture3
        '
        Me.Picture3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Picture3.AutoSize = True
        Me.Picture3.ForeColor = System.Drawing.Color.White
        Me.Picture3.Location = New System.Drawing.Point(18, 86)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.Size = New System.Drawing.Size(65, 17)
        Me.Picture3.TabIndex = 199
        Me.Picture3.Text = "Picture"
        Me.Picture3.UseVisualStyleBackColor = True
        '
        'FeatureNone3
        '
        Me.FeatureNone3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FeatureNone3.AutoSize = True
        Me.FeatureNone3.ForeColor = System.Drawing.Color.White
        Me.FeatureNone3.Location = New System.Drawing.Point(129, 86)
        Me.FeatureNone3.Name = "FeatureNone3"
        Me.FeatureNone3.Size = New System.Drawing.Size(46, 17)
        Me.FeatureNone3.TabIndex = 200
        Me.FeatureNone3.Text = "None"
        Me.FeatureNone3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel30.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel30.ColumnCount = 2
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Video4, 1, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.Picture4, 0, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.FeatureNone4, 1, 1)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(635, 4)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 2
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(203, 128)
        Me.TableLayoutPanel30.TabIndex = 201
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(21, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 202
        Me.Label10.Text = "Border IV"
        '
        'Video4
        '
        Me.Video4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Video4.AutoSize = True
        Me.Video4.ForeColor = System.Drawing.Color.White
        Me.Video4.Location = New System.Drawing.Point(125, 23)
        Me.Video4.Name = "Video4"
        Me.Video4.Size = New System.Drawing.Size(53, 17)
        Me.Video4.TabIndex = 203
        Me.Video4.Text = "Video"
        Me.Video4.UseVisualStyleBackColor = True
        '
        'Picture4
        '
        Me.Picture4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Picture4.AutoSize = True
        Me.Picture4.ForeColor = System.Drawing.Color.White
        Me.Picture4.Location = New System.Drawing.Point(18, 86)
        Me.Picture4.Name = "Picture4"
        Me.Picture4.Size = New System.Drawing.Size(65, 17)
        Me.Picture4.TabIndex = 204
        Me.Picture4.Text = "Picture"
        Me.Picture4.UseVisualStyleBackColor = True
        '
        'FeatureNone4
        '
        Me.FeatureNone4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FeatureNone4.AutoSize = True
        Me.FeatureNone4.ForeColor = System.Drawing.Color.White
        Me.FeatureNone4.Location = New System.Drawing.Point(129, 86)
        Me.FeatureNone4.Name = "FeatureNone4"
        Me.FeatureNone4.Size = New System.Drawing.Size(46, 17)
        Me.FeatureNone4.TabIndex = 205
        Me.FeatureNone4.Text = "None"
        Me.FeatureNone4.UseVisualStyleBackColor = True
        '
        'TabPage20
        '
        Me.TabPage20.BackColor = System.Drawing.Color.Black
        Me.TabPage20.Controls.Add(Me.TableLayoutPanel26)
        Me.TabPage20.Location = New System.Drawing.Point(4, 25)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Size = New System.Drawing.Size(843, 136)
        Me.TabPage20.TabIndex = 2
        Me.TabPage20.Text = "Images"
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel26.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel26.ColumnCount = 3
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButton6, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.ManualColor, 1, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.RadioButton1, 2, 0)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 1
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(843, 136)
        Me.TableLayoutPanel26.TabIndex = 206
        '
        'RadioButton6
        '
        Me.RadioButton6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.ForeColor = System.Drawing.Color.White
        Me.RadioButton6.Location = New System.Drawing.Point(58, 59)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(164, 17)
        Me.RadioButton6.TabIndex = 207
        Me.RadioButton6.Text = "Picture for All Borders"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'ManualColor
        '
        Me.ManualColor.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ManualColor.AutoSize = True
        Me.ManualColor.ForeColor = System.Drawing.Color.White
        Me.ManualColor.Location = New System.Drawing.Point(341, 59)
        Me.ManualColor.Name = "ManualColor"
        Me.ManualColor.Size = New System.Drawing.Size(158, 17)
        Me.ManualColor.TabIndex = 208
        Me.ManualColor.Text = "Colour for All Borders"
        Me.ManualColor.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(650, 59)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(102, 17)
        Me.RadioButton1.TabIndex = 209
        Me.RadioButton1.Text = "Hide Pictures"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TabPage21
        '
        Me.TabPage21.BackColor = System.Drawing.Color.Black
        Me.TabPage21.Controls.Add(Me.TableLayoutPanel27)
        Me.TabPage21.Location = New System.Drawing.Point(4, 25)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(851, 165)
        Me.TabPage21.TabIndex = 5
        Me.TabPage21.Text = "Captions"
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel27.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel27.ColumnCount = 4
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.AddText1, 0, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.ColorText1, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.FontSize1, 0, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.StyleText1, 0, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.TextNone1, 0, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.AddText2, 1, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.ColorText2, 1, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.FontSize2, 1, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.StyleText2, 1, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.TextNone2, 1, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.AddText3, 2, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.ColorText3, 2, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.FontSize3, 2, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.StyleText3, 2, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.TextNone3, 2, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.AddText4, 3, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.ColorText4, 3, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.FontSize4, 3, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.StyleText4, 3, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.TextNone4, 3, 4)
        Me.TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 5
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(851, 165)
        Me.TableLayoutPanel27.TabIndex = 210
        '
        'AddText1
        '
        Me.AddText1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddText1.AutoSize = True
        Me.AddText1.ForeColor = System.Drawing.Color.White
        Me.AddText1.Location = New System.Drawing.Point(64, 8)
        Me.AddText1.Name = "AddText1"
        Me.AddText1.Size = New System.Drawing.Size(84, 17)
        Me.AddText1.TabIndex = 211
        Me.AddText1.Text = "Add Text 1"
        Me.AddText1.UseVisualStyleBackColor = True
        '
        'ColorText1
        '
        Me.ColorText1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ColorText1.AutoSize = True
        Me.ColorText1.ForeColor = System.Drawing.Color.White
        Me.ColorText1.Location = New System.Drawing.Point(71, 40)
        Me.ColorText1.Name = "ColorText1"
        Me.ColorText1.Size = New System.Drawing.Size(71, 17)
        Me.ColorText1.TabIndex = 212
        Me.ColorText1.Text = "Colour 1"
        Me.ColorText1.UseVisualStyleBackColor = True
        '
        'FontSize1
        '
        Me.FontSize1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FontSize1.AutoSize = True
        Me.FontSize1.ForeColor = System.Drawing.Color.White
        Me.FontSize1.Location = New System.Drawing.Point(77, 73)
        Me.FontSize1.Name = "FontSize1"
        Me.FontSize1.Size = New System.Drawing.Size(59, 17)
        Me.FontSize1.TabIndex = 213
        Me.FontSize1.Text = "Font 1"
        Me.FontSize1.UseVisualStyleBackColor = True
        '
        'StyleText1
        '
        Me.StyleText1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StyleText1.AutoSize = True
        Me.StyleText1.ForeColor = System.Drawing.Color.White
        Me.StyleText1.Location = New System.Drawing.Point(74, 106)
        Me.StyleText1.Name = "StyleText1"
        Me.StyleText1.Size = New System.Drawing.Size(65, 17)
        Me.StyleText1.TabIndex = 214
        Me.StyleText1.Text = "Frame 1"
        Me.StyleText1.UseVisualStyleBackColor = True
        '
        'TextNone1
        '
        Me.TextNone1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextNone1.AutoSize = True
        Me.TextNone1.ForeColor = System.Drawing.Color.White
        Me.TextNone1.Location = New System.Drawing.Point(74, 139)
        Me.TextNone1.Name = "TextNone1"
        Me.TextNone1.Size = New System.Drawing.Size(65, 17)
        Me.TextNone1.TabIndex = 215
        Me.TextNone1.Text = "Close 1"
        Me.TextNone1.UseVisualStyleBackColor = True
        '
        'AddText2
        '
        Me.AddText2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddText2.AutoSize = True
        Me.AddText2.ForeColor = System.Drawing.Color.White
        Me.AddText2.Location = New System.Drawing.Point(276, 8)
        Me.AddText2.Name = "AddText2"
        Me.AddText2.Size = New System.Drawing.Size(84, 17)
        Me.AddText2.TabIndex = 216
        Me.AddText2.Text = "Add Text 2"
        Me.AddText2.UseVisualStyleBackColor = True
        '
        'ColorText2
        '
        Me.ColorText2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ColorText2.AutoSize = True
        Me.ColorText2.ForeColor = System.Drawing.Color.White
        Me.ColorText2.Location = New System.Drawing.Point(283, 40)
        Me.ColorText2.Name = "ColorText2"
        Me.ColorText2.Size = New System.Drawing.Size(71, 17)
        Me.ColorText2.TabIndex = 217
        Me.ColorText2.Text = "Colour 2"
        Me.ColorText2.UseVisualStyleBackColor = True
        '
        'FontSize2
        '
        Me.FontSize2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FontSize2.AutoSize = True
        Me.FontSize2.ForeColor = System.Drawing.Color.White
        Me.FontSize2.Location = New System.Drawing.Point(289, 73)
        Me.FontSize2.Name = "FontSize2"
        Me.FontSize2.Size = New System.Drawing.Size(59, 17)
        Me.FontSize2.TabIndex = 218
        Me.FontSize2.Text = "Font 2"
        Me.FontSize2.UseVisualStyleBackColor = True
        '
        'StyleText2
        '
        Me.StyleText2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StyleText2.AutoSize = True
        Me.StyleText2.ForeColor = System.Drawing.Color.White
        Me.StyleText2.Location = New System.Drawing.Point(286, 106)
        Me.StyleText2.Name = "StyleText2"
        Me.StyleText2.Size = New System.Drawing.Size(65, 17)
        Me.StyleText2.TabIndex = 219
        Me.StyleText2.Text = "Frame 2"
        Me.StyleText2.UseVisualStyleBackColor = True
        '
        'TextNone2
        '
        Me.TextNone2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextNone2.AutoSize = True
        Me.TextNone2.ForeColor = System.Drawing.Color.White
        Me.TextNone2.Location = New System.Drawing.Point(286, 139)
        Me.TextNone2.Name = "TextNone2"
        Me.TextNone2.Size = New System.Drawing.Size(65, 17)
        Me.TextNone2.TabIndex = 220
        Me.TextNone2.Text = "Close 2"
        Me.TextNone2.UseVisualStyleBackColor = True
        '
        'AddText3
        '
        Me.AddText3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddText3.AutoSize = True
        Me.AddText3.ForeColor = System.Drawing.Color.White
        Me.AddText3.Location = New System.Drawing.Point(489, 8)
        Me.AddText3.Name = "AddText3"
        Me.AddText3.Size = New System.Drawing.Size(84, 17)
        Me.AddText3.TabIndex = 221
        Me.AddText3.Text = "Add Text 3"
        Me.AddText3.UseVisualStyleBackColor = True
        '
        'ColorText3
        '
        Me.ColorText3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ColorText3.AutoSize = True
        Me.ColorText3.ForeColor = System.Drawing.Color.White
        Me.ColorText3.Location = New System.Drawing.Point(496, 40)
        Me.ColorText3.Name = "ColorText3"
        Me.ColorText3.Size = New System.Drawing.Size(71, 17)
        Me.ColorText3.TabIndex = 222
        Me.ColorText3.Text = "Colour 3"
        Me.ColorText3.UseVisualStyleBackColor = True
        '
        'FontSize3
        '
        Me.FontSize3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FontSize3.AutoSize = True
        Me.FontSize3.ForeColor = System.Drawing.Color.White
        Me.FontSize3.Location = New System.Drawing.Point(502, 73)
        Me.FontSize3.Name = "FontSize3"
        Me.FontSize3.Size = New System.Drawing.Size(59, 17)
        Me.FontSize3.TabIndex = 223
        Me.FontSize3.Text = "Font 3"
        Me.FontSize3.UseVisualStyleBackColor = True
        '
        'StyleText3
        '
        Me.StyleText3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StyleText3.AutoSize = True
        Me.StyleText3.ForeColor = System.Drawing.Color.White
        Me.StyleText3.Location = New System.Drawing.Point(499, 106)
        Me.StyleText3.Name = "StyleText3"
        Me.StyleText3.Size = New System.Drawing.Size(65, 17)
        Me.StyleText3.TabIndex = 224
        Me.StyleText3.Text = "Frame 3"
        Me.StyleText3.UseVisualStyleBackColor = True
        '
        'TextNone3
        '
        Me.TextNone3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextNone3.AutoSize = True
        Me.TextNone3.ForeColor = System.Drawing.Color.White
        Me.TextNone3.Location = New System.Drawing.Point(499, 139)
        Me.TextNone3.Name = "TextNone3"
        Me.TextNone3.Size = New System.Drawing.Size(65, 17)
        Me.TextNone3.TabIndex = 225
        Me.TextNone3.Text = "Close 3"
        Me.TextNone3.UseVisualStyleBackColor = True
        '
        'AddText4
        '
        Me.AddText4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AddText4.AutoSize = True
        Me.AddText4.ForeColor = System.Drawing.Color.White
        Me.AddText4.Location = New System.Drawing.Point(701, 8)
        Me.AddText4.Name = "AddText4"
        Me.AddText4.Size = New System.Drawing.Size(84, 17)
        Me.AddText4.TabIndex = 226
        Me.AddText4.Text = "Add Text 4"
        Me.AddText4.UseVisualStyleBackColor = True
        '
        'ColorText4
        '
        Me.ColorText4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ColorText4.AutoSize = True
        Me.ColorText4.ForeColor = System.Drawing.Color.White
        Me.ColorText4.Location = New System.Drawing.Point(708, 40)
        Me.ColorText4.Name = "ColorText4"
        Me.ColorText4.Size = New System.Drawing.Size(71, 17)
        Me.ColorText4.TabIndex = 227
        Me.ColorText4.Text = "Colour 4"
        Me.ColorText4.UseVisualStyleBackColor = True
        '
        'FontSize4
        '
        Me.FontSize4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.FontSize4.AutoSize = True
        Me.FontSize4.ForeColor = System.Drawing.Color.White
        Me.FontSize4.Location = New System.Drawing.Point(714, 73)
        Me.FontSize4.Name = "FontSize4"
        Me.FontSize4.Size = New System.Drawing.Size(59, 17)
        Me.FontSize4.TabIndex = 228
        Me.FontSize4.Text = "Font 4"
        Me.FontSize4.UseVisualStyleBackColor = True
        '
        'StyleText4
        '
        Me.StyleText4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.StyleText4.AutoSize = True
        Me.StyleText4.ForeColor = System.Drawing.Color.White
        Me.StyleText4.Location = New System.Drawing.Point(711, 106)
        Me.StyleText4.Name = "StyleText4"
        Me.StyleText4.Size = New System.Drawing.Size(65, 17)
        Me.StyleText4.TabIndex = 229
        Me.StyleText4.Text = "Frame 4"
        Me.StyleText4.UseVisualStyleBackColor = True
        '
        'TextNone4
        '
        Me.TextNone4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextNone4.AutoSize = True
        Me.TextNone4.ForeColor = System.Drawing.Color.White
        Me.TextNone4.Location = New System.Drawing.Point(711, 139)
        Me.TextNone4.Name = "TextNone4"
        Me.TextNone4.Size = New System.Drawing.Size(65, 17)
        Me.TextNone4.TabIndex = 230
        Me.TextNone4.Text = "Close 4"
        Me.TextNone4.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Black
        Me.TabPage10.Controls.Add(Me.Panel4)
        Me.TabPage10.Location = New System.Drawing.Point(4, 25)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(851, 165)
        Me.TabPage10.TabIndex = 6
        Me.TabPage10.Text = "Timed Close"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.TableLayoutPanel14)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(851, 165)
        Me.Panel4.TabIndex = 231
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel14.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel14.ColumnCount = 6
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.67!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label123, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.DaTeLabel, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label126, 3, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.STimeLabel, 4, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label107, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.TAdateBox1, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.TAinstdatePutter1, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label111, 3, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.TAtimeBox1, 4, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.TAinstTimePutter1, 5, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.TaTmeChckBox1, 0, 2)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 3
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33!))
        Me.TableLayoutPanel14.SetColumnSpan(Me.DaTeLabel, 2)
        Me.TableLayoutPanel14.SetColumnSpan(Me.STimeLabel, 2)
        Me.TableLayoutPanel14.SetColumnSpan(Me.TaTmeChckBox1, 6)
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(851, 165)
        Me.TableLayoutPanel14.TabIndex = 232
        '
        'Label123
        '
        Me.Label123.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label123.AutoSize = True
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(50, 21)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(41, 13)
        Me.Label123.TabIndex = 233
        Me.Label123.Text = "Today:"
        '
        'DaTeLabel
        '
        Me.DaTeLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DaTeLabel.AutoSize = True
        Me.DaTeLabel.ForeColor = System.Drawing.Color.White
        Me.DaTeLabel.Location = New System.Drawing.Point(278, 21)
        Me.DaTeLabel.Name = "DaTeLabel"
        Me.DaTeLabel.Size = New System.Drawing.Size(10, 13)
        Me.DaTeLabel.TabIndex = 234
        Me.DaTeLabel.Text = ""
        '
        'Label126
        '
        Me.Label126.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label126.AutoSize = True
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(482, 21)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(28, 13)
        Me.Label126.TabIndex = 235
        Me.Label126.Text = "Now:"
        '
        'STimeLabel
        '
        Me.STimeLabel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.STimeLabel.AutoSize = True
        Me.STimeLabel.ForeColor = System.Drawing.Color.White
        Me.STimeLabel.Location = New System.Drawing.Point(703, 21)
        Me.STimeLabel.Name = "STimeLabel"
        Me.STimeLabel.Size = New System.Drawing.Size(10, 13)
        Me.STimeLabel.TabIndex = 236
        Me.STimeLabel.Text = ""
        '
        'Label107
        '
        Me.Label107.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label107.AutoSize = True
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(26, 75)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(90, 13)
        Me.Label107.TabIndex = 237
        Me.Label107.Text = "Close on Date:"
        '
        'TAdateBox1
        '
        Me.TAdateBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAdateBox1.Location = New System.Drawing.Point(145, 58)
        Me.TAdateBox1.Name = "TAdateBox1"
        Me.TAdateBox1.Size = New System.Drawing.Size(134, 47)
        Me.TAdateBox1.TabIndex = 238
        '
        'TAinstdatePutter1
        '
        Me.TAinstdatePutter1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAinstdatePutter1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAinstdatePutter1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstdatePutter1.Image = Global.DordaRix.My.Resources.Resources.add
        Me.TAinstdatePutter1.Location = New System.Drawing.Point(345, 72)
        Me.TAinstdatePutter1.Name = "TAinstdatePutter1"
        Me.TAinstdatePutter1.Size = New System.Drawing.Size(18, 18)
        Me.TAinstdatePutter1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstdatePutter1.TabIndex = 239
        Me.TAinstdatePutter1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TAinstdatePutter1, "Put today's date." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner la fecha de hoy.")
        '
        'Label111
        '
        Me.Label111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label111.AutoSize = True
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(451, 75)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(90, 13)
        Me.Label111.TabIndex = 240
        Me.Label111.Text = "Close at Time:"
        '
        'TAtimeBox1
        '
        Me.TAtimeBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TAtimeBox1.Location = New System.Drawing.Point(570, 58)
        Me.TAtimeBox1.Name = "TAtimeBox1"
        Me.TAtimeBox1.Size = New System.Drawing.Size(134, 47)
        Me.TAtimeBox1.TabIndex = 241
        '
        'TAinstTimePutter1
        '
        Me.TAinstTimePutter1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TAinstTimePutter1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TAinstTimePutter1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TAinstTimePutter1.Image = Global.DordaRix.My.Resources.Resources.add
        Me.TAinstTimePutter1.Location = New System.Drawing.Point(770, 72)
        Me.TAinstTimePutter1.Name = "TAinstTimePutter1"
        Me.TAinstTimePutter1.Size = New System.Drawing.Size(18, 18)
        Me.TAinstTimePutter1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TAinstTimePutter1.TabIndex = 242
        Me.TAinstTimePutter1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TAinstTimePutter1, "Put the time now." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner la hora actual.")
        '
        'TaTmeChckBox1
        '
        Me.TaTmeChckBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TaTmeChckBox1.AutoSize = True
        Me.TaTmeChckBox1.ForeColor = System.Drawing.Color.White
        Me.TaTmeChckBox1.Location = New System.Drawing.Point(303, 128)
        Me.TaTmeChckBox1.Name = "TaTmeChckBox1"
        Me.TaTmeChckBox1.Size = New System.Drawing.Size(245, 17)
        Me.TaTmeChckBox1.TabIndex = 243
        Me.TaTmeChckBox1.Text = "Close DordaRix at this Date and Time"
        Me.TaTmeChckBox1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel18.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel18.ColumnCount = 2
    End Sub

End Class
