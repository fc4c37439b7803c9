Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic5))
        Me.PiclistboxLbQty4.Text = "0"
        Me.Timer13.Interval = 5000
        Me.Timer14.Interval = 1000
        Me.Timer15.Interval = 1000
        Me.Timer16.Interval = 1000
        Me.GroupBox10.Controls.Add(Me.PiclistboxLbQty5)
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        Me.GroupBox10.Location = New System.Drawing.Point(201, 146)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(88, 23)
        Me.GroupBox10.TabIndex = 1670
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Visible = False
        '
        'PiclistboxLbQty5
        '
        Me.PiclistboxLbQty5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty5.AutoSize = True
        Me.PiclistboxLbQty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty5.Location = New System.Drawing.Point(4, 10)
        Me.PiclistboxLbQty5.Name = "PiclistboxLbQty5"
        Me.PiclistboxLbQty5.Size = New System.Drawing.Size(9, 9)
        Me.PiclistboxLbQty5.TabIndex = 102
        Me.PiclistboxLbQty5.Text = "0"
        '
        'Timer17
        '
        Me.Timer17.Interval = 500000
        '
        'Timer18
        '
        Me.Timer18.Enabled = True
        Me.Timer18.Interval = 600000
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "Select a Border Picture"
        Me.OpenFileDialog2.Title = "DordaRix"
        '
        'Timer19
        '
        Me.Timer19.Interval = 1000
        '
        'Timer20
        '
        Me.Timer20.Interval = 1000
        '
        'btnC
        '
        Me.btnC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC.Location = New System.Drawing.Point(497, 215)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(104, 23)
        Me.btnC.TabIndex = 1684
        Me.btnC.Text = "Select Range"
        Me.btnC.Visible = False
        '
        'scScrollPic
        '
        Me.scScrollPic.AutoScroll = True
        Me.scScrollPic.Controls.Add(Me.picPreview)
        Me.scScrollPic.Location = New System.Drawing.Point(609, 98)
        Me.scScrollPic.Name = "scScrollPic"
        Me.scScrollPic.Size = New System.Drawing.Size(264, 168)
        Me.scScrollPic.TabIndex = 1683
        Me.scScrollPic.Visible = False
        '
        'picPreview
        '
        Me.picPreview.BackColor = System.Drawing.SystemColors.Control
        Me.picPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picPreview.Location = New System.Drawing.Point(0, 0)
        Me.picPreview.Name = "picPreview"
        Me.picPreview.Size = New System.Drawing.Size(264, 191)
        Me.picPreview.TabIndex = 13
        Me.picPreview.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(497, 266)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(104, 23)
        Me.btnSave.TabIndex = 1682
        Me.btnSave.Text = "Save to File"
        Me.btnSave.Visible = False
        '
        'btnClipboard
        '
        Me.btnClipboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClipboard.Location = New System.Drawing.Point(497, 242)
        Me.btnClipboard.Name = "btnClipboard"
        Me.btnClipboard.Size = New System.Drawing.Size(104, 23)
        Me.btnClipboard.TabIndex = 1681
        Me.btnClipboard.Text = "Clipboard Copy"
        Me.btnClipboard.Visible = False
        '
        'lblPreview
        '
        Me.lblPreview.Location = New System.Drawing.Point(612, 82)
        Me.lblPreview.Name = "lblPreview"
        Me.lblPreview.Size = New System.Drawing.Size(185, 114)
        Me.lblPreview.TabIndex = 1680
        Me.lblPreview.Text = "Screenshot Preview: Width: 264 - Height: 168"
        Me.lblPreview.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(497, 82)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 32)
        Me.Label9.TabIndex = 1679
        Me.Label9.Text = "Press Spacebar Pause/UnPause"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Visible = False
        '
        'lblPos
        '
        Me.lblPos.Location = New System.Drawing.Point(497, 194)
        Me.lblPos.Name = "lblPos"
        Me.lblPos.Size = New System.Drawing.Size(104, 16)
        Me.lblPos.TabIndex = 1678
        Me.lblPos.Text = "X and Y Position"
        Me.lblPos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPos.Visible = False
        '
        'rbWindow
        '
        Me.rbWindow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbWindow.Location = New System.Drawing.Point(497, 162)
        Me.rbWindow.Name = "rbWindow"
        Me.rbWindow.Size = New System.Drawing.Size(104, 24)
        Me.rbWindow.TabIndex = 1677
        Me.rbWindow.Text = "Window Only"
        Me.rbWindow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbWindow.Visible = False
        '
        'rbDesktop
        '
        Me.rbDesktop.Checked = True
        Me.rbDesktop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbDesktop.Location = New System.Drawing.Point(497, 138)
        Me.rbDesktop.Name = "rbDesktop"
        Me.rbDesktop.Size = New System.Drawing.Size(104, 24)
        Me.rbDesktop.TabIndex = 1676
        Me.rbDesktop.TabStop = True
        Me.rbDesktop.Text = "Entire Screen"
        Me.rbDesktop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbDesktop.Visible = False
        '
        'btnScreen
        '
        Me.btnScreen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnScreen.Location = New System.Drawing.Point(497, 114)
        Me.btnScreen.Name = "btnScreen"
        Me.btnScreen.Size = New System.Drawing.Size(104, 23)
        Me.btnScreen.TabIndex = 1675
        Me.btnScreen.Text = "Take Screenshot"
        Me.btnScreen.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.AllowDrop = True
        Me.ListBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(297, 256)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(13, 41)
        Me.ListBox1.TabIndex = 1948
        Me.ListBox1.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.AllowDrop = True
        Me.ListBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(316, 256)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox2.Size = New System.Drawing.Size(13, 41)
        Me.ListBox2.TabIndex = 1949
        Me.ListBox2.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.AllowDrop = True
        Me.ListBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(335, 256)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox3.Size = New System.Drawing.Size(13, 41)
        Me.ListBox3.TabIndex = 1950
        Me.ListBox3.Visible = False
        '
        'ListBox4
        '
        Me.ListBox4.AllowDrop = True
        Me.ListBox4.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(354, 256)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox4.Size = New System.Drawing.Size(13, 41)
        Me.ListBox4.TabIndex = 1951
        Me.ListBox4.Visible = False
        '
        'ListBox5
        '
        Me.ListBox5.AllowDrop = True
        Me.ListBox5.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(372, 256)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox5.Size = New System.Drawing.Size(13, 41)
        Me.ListBox5.TabIndex = 1952
        Me.ListBox5.Visible = False
        '
        'ListBox6
        '
        Me.ListBox6.AllowDrop = True
        Me.ListBox6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Location = New System.Drawing.Point(389, 256)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox6.Size = New System.Drawing.Size(13, 41)
        Me.ListBox6.TabIndex = 1953
        Me.ListBox6.Visible = False
        '
        'ListBox7
        '
        Me.ListBox7.AllowDrop = True
        Me.ListBox7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Location = New System.Drawing.Point(406, 256)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox7.Size = New System.Drawing.Size(13, 41)
        Me.ListBox7.TabIndex = 1954
        Me.ListBox7.Visible = False
        '
        'ListBox8
        '
        Me.ListBox8.AllowDrop = True
        Me.ListBox8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Location = New System.Drawing.Point(423, 256)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox8.Size = New System.Drawing.Size(13, 41)
        Me.ListBox8.TabIndex = 1955
        Me.ListBox8.Visible = False
        '
        'ListBox9
        '
        Me.ListBox9.AllowDrop = True
        Me.ListBox9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.Location = New System.Drawing.Point(439, 256)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox9.Size = New System.Drawing.Size(13, 41)
        Me.ListBox9.TabIndex = 1956
        Me.ListBox9.Visible = False
        '
        'ListBox10
        '
        Me.ListBox10.AllowDrop = True
        Me.ListBox10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.Location = New System.Drawing.Point(457, 256)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox10.Size = New System.Drawing.Size(13, 41)
        Me.ListBox10.TabIndex = 1957
        Me.ListBox10.Visible = False
        '
        'ListBox11
        '
        Me.ListBox11.AllowDrop = True
        Me.ListBox11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(567, 256)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox11.Size = New System.Drawing.Size(13, 41)
        Me.ListBox11.TabIndex = 1958
        Me.ListBox11.Visible = False
        '
        'ListBox12
        '
        Me.ListBox12.AllowDrop = True
        Me.ListBox12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(583, 255)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox12.Size = New System.Drawing.Size(13, 41)
        Me.ListBox12.TabIndex = 1959
        Me.ListBox12.Visible = False
        '
        'ListBox13
        '
        Me.ListBox13.AllowDrop = True
        Me.ListBox13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.Location = New System.Drawing.Point(599, 255)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox13.Size = New System.Drawing.Size(13, 41)
        Me.ListBox13.TabIndex = 1960
        Me.ListBox13.Visible = False
        '
        'ListBox14
        '
        Me.ListBox14.AllowDrop = True
        Me.ListBox14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox14.FormattingEnabled = True
        Me.ListBox14.Location = New System.Drawing.Point(615, 255)
        Me.ListBox14.Name = "ListBox14"
        Me.ListBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox14.Size = New System.Drawing.Size(13, 41)
        Me.ListBox14.TabIndex = 1961
        Me.ListBox14.Visible = False
        '
        'ListBox15
        '
        Me.ListBox15.AllowDrop = True
        Me.ListBox15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox15.FormattingEnabled = True
        Me.ListBox15.Location = New System.Drawing.Point(632, 255)
        Me.ListBox15.Name = "ListBox15"
        Me.ListBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox15.Size = New System.Drawing.Size(13, 41)
        Me.ListBox15.TabIndex = 1962
        Me.ListBox15.Visible = False
        '
        'ListBox16
        '
        Me.ListBox16.AllowDrop = True
        Me.ListBox16.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox16.FormattingEnabled = True
        Me.ListBox16.Location = New System.Drawing.Point(650, 255)
        Me.ListBox16.Name = "ListBox16"
        Me.ListBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox16.Size = New System.Drawing.Size(13, 41)
        Me.ListBox16.TabIndex = 1963
        Me.ListBox16.Visible = False
        '
        'ListBox17
        '
        Me.ListBox17.AllowDrop = True
        Me.ListBox17.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox17.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox17.FormattingEnabled = True
        Me.ListBox17.Location = New System.Drawing.Point(667, 255)
        Me.ListBox17.Name = "ListBox17"
        Me.ListBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox17.Size = New System.Drawing.Size(13, 41)
        Me.ListBox17.TabIndex = 1964
        Me.ListBox17.Visible = False
        '
        'ListBox18
        '
        Me.ListBox18.AllowDrop = True
        Me.ListBox18.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox18.FormattingEnabled = True
        Me.ListBox18.Location = New System.Drawing.Point(684, 256)
        Me.ListBox18.Name = "ListBox18"
        Me.ListBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox18.Size = New System.Drawing.Size(13, 41)
        Me.ListBox18.TabIndex = 1965
        Me.ListBox18.Visible = False
        '
        'ListBox19
        '
        Me.ListBox19.AllowDrop = True
        Me.ListBox19.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox19.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox19.FormattingEnabled = True
        Me.ListBox19.Location = New System.Drawing.Point(701, 256)
        Me.ListBox19.Name = "ListBox19"
        Me.ListBox19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox19.Size = New System.Drawing.Size(13, 41)
        Me.ListBox19.TabIndex = 1966
        Me.ListBox19.Visible = False
        '
        'ListBox20
        '
        Me.ListBox20.AllowDrop = True
        Me.ListBox20.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox20.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox20.FormattingEnabled = True
        Me.ListBox20.Location = New System.Drawing.Point(717, 256)
        Me.ListBox20.Name = "ListBox20"
        Me.ListBox20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox20.Size = New System.Drawing.Size(13, 41)
        Me.ListBox20.TabIndex = 1967
        Me.ListBox20.Visible = False
        '
        'ListBox21
        '
        Me.ListBox21.AllowDrop = True
        Me.ListBox21.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox21.FormattingEnabled = True
        Me.ListBox21.Location = New System.Drawing.Point(734, 256)
        Me.ListBox21.Name = "ListBox21"
        Me.ListBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox21.Size = New System.Drawing.Size(13, 41)
        Me.ListBox21.TabIndex = 1968
        Me.ListBox21.Visible = False
        '
        'ListBox22
        '
        Me.ListBox22.AllowDrop = True
        Me.ListBox22.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox22.FormattingEnabled = True
        Me.ListBox22.Location = New System.Drawing.Point(750, 256)
        Me.ListBox22.Name = "ListBox22"
        Me.ListBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox22.Size = New System.Drawing.Size(13, 41)
        Me.ListBox22.TabIndex = 1969
        Me.ListBox22.Visible = False
        '
        'ListBox23
        '
        Me.ListBox23.AllowDrop = True
        Me.ListBox23.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox23.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox23.FormattingEnabled = True
        Me.ListBox23.Location = New System.Drawing.Point(766, 256)
        Me.ListBox23.Name = "ListBox23"
        Me.ListBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox23.Size = New System.Drawing.Size(13, 41)
        Me.ListBox23.TabIndex = 1970
        Me.ListBox23.Visible = False
        '
        'ListBox24
        '
        Me.ListBox24.AllowDrop = True
        Me.ListBox24.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox24.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox24.FormattingEnabled = True
        Me.ListBox24.Location = New System.Drawing.Point(783, 256)
        Me.ListBox24.Name = "ListBox24"
        Me.ListBox24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox24.Size = New System.Drawing.Size(13, 41)
        Me.ListBox24.TabIndex = 1971
        Me.ListBox24.Visible = False
        '
        'ListBox25
        '
        Me.ListBox25.AllowDrop = True
        Me.ListBox25.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox25.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox25.FormattingEnabled = True
        Me.ListBox25.Location = New System.Drawing.Point(799, 256)
        Me.ListBox25.Name = "ListBox25"
        Me.ListBox25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox25.Size = New System.Drawing.Size(13, 41)
        Me.ListBox25.TabIndex = 1972
        Me.ListBox25.Visible = False
        '
        'ListBox26
        '
        Me.ListBox26.AllowDrop = True
        Me.ListBox26.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox26.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox26.FormattingEnabled = True
        Me.ListBox26.Location = New System.Drawing.Point(815, 256)
        Me.ListBox26.Name = "ListBox26"
        Me.ListBox26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox26.Size = New System.Drawing.Size(13, 41)
        Me.ListBox26.TabIndex = 1973
        Me.ListBox26.Visible = False
        '
        'ListBox27
        '
        Me.ListBox27.AllowDrop = True
        Me.ListBox27.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox27.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox27.FormattingEnabled = True
        Me.ListBox27.Location = New System.Drawing.Point(831, 256)
        Me.ListBox27.Name = "ListBox27"
        Me.ListBox27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox27.Size = New System.Drawing.Size(13, 41)
        Me.ListBox27.TabIndex = 1974
        Me.ListBox27.Visible = False
        '
        'ListBox28
        '
        Me.ListBox28.AllowDrop = True
        Me.ListBox28.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox28.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox28.FormattingEnabled = True
        Me.ListBox28.Location = New System.Drawing.Point(846, 256)
        Me.ListBox28.Name = "ListBox28"
        Me.ListBox28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox28.Size = New System.Drawing.Size(13, 41)
        Me.ListBox28.TabIndex = 1975
        Me.ListBox28.Visible = False
        '
        'ListBox29
        '
        Me.ListBox29.AllowDrop = True
        Me.ListBox29.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox29.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox29.FormattingEnabled = True
        Me.ListBox29.Location = New System.Drawing.Point(861, 256)
        Me.ListBox29.Name = "ListBox29"
        Me.ListBox29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox29.Size = New System.Drawing.Size(13, 41)
        Me.ListBox29.TabIndex = 1976
        Me.ListBox29.Visible = False
        '
        'ListBox30
        '
        Me.ListBox30.AllowDrop = True
        Me.ListBox30.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox30.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox30.FormattingEnabled = True
        Me.ListBox30.Location = New System.Drawing.Point(876, 256)
        Me.ListBox30.Name = "ListBox30"
        Me.ListBox30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox30.Size = New System.Drawing.Size(13, 41)
        Me.ListBox30.TabIndex = 1977
        Me.ListBox30.Visible = False
        '
        'Timer33
        '
        Me.Timer33.Interval = 1
        '
        'Timer25
        '
        Me.Timer25.Interval = 1
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TrackBar1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar1.Location = New System.Drawing.Point(499, 252)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar1.Size = New System.Drawing.Size(45, 45)
        Me.TrackBar1.TabIndex = 1978
        Me.TrackBar1.Tag = ""
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBar1.Value = 100
        Me.TrackBar1.Visible = False
        '
        'cmplayer5
        '
        Me.cmplayer5.Enabled = True
        Me.cmplayer5.Location = New System.Drawing.Point(5, 5)
        Me.cmplayer5.Name = "cmplayer5"
        Me.cmplayer5.OcxState = CType(resources.GetObject("cmplayer5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer5.Size = New System.Drawing.Size(792, 490)
        Me.cmplayer5.TabIndex = 1674
        Me.cmplayer5.Visible = False
        '
        'cmplayer2
        '
        Me.cmplayer2.Enabled = True
        Me.cmplayer2.Location = New System.Drawing.Point(5, 5)
        Me.cmplayer2.Name = "cmplayer2"
        Me.cmplayer2.OcxState = CType(resources.GetObject("cmplayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer2.Size = New System.Drawing.Size(792, 490)
        Me.cmplayer2.TabIndex = 1671
        Me.cmplayer2.Visible = False
        '
        'cmplayer3
        '
        Me.cmplayer3.Enabled = True
        Me.cmplayer3.Location = New System.Drawing.Point(5, 5)
        Me.cmplayer3.Name = "cmplayer3"
        Me.cmplayer3.OcxState = CType(resources.GetObject("cmplayer3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer3.Size = New System.Drawing.Size(792, 490)
        Me.cmplayer3.TabIndex = 1672
        Me.cmplayer3.Visible = False
        '
        'cmplayer4
        '
        Me.cmplayer4.Enabled = True
        Me.cmplayer4.Location = New System.Drawing.Point(5, 5)
        Me.cmplayer4.Name = "cmplayer4"
        Me.cmplayer4.OcxState = CType(resources.GetObject("cmplayer4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer4.Size = New System.Drawing.Size(792, 490)
        Me.cmplayer4.TabIndex = 1673
        Me.cmplayer4.Visible = False
        '
        'cmplayer1
        '
        Me.cmplayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmplayer1.Enabled = True
        Me.cmplayer1.Location = New System.Drawing.Point(0, 0)
        Me.cmplayer1.Name = "cmplayer1"
        Me.cmplayer1.OcxState = CType(resources.GetObject("cmplayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer1.Size = New System.Drawing.Size(800, 500)
        Me.cmplayer1.TabIndex = 1249
        '
        'MainMenuLayout
        '
        Me.MainMenuLayout.BackColor = System.Drawing.Color.Transparent
        Me.MainMenuLayout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainMenuLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.MainMenuLayout.ColumnCount = 2
        Me.MainMenuLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.93216!))
        Me.MainMenuLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.06784!))
        Me.MainMenuLayout.Controls.Add(Me.SplitContainer1, 0, 0)
        Me.MainMenuLayout.Controls.Add(Me.TableLayoutPanel23, 1, 0)
        Me.MainMenuLayout.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuLayout.Location = New System.Drawing.Point(5, 280)
        Me.MainMenuLayout.MinimumSize = New System.Drawing.Size(457, 162)
        Me.MainMenuLayout.Name = "MainMenuLayout"
        Me.MainMenuLayout.RowCount = 1
        Me.MainMenuLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.MainMenuLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 299.0!))
        Me.MainMenuLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 299.0!))
        Me.MainMenuLayout.Size = New System.Drawing.Size(757, 300)
        Me.MainMenuLayout.TabIndex = 1979
        Me.MainMenuLayout.Visible = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(4, 4)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitPictureBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(370, 292)
        Me.SplitContainer1.SplitterDistance = 202
        Me.SplitContainer1.TabIndex = 3
        '
        'SplitPictureBox1
        '
        Me.SplitPictureBox1.BackColor = System.Drawing.Color.Black
        Me.SplitPictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitPictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitPictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitPictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitPictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.SplitPictureBox1.Image = My.Resources.Resources.JUSTClicPg
        Me.SplitPictureBox1.InitialImage = Nothing
        Me.SplitPictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.SplitPictureBox1.Name = "SplitPictureBox1"
        Me.SplitPictureBox1.Size = New System.Drawing.Size(202, 292)
        Me.SplitPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SplitPictureBox1.TabIndex = 3
        Me.SplitPictureBox1.TabStop = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitPictureBox2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitPictureBox3)
        Me.SplitContainer2.Size = New System.Drawing.Size(164, 292)
        Me.SplitContainer2.SplitterDistance = 107
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitPictureBox2
        '
        Me.SplitPictureBox2.BackColor = System.Drawing.Color.Black
        Me.SplitPictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitPictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitPictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitPictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitPictureBox2.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.SplitPictureBox2.Image = My.Resources.Resources.JUSTClicPg
        Me.SplitPictureBox2.InitialImage = Nothing
        Me.SplitPictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.SplitPictureBox2.Name = "SplitPictureBox2"
        Me.SplitPictureBox2.Size = New System.Drawing.Size(164, 107)
        Me.SplitPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SplitPictureBox2.TabIndex = 2
        Me.SplitPictureBox2.TabStop = False
        '
        'SplitPictureBox3
        '
        Me.SplitPictureBox3.BackColor = System.Drawing.Color.Black
        Me.SplitPictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SplitPictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitPictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SplitPictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitPictureBox3.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.SplitPictureBox3.Image = My.Resources.Resources.JUSTClicPg
        Me.SplitPictureBox3.InitialImage = Nothing
        Me.SplitPictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.SplitPictureBox3.Name = "SplitPictureBox3"
        Me.SplitPictureBox3.Size = New System.Drawing.Size(164, 181)
        Me.SplitPictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SplitPictureBox3.TabIndex = 2
        Me.SplitPictureBox3.TabStop = False
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel23.ColumnCount = 2
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 92.03085!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.969151!))
        Me.TableLayoutPanel23.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.TableLayoutPanel24, 1, 0)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel23.Location = New System.Drawing.Point(381, 4)
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.RowCount = 1
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 292.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(372, 292)
        Me.TableLayoutPanel23.TabIndex = 4
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Exotc350 Bd BT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(336, 286)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.RollingText4)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.TabPage1.Font = New System.Drawing.Font("Exotc350 Bd BT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 49)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(328, 233)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Check this out..."
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.CreatePictureBox1)
        Me.TabPage2.Font = New System.Drawing.Font("Exotc350 Bd BT", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 49)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(328, 233)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Photography . Arts . Memes"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.WebBrowser2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 49)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(328, 233)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Web Preview"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Size = New System.Drawing.Size(328, 233)
        Me.WebBrowser2.TabIndex = 1671
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 49)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(328, 233)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Web Digest"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.WebDigest, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Font = New System.Drawing.Font("Exotc350 Bd BT", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 233.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(328, 233)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel21)
        Me.TabPage5.Location = New System.Drawing.Point(4, 49)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(328, 233)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "dordaRix Games"
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 2
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.GamesOff, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.GamesOn, 0, 0)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel21.Font = New System.Drawing.Font("Exotc350 Bd BT", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel21.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.RowCount = 1
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(328, 233)
        Me.TableLayoutPanel21.TabIndex = 2
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel22)
        Me.TabPage6.Location = New System.Drawing.Point(4, 49)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(328, 233)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "uMix"
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 1
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.uMix, 0, 0)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel22.Font = New System.Drawing.Font("Exotc350 Bd BT", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel22.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.RowCount = 1
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 233.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(328, 233)
        Me.TableLayoutPanel22.TabIndex = 2
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel24.ColumnCount = 1
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.ClicGo, 0, 4)
        Me.TableLayoutPanel24.Controls.Add(Me.ExitClic, 0, 5)
        Me.TableLayoutPanel24.Controls.Add(Me.MenuOptions, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.WebGoBackWard, 0, 2)
        Me.TableLayoutPanel24.Controls.Add(Me.btnCrop, 0, 3)
        Me.TableLayoutPanel24.Controls.Add(Me.WebGoFoward, 0, 1)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel24.Location = New System.Drawing.Point(345, 3)
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.RowCount = 6
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(24, 286)
        Me.TableLayoutPanel24.TabIndex = 3
        '
        'ListBox31
        '
        Me.ListBox31.AllowDrop = True
        Me.ListBox31.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox31.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox31.FormattingEnabled = True
        Me.ListBox31.Location = New System.Drawing.Point(507, 257)
        Me.ListBox31.Name = "ListBox31"
        Me.ListBox31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox31.Size = New System.Drawing.Size(54, 54)
        Me.ListBox31.Sorted = True
        Me.ListBox31.TabIndex = 1980
        Me.ListBox31.Visible = False
        '
        'ListBox32
        '
        Me.ListBox32.AllowDrop = True
        Me.ListBox32.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox32.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox32.FormattingEnabled = True
        Me.ListBox32.Location = New System.Drawing.Point(567, 257)
        Me.ListBox32.Name = "ListBox32"
        Me.ListBox32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox32.Size = New System.Drawing.Size(54, 54)
        Me.ListBox32.TabIndex = 1981
        Me.ListBox32.Visible = False
        '
        'ListBox33
        '
        Me.ListBox33.AllowDrop = True
        Me.ListBox33.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox33.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox33.FormattingEnabled = True
        Me.ListBox33.Location = New System.Drawing.Point(627, 257)
        Me.ListBox33.Name = "ListBox33"
        Me.ListBox33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox33.Size = New System.Drawing.Size(54, 54)
        Me.ListBox33.Sorted = True
        Me.ListBox33.TabIndex = 1982
        Me.ListBox33.Visible = False
        '
        'ListBox34
        '
        Me.ListBox34.AllowDrop = True
        Me.ListBox34.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox34.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox34.FormattingEnabled = True
        Me.ListBox34.Location = New System.Drawing.Point(686, 257)
        Me.ListBox34.Name = "ListBox34"
        Me.ListBox34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox34.Size = New System.Drawing.Size(54, 54)
        Me.ListBox34.TabIndex = 1983
        Me.ListBox34.Visible = False
    End Sub

End Class
