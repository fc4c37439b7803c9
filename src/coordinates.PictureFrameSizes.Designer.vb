Partial Class coordinates
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.MmultFSearch8b.Location = New System.Drawing.Point(38, 253)
        Me.MmultFSearch8b.Name = "MmultFSearch8b"
        Me.MmultFSearch8b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch8b.TabIndex = 1746
        'doMmultiSearch8
        Me.doMmultiSearch8.AutoSize = True
        Me.doMmultiSearch8.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch8.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch8.Location = New System.Drawing.Point(4, 241)
        Me.doMmultiSearch8.Name = "doMmultiSearch8"
        Me.doMmultiSearch8.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch8.TabIndex = 1745
        Me.doMmultiSearch8.Text = "IT:"
        Me.doMmultiSearch8.UseVisualStyleBackColor = True
        'MmultFSearch8a
        Me.MmultFSearch8a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch8a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch8a.Location = New System.Drawing.Point(38, 228)
        Me.MmultFSearch8a.Name = "MmultFSearch8a"
        Me.MmultFSearch8a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch8a.TabIndex = 1744
        'Label549
        Me.Label549.AutoSize = True
        Me.Label549.BackColor = System.Drawing.Color.Transparent
        Me.Label549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label549.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label549.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label549.ForeColor = System.Drawing.Color.White
        Me.Label549.Location = New System.Drawing.Point(18, 203)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(18, 15)
        Me.Label549.TabIndex = 1743
        Me.Label549.Text = "8:"
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'mouseActionOpt8
        Me.mouseActionOpt8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt8.Location = New System.Drawing.Point(38, 200)
        Me.mouseActionOpt8.MaxLength = 2
        Me.mouseActionOpt8.Name = "mouseActionOpt8"
        Me.mouseActionOpt8.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt8.TabIndex = 1742
        Me.mouseActionOpt8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'mousePosYMult8
        Me.mousePosYMult8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult8.Location = New System.Drawing.Point(147, 200)
        Me.mousePosYMult8.MaxLength = 4
        Me.mousePosYMult8.Name = "mousePosYMult8"
        Me.mousePosYMult8.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult8.TabIndex = 1739
        Me.mousePosYMult8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'mousePosXMult8
        Me.mousePosXMult8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult8.Location = New System.Drawing.Point(87, 200)
        Me.mousePosXMult8.MaxLength = 4
        Me.mousePosXMult8.Name = "mousePosXMult8"
        Me.mousePosXMult8.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult8.TabIndex = 1738
        Me.mousePosXMult8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label550
        Me.Label550.AutoSize = True
        Me.Label550.BackColor = System.Drawing.Color.Transparent
        Me.Label550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label550.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label550.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label550.ForeColor = System.Drawing.Color.White
        Me.Label550.Location = New System.Drawing.Point(67, 203)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(17, 15)
        Me.Label550.TabIndex = 1740
        Me.Label550.Text = "x:"
        Me.Label550.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label551
        Me.Label551.AutoSize = True
        Me.Label551.BackColor = System.Drawing.Color.Transparent
        Me.Label551.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label551.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label551.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label551.ForeColor = System.Drawing.Color.White
        Me.Label551.Location = New System.Drawing.Point(129, 203)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(17, 15)
        Me.Label551.TabIndex = 1741
        Me.Label551.Text = "y:"
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MmultFSearch7b
        Me.MmultFSearch7b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch7b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch7b.Location = New System.Drawing.Point(39, 160)
        Me.MmultFSearch7b.Name = "MmultFSearch7b"
        Me.MmultFSearch7b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch7b.TabIndex = 1737
        'doMmultiSearch7
        Me.doMmultiSearch7.AutoSize = True
        Me.doMmultiSearch7.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch7.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch7.Location = New System.Drawing.Point(5, 149)
        Me.doMmultiSearch7.Name = "doMmultiSearch7"
        Me.doMmultiSearch7.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch7.TabIndex = 1736
        Me.doMmultiSearch7.Text = "IT:"
        Me.doMmultiSearch7.UseVisualStyleBackColor = True
        'MmultFSearch7a
        Me.MmultFSearch7a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch7a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch7a.Location = New System.Drawing.Point(39, 135)
        Me.MmultFSearch7a.Name = "MmultFSearch7a"
        Me.MmultFSearch7a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch7a.TabIndex = 1735
        'Label552
        Me.Label552.AutoSize = True
        Me.Label552.BackColor = System.Drawing.Color.Transparent
        Me.Label552.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label552.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label552.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label552.ForeColor = System.Drawing.Color.White
        Me.Label552.Location = New System.Drawing.Point(19, 110)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(18, 15)
        Me.Label552.TabIndex = 1734
        Me.Label552.Text = "7:"
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'mouseActionOpt7
        Me.mouseActionOpt7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt7.Location = New System.Drawing.Point(39, 107)
        Me.mouseActionOpt7.MaxLength = 2
        Me.mouseActionOpt7.Name = "mouseActionOpt7"
        Me.mouseActionOpt7.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt7.TabIndex = 1733
        Me.mouseActionOpt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'mousePosYMult7
        Me.mousePosYMult7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult7.Location = New System.Drawing.Point(148, 107)
        Me.mousePosYMult7.MaxLength = 4
        Me.mousePosYMult7.Name = "mousePosYMult7"
        Me.mousePosYMult7.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult7.TabIndex = 1730
        Me.mousePosYMult7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'mousePosXMult7
        Me.mousePosXMult7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult7.Location = New System.Drawing.Point(88, 107)
        Me.mousePosXMult7.MaxLength = 4
        Me.mousePosXMult7.Name = "mousePosXMult7"
        Me.mousePosXMult7.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult7.TabIndex = 1729
        Me.mousePosXMult7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label553
        Me.Label553.AutoSize = True
        Me.Label553.BackColor = System.Drawing.Color.Transparent
        Me.Label553.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label553.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label553.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label553.ForeColor = System.Drawing.Color.White
        Me.Label553.Location = New System.Drawing.Point(68, 110)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(17, 15)
        Me.Label553.TabIndex = 1731
        Me.Label553.Text = "x:"
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label554
        Me.Label554.AutoSize = True
        Me.Label554.BackColor = System.Drawing.Color.Transparent
        Me.Label554.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label554.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label554.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label554.ForeColor = System.Drawing.Color.White
        Me.Label554.Location = New System.Drawing.Point(130, 110)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(17, 15)
        Me.Label554.TabIndex = 1732
        Me.Label554.Text = "y:"
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MmultFSearch6b
        Me.MmultFSearch6b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch6b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch6b.Location = New System.Drawing.Point(39, 70)
        Me.MmultFSearch6b.Name = "MmultFSearch6b"
        Me.MmultFSearch6b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch6b.TabIndex = 1728
        'doMmultiSearch6
        Me.doMmultiSearch6.AutoSize = True
        Me.doMmultiSearch6.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch6.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch6.Location = New System.Drawing.Point(5, 60)
        Me.doMmultiSearch6.Name = "doMmultiSearch6"
        Me.doMmultiSearch6.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch6.TabIndex = 1727
        Me.doMmultiSearch6.Text = "IT:"
        Me.doMmultiSearch6.UseVisualStyleBackColor = True
        'MmultFSearch6a
        Me.MmultFSearch6a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch6a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch6a.Location = New System.Drawing.Point(39, 45)
        Me.MmultFSearch6a.Name = "MmultFSearch6a"
        Me.MmultFSearch6a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch6a.TabIndex = 1726
        'Label555
        Me.Label555.AutoSize = True
        Me.Label555.BackColor = System.Drawing.Color.Transparent
        Me.Label555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label555.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label555.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label555.ForeColor = System.Drawing.Color.White
        Me.Label555.Location = New System.Drawing.Point(19, 20)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(18, 15)
        Me.Label555.TabIndex = 1725
        Me.Label555.Text = "6:"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'mouseActionOpt6
        Me.mouseActionOpt6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt6.Location = New System.Drawing.Point(39, 17)
        Me.mouseActionOpt6.MaxLength = 2
        Me.mouseActionOpt6.Name = "mouseActionOpt6"
        Me.mouseActionOpt6.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt6.TabIndex = 1724
        Me.mouseActionOpt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'mousePosYMult6
        Me.mousePosYMult6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult6.Location = New System.Drawing.Point(148, 17)
        Me.mousePosYMult6.MaxLength = 4
        Me.mousePosYMult6.Name = "mousePosYMult6"
        Me.mousePosYMult6.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult6.TabIndex = 1721
        Me.mousePosYMult6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'mousePosXMult6
        Me.mousePosXMult6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult6.Location = New System.Drawing.Point(88, 17)
        Me.mousePosXMult6.MaxLength = 4
        Me.mousePosXMult6.Name = "mousePosXMult6"
        Me.mousePosXMult6.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult6.TabIndex = 1720
        Me.mousePosXMult6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label556
        Me.Label556.AutoSize = True
        Me.Label556.BackColor = System.Drawing.Color.Transparent
        Me.Label556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label556.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label556.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label556.ForeColor = System.Drawing.Color.White
        Me.Label556.Location = New System.Drawing.Point(68, 20)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(17, 15)
        Me.Label556.TabIndex = 1722
        Me.Label556.Text = "x:"
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label557
        Me.Label557.AutoSize = True
        Me.Label557.BackColor = System.Drawing.Color.Transparent
        Me.Label557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label557.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label557.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label557.ForeColor = System.Drawing.Color.White
        Me.Label557.Location = New System.Drawing.Point(130, 20)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(17, 15)
        Me.Label557.TabIndex = 1723
        Me.Label557.Text = "y:"
        Me.Label557.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(292, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 19)
        Me.Label4.TabIndex = 1672
        Me.Label4.Text = "- - - -"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(176, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 19)
        Me.Label3.TabIndex = 1671
        Me.Label3.Text = "- - - -"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(156, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 15)
        Me.Label2.TabIndex = 1673
        Me.Label2.Text = "x:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(273, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 15)
        Me.Label1.TabIndex = 1674
        Me.Label1.Text = "y:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(292, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 19)
        Me.Label8.TabIndex = 1676
        Me.Label8.Text = "- - - -"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(176, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 19)
        Me.Label7.TabIndex = 1675
        Me.Label7.Text = "- - - -"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(156, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 15)
        Me.Label6.TabIndex = 1677
        Me.Label6.Text = "x:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(273, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 15)
        Me.Label5.TabIndex = 1678
        Me.Label5.Text = "y:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Black
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(292, 87)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 19)
        Me.Label12.TabIndex = 1680
        Me.Label12.Text = "- - - -"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(176, 87)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 19)
        Me.Label11.TabIndex = 1679
        Me.Label11.Text = "- - - -"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(156, 89)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 15)
        Me.Label10.TabIndex = 1681
        Me.Label10.Text = "x:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'FPsy8
        Me.FPsy8.BackColor = System.Drawing.Color.DimGray
        Me.FPsy8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsy8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsy8.ForeColor = System.Drawing.Color.Black
        Me.FPsy8.Location = New System.Drawing.Point(601, 165)
        Me.FPsy8.MaxLength = 4
        Me.FPsy8.Name = "FPsy8"
        Me.FPsy8.Size = New System.Drawing.Size(37, 18)
        Me.FPsy8.TabIndex = 2114
        Me.FPsy8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsy8, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsy8.Visible = False
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(273, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 15)
        Me.Label9.TabIndex = 1682
        Me.Label9.Text = "y:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'FPsy7
        Me.FPsy7.BackColor = System.Drawing.Color.DimGray
        Me.FPsy7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsy7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsy7.ForeColor = System.Drawing.Color.Black
        Me.FPsy7.Location = New System.Drawing.Point(601, 146)
        Me.FPsy7.MaxLength = 4
        Me.FPsy7.Name = "FPsy7"
        Me.FPsy7.Size = New System.Drawing.Size(37, 18)
        Me.FPsy7.TabIndex = 2113
        Me.FPsy7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsy7, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsy7.Visible = False
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(176, 106)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 19)
        Me.Label15.TabIndex = 1683
        Me.Label15.Text = "- - - -"
        'FPsy6
        Me.FPsy6.BackColor = System.Drawing.Color.DimGray
        Me.FPsy6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsy6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsy6.ForeColor = System.Drawing.Color.Black
        Me.FPsy6.Location = New System.Drawing.Point(601, 127)
        Me.FPsy6.MaxLength = 4
        Me.FPsy6.Name = "FPsy6"
        Me.FPsy6.Size = New System.Drawing.Size(37, 18)
        Me.FPsy6.TabIndex = 2112
        Me.FPsy6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsy6, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsy6.Visible = False
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(156, 108)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 15)
        Me.Label14.TabIndex = 1685
        Me.Label14.Text = "x:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'FPsy5
        Me.FPsy5.BackColor = System.Drawing.Color.DimGray
        Me.FPsy5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsy5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsy5.ForeColor = System.Drawing.Color.Black
        Me.FPsy5.Location = New System.Drawing.Point(601, 108)
        Me.FPsy5.MaxLength = 4
        Me.FPsy5.Name = "FPsy5"
        Me.FPsy5.Size = New System.Drawing.Size(37, 18)
        Me.FPsy5.TabIndex = 2111
        Me.FPsy5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsy5, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsy5.Visible = False
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(273, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 15)
        Me.Label13.TabIndex = 1686
        Me.Label13.Text = "y:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'FPsy4
        Me.FPsy4.BackColor = System.Drawing.Color.DimGray
        Me.FPsy4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsy4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsy4.ForeColor = System.Drawing.Color.Black
        Me.FPsy4.Location = New System.Drawing.Point(601, 89)
        Me.FPsy4.MaxLength = 4
        Me.FPsy4.Name = "FPsy4"
        Me.FPsy4.Size = New System.Drawing.Size(37, 18)
        Me.FPsy4.TabIndex = 2110
        Me.FPsy4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsy4, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsy4.Visible = False
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(292, 125)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 19)
        Me.Label20.TabIndex = 1688
        Me.Label20.Text = "- - - -"
        'FPsy3
        Me.FPsy3.BackColor = System.Drawing.Color.DimGray
        Me.FPsy3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsy3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsy3.ForeColor = System.Drawing.Color.Black
        Me.FPsy3.Location = New System.Drawing.Point(601, 70)
        Me.FPsy3.MaxLength = 4
        Me.FPsy3.Name = "FPsy3"
        Me.FPsy3.Size = New System.Drawing.Size(37, 18)
        Me.FPsy3.TabIndex = 2109
        Me.FPsy3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsy3, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsy3.Visible = False
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(176, 125)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 19)
        Me.Label19.TabIndex = 1687
        Me.Label19.Text = "- - - -"
        'FPsy2
        Me.FPsy2.BackColor = System.Drawing.Color.DimGray
        Me.FPsy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsy2.ForeColor = System.Drawing.Color.Black
        Me.FPsy2.Location = New System.Drawing.Point(601, 51)
        Me.FPsy2.MaxLength = 4
        Me.FPsy2.Name = "FPsy2"
        Me.FPsy2.Size = New System.Drawing.Size(37, 18)
        Me.FPsy2.TabIndex = 2108
        Me.FPsy2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsy2, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsy2.Visible = False
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(156, 127)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(17, 15)
        Me.Label18.TabIndex = 1689
        Me.Label18.Text = "x:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'FPsy1
        Me.FPsy1.BackColor = System.Drawing.Color.DimGray
        Me.FPsy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsy1.ForeColor = System.Drawing.Color.Black
        Me.FPsy1.Location = New System.Drawing.Point(601, 32)
        Me.FPsy1.MaxLength = 4
        Me.FPsy1.Name = "FPsy1"
        Me.FPsy1.Size = New System.Drawing.Size(37, 18)
        Me.FPsy1.TabIndex = 2107
        Me.FPsy1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsy1, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsy1.Visible = False
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(273, 127)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 15)
        Me.Label17.TabIndex = 1690
        Me.Label17.Text = "y:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Black
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(292, 144)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 19)
        Me.Label24.TabIndex = 1692
        Me.Label24.Text = "- - - -"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Black
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label23.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(176, 144)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 19)
        Me.Label23.TabIndex = 1691
        Me.Label23.Text = "- - - -"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(156, 146)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(17, 15)
        Me.Label22.TabIndex = 1693
        Me.Label22.Text = "x:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(273, 146)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 15)
        Me.Label21.TabIndex = 1694
        Me.Label21.Text = "y:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Black
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(292, 163)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 19)
        Me.Label28.TabIndex = 1696
        Me.Label28.Text = "- - - -"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Black
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(176, 163)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 19)
        Me.Label27.TabIndex = 1695
        Me.Label27.Text = "- - - -"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(156, 165)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 15)
        Me.Label26.TabIndex = 1697
        Me.Label26.Text = "x:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(273, 165)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 15)
        Me.Label25.TabIndex = 1698
        Me.Label25.Text = "y:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Black
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label60.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(557, 30)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(41, 19)
        Me.Label60.TabIndex = 1700
        Me.Label60.Text = "- - - -"
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Black
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label59.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(441, 30)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(41, 19)
        Me.Label59.TabIndex = 1699
        Me.Label59.Text = "- - - -"
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(421, 32)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(20, 15)
        Me.Label58.TabIndex = 1701
        Me.Label58.Text = "w:"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label57.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(538, 32)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(18, 15)
        Me.Label57.TabIndex = 1702
        Me.Label57.Text = "h:"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Black
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label56.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(557, 49)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(41, 19)
        Me.Label56.TabIndex = 1704
        Me.Label56.Text = "- - - -"
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Black
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label55.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(441, 49)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 19)
        Me.Label55.TabIndex = 1703
        Me.Label55.Text = "- - - -"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label54.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(421, 51)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(20, 15)
        Me.Label54.TabIndex = 1705
        Me.Label54.Text = "w:"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label53.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(538, 51)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(18, 15)
        Me.Label53.TabIndex = 1706
        Me.Label53.Text = "h:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'FPsx8
        Me.FPsx8.BackColor = System.Drawing.Color.DimGray
        Me.FPsx8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsx8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsx8.ForeColor = System.Drawing.Color.Black
        Me.FPsx8.Location = New System.Drawing.Point(484, 165)
        Me.FPsx8.MaxLength = 4
        Me.FPsx8.Name = "FPsx8"
        Me.FPsx8.Size = New System.Drawing.Size(37, 18)
        Me.FPsx8.TabIndex = 2090
        Me.FPsx8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsx8, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsx8.Visible = False
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Black
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label52.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(557, 68)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(41, 19)
        Me.Label52.TabIndex = 1708
        Me.Label52.Text = "- - - -"
        'FPsx7
        Me.FPsx7.BackColor = System.Drawing.Color.DimGray
        Me.FPsx7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsx7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsx7.ForeColor = System.Drawing.Color.Black
        Me.FPsx7.Location = New System.Drawing.Point(484, 146)
        Me.FPsx7.MaxLength = 4
        Me.FPsx7.Name = "FPsx7"
        Me.FPsx7.Size = New System.Drawing.Size(37, 18)
        Me.FPsx7.TabIndex = 2089
        Me.FPsx7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsx7, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsx7.Visible = False
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Black
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label51.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(441, 68)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(41, 19)
        Me.Label51.TabIndex = 1707
        Me.Label51.Text = "- - - -"
        'FPsx6
        Me.FPsx6.BackColor = System.Drawing.Color.DimGray
        Me.FPsx6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsx6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsx6.ForeColor = System.Drawing.Color.Black
        Me.FPsx6.Location = New System.Drawing.Point(484, 127)
        Me.FPsx6.MaxLength = 4
        Me.FPsx6.Name = "FPsx6"
        Me.FPsx6.Size = New System.Drawing.Size(37, 18)
        Me.FPsx6.TabIndex = 2088
        Me.FPsx6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsx6, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsx6.Visible = False
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label50.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(421, 70)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(20, 15)
        Me.Label50.TabIndex = 1709
        Me.Label50.Text = "w:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'FPsx5
        Me.FPsx5.BackColor = System.Drawing.Color.DimGray
        Me.FPsx5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPsx5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPsx5.ForeColor = System.Drawing.Color.Black
        Me.FPsx5.Location = New System.Drawing.Point(484, 108)
        Me.FPsx5.MaxLength = 4
        Me.FPsx5.Name = "FPsx5"
        Me.FPsx5.Size = New System.Drawing.Size(37, 18)
        Me.FPsx5.TabIndex = 2087
        Me.FPsx5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPsx5, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de " & _
                "Tiempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPsx5.Visible = False
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
