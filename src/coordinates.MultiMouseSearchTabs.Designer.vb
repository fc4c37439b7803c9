Partial Class coordinates
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'MmultFSearch5a
        '
        Me.MmultFSearch5a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch5a.Location = New System.Drawing.Point(38, 412)
        Me.MmultFSearch5a.Name = "MmultFSearch5a"
        Me.MmultFSearch5a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch5a.TabIndex = 1714
        '
        'Label538
        '
        Me.Label538.AutoSize = True
        Me.Label538.BackColor = System.Drawing.Color.Transparent
        Me.Label538.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label538.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label538.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label538.ForeColor = System.Drawing.Color.White
        Me.Label538.Location = New System.Drawing.Point(18, 387)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(18, 15)
        Me.Label538.TabIndex = 1713
        Me.Label538.Text = "5:"
        Me.Label538.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt5
        '
        Me.mouseActionOpt5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt5.Location = New System.Drawing.Point(38, 384)
        Me.mouseActionOpt5.MaxLength = 2
        Me.mouseActionOpt5.Name = "mouseActionOpt5"
        Me.mouseActionOpt5.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt5.TabIndex = 1712
        Me.mouseActionOpt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosYMult5
        '
        Me.mousePosYMult5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult5.Location = New System.Drawing.Point(147, 384)
        Me.mousePosYMult5.MaxLength = 4
        Me.mousePosYMult5.Name = "mousePosYMult5"
        Me.mousePosYMult5.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult5.TabIndex = 1709
        Me.mousePosYMult5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosXMult5
        '
        Me.mousePosXMult5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult5.Location = New System.Drawing.Point(87, 384)
        Me.mousePosXMult5.MaxLength = 4
        Me.mousePosXMult5.Name = "mousePosXMult5"
        Me.mousePosXMult5.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult5.TabIndex = 1708
        Me.mousePosXMult5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label539
        '
        Me.Label539.AutoSize = True
        Me.Label539.BackColor = System.Drawing.Color.Transparent
        Me.Label539.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label539.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label539.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label539.ForeColor = System.Drawing.Color.White
        Me.Label539.Location = New System.Drawing.Point(67, 385)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(17, 15)
        Me.Label539.TabIndex = 1710
        Me.Label539.Text = "x:"
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label540
        '
        Me.Label540.AutoSize = True
        Me.Label540.BackColor = System.Drawing.Color.Transparent
        Me.Label540.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label540.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label540.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label540.ForeColor = System.Drawing.Color.White
        Me.Label540.Location = New System.Drawing.Point(129, 385)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(17, 15)
        Me.Label540.TabIndex = 1711
        Me.Label540.Text = "y:"
        Me.Label540.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch4b
        '
        Me.MmultFSearch4b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch4b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch4b.Location = New System.Drawing.Point(38, 345)
        Me.MmultFSearch4b.Name = "MmultFSearch4b"
        Me.MmultFSearch4b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch4b.TabIndex = 1706
        '
        'doMmultiSearch4
        '
        Me.doMmultiSearch4.AutoSize = True
        Me.doMmultiSearch4.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch4.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch4.Location = New System.Drawing.Point(4, 333)
        Me.doMmultiSearch4.Name = "doMmultiSearch4"
        Me.doMmultiSearch4.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch4.TabIndex = 1705
        Me.doMmultiSearch4.Text = "IT:"
        Me.doMmultiSearch4.UseVisualStyleBackColor = True
        '
        'MmultFSearch4a
        '
        Me.MmultFSearch4a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch4a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch4a.Location = New System.Drawing.Point(38, 320)
        Me.MmultFSearch4a.Name = "MmultFSearch4a"
        Me.MmultFSearch4a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch4a.TabIndex = 1704
        '
        'Label535
        '
        Me.Label535.AutoSize = True
        Me.Label535.BackColor = System.Drawing.Color.Transparent
        Me.Label535.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label535.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label535.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label535.ForeColor = System.Drawing.Color.White
        Me.Label535.Location = New System.Drawing.Point(18, 295)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(18, 15)
        Me.Label535.TabIndex = 1703
        Me.Label535.Text = "4:"
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt4
        '
        Me.mouseActionOpt4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt4.Location = New System.Drawing.Point(38, 292)
        Me.mouseActionOpt4.MaxLength = 2
        Me.mouseActionOpt4.Name = "mouseActionOpt4"
        Me.mouseActionOpt4.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt4.TabIndex = 1702
        Me.mouseActionOpt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosYMult4
        '
        Me.mousePosYMult4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult4.Location = New System.Drawing.Point(147, 292)
        Me.mousePosYMult4.MaxLength = 4
        Me.mousePosYMult4.Name = "mousePosYMult4"
        Me.mousePosYMult4.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult4.TabIndex = 1699
        Me.mousePosYMult4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosXMult4
        '
        Me.mousePosXMult4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult4.Location = New System.Drawing.Point(87, 292)
        Me.mousePosXMult4.MaxLength = 4
        Me.mousePosXMult4.Name = "mousePosXMult4"
        Me.mousePosXMult4.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult4.TabIndex = 1698
        Me.mousePosXMult4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label536
        '
        Me.Label536.AutoSize = True
        Me.Label536.BackColor = System.Drawing.Color.Transparent
        Me.Label536.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label536.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label536.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label536.ForeColor = System.Drawing.Color.White
        Me.Label536.Location = New System.Drawing.Point(67, 293)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(17, 15)
        Me.Label536.TabIndex = 1700
        Me.Label536.Text = "x:"
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label537
        '
        Me.Label537.AutoSize = True
        Me.Label537.BackColor = System.Drawing.Color.Transparent
        Me.Label537.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label537.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label537.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label537.ForeColor = System.Drawing.Color.White
        Me.Label537.Location = New System.Drawing.Point(129, 293)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(17, 15)
        Me.Label537.TabIndex = 1701
        Me.Label537.Text = "y:"
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch3b
        '
        Me.MmultFSearch3b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch3b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch3b.Location = New System.Drawing.Point(38, 253)
        Me.MmultFSearch3b.Name = "MmultFSearch3b"
        Me.MmultFSearch3b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch3b.TabIndex = 1696
        '
        'doMmultiSearch3
        '
        Me.doMmultiSearch3.AutoSize = True
        Me.doMmultiSearch3.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch3.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch3.Location = New System.Drawing.Point(4, 241)
        Me.doMmultiSearch3.Name = "doMmultiSearch3"
        Me.doMmultiSearch3.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch3.TabIndex = 1695
        Me.doMmultiSearch3.Text = "IT:"
        Me.doMmultiSearch3.UseVisualStyleBackColor = True
        '
        'MmultFSearch3a
        '
        Me.MmultFSearch3a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch3a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch3a.Location = New System.Drawing.Point(38, 228)
        Me.MmultFSearch3a.Name = "MmultFSearch3a"
        Me.MmultFSearch3a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch3a.TabIndex = 1694
        '
        'Label532
        '
        Me.Label532.AutoSize = True
        Me.Label532.BackColor = System.Drawing.Color.Transparent
        Me.Label532.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label532.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label532.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label532.ForeColor = System.Drawing.Color.White
        Me.Label532.Location = New System.Drawing.Point(18, 203)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(18, 15)
        Me.Label532.TabIndex = 1693
        Me.Label532.Text = "3:"
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt3
        '
        Me.mouseActionOpt3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt3.Location = New System.Drawing.Point(38, 200)
        Me.mouseActionOpt3.MaxLength = 2
        Me.mouseActionOpt3.Name = "mouseActionOpt3"
        Me.mouseActionOpt3.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt3.TabIndex = 1692
        Me.mouseActionOpt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosYMult3
        '
        Me.mousePosYMult3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult3.Location = New System.Drawing.Point(147, 200)
        Me.mousePosYMult3.MaxLength = 4
        Me.mousePosYMult3.Name = "mousePosYMult3"
        Me.mousePosYMult3.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult3.TabIndex = 1689
        Me.mousePosYMult3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosXMult3
        '
        Me.mousePosXMult3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult3.Location = New System.Drawing.Point(87, 200)
        Me.mousePosXMult3.MaxLength = 4
        Me.mousePosXMult3.Name = "mousePosXMult3"
        Me.mousePosXMult3.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult3.TabIndex = 1688
        Me.mousePosXMult3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label533
        '
        Me.Label533.AutoSize = True
        Me.Label533.BackColor = System.Drawing.Color.Transparent
        Me.Label533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label533.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label533.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label533.ForeColor = System.Drawing.Color.White
        Me.Label533.Location = New System.Drawing.Point(67, 201)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(17, 15)
        Me.Label533.TabIndex = 1690
        Me.Label533.Text = "x:"
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label534
        '
        Me.Label534.AutoSize = True
        Me.Label534.BackColor = System.Drawing.Color.Transparent
        Me.Label534.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label534.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label534.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label534.ForeColor = System.Drawing.Color.White
        Me.Label534.Location = New System.Drawing.Point(129, 201)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(17, 15)
        Me.Label534.TabIndex = 1691
        Me.Label534.Text = "y:"
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch2b
        '
        Me.MmultFSearch2b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch2b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch2b.Location = New System.Drawing.Point(39, 160)
        Me.MmultFSearch2b.Name = "MmultFSearch2b"
        Me.MmultFSearch2b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch2b.TabIndex = 1686
        '
        'doMmultiSearch2
        '
        Me.doMmultiSearch2.AutoSize = True
        Me.doMmultiSearch2.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch2.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch2.Location = New System.Drawing.Point(5, 149)
        Me.doMmultiSearch2.Name = "doMmultiSearch2"
        Me.doMmultiSearch2.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch2.TabIndex = 1685
        Me.doMmultiSearch2.Text = "IT:"
        Me.doMmultiSearch2.UseVisualStyleBackColor = True
        '
        'MmultFSearch2a
        '
        Me.MmultFSearch2a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch2a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch2a.Location = New System.Drawing.Point(39, 135)
        Me.MmultFSearch2a.Name = "MmultFSearch2a"
        Me.MmultFSearch2a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch2a.TabIndex = 1684
        '
        'Label529
        '
        Me.Label529.AutoSize = True
        Me.Label529.BackColor = System.Drawing.Color.Transparent
        Me.Label529.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label529.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label529.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label529.ForeColor = System.Drawing.Color.White
        Me.Label529.Location = New System.Drawing.Point(19, 110)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(18, 15)
        Me.Label529.TabIndex = 1683
        Me.Label529.Text = "2:"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt2
        '
        Me.mouseActionOpt2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt2.Location = New System.Drawing.Point(39, 107)
        Me.mouseActionOpt2.MaxLength = 2
        Me.mouseActionOpt2.Name = "mouseActionOpt2"
        Me.mouseActionOpt2.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt2.TabIndex = 1682
        Me.mouseActionOpt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosYMult2
        '
        Me.mousePosYMult2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult2.Location = New System.Drawing.Point(148, 107)
        Me.mousePosYMult2.MaxLength = 4
        Me.mousePosYMult2.Name = "mousePosYMult2"
        Me.mousePosYMult2.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult2.TabIndex = 1679
        Me.mousePosYMult2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosXMult2
        '
        Me.mousePosXMult2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult2.Location = New System.Drawing.Point(88, 107)
        Me.mousePosXMult2.MaxLength = 4
        Me.mousePosXMult2.Name = "mousePosXMult2"
        Me.mousePosXMult2.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult2.TabIndex = 1678
        Me.mousePosXMult2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label530
        '
        Me.Label530.AutoSize = True
        Me.Label530.BackColor = System.Drawing.Color.Transparent
        Me.Label530.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label530.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label530.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label530.ForeColor = System.Drawing.Color.White
        Me.Label530.Location = New System.Drawing.Point(68, 108)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(17, 15)
        Me.Label530.TabIndex = 1680
        Me.Label530.Text = "x:"
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label531
        '
        Me.Label531.AutoSize = True
        Me.Label531.BackColor = System.Drawing.Color.Transparent
        Me.Label531.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label531.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label531.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label531.ForeColor = System.Drawing.Color.White
        Me.Label531.Location = New System.Drawing.Point(130, 108)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(17, 15)
        Me.Label531.TabIndex = 1681
        Me.Label531.Text = "y:"
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch1b
        '
        Me.MmultFSearch1b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch1b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch1b.Location = New System.Drawing.Point(39, 70)
        Me.MmultFSearch1b.Name = "MmultFSearch1b"
        Me.MmultFSearch1b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch1b.TabIndex = 1676
        '
        'doMmultiSearch1
        '
        Me.doMmultiSearch1.AutoSize = True
        Me.doMmultiSearch1.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch1.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch1.Location = New System.Drawing.Point(5, 60)
        Me.doMmultiSearch1.Name = "doMmultiSearch1"
        Me.doMmultiSearch1.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch1.TabIndex = 1675
        Me.doMmultiSearch1.Text = "IT:"
        Me.doMmultiSearch1.UseVisualStyleBackColor = True
        '
        'MmultFSearch1a
        '
        Me.MmultFSearch1a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch1a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch1a.Location = New System.Drawing.Point(39, 45)
        Me.MmultFSearch1a.Name = "MmultFSearch1a"
        Me.MmultFSearch1a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch1a.TabIndex = 1673
        '
        'Label523
        '
        Me.Label523.AutoSize = True
        Me.Label523.BackColor = System.Drawing.Color.Transparent
        Me.Label523.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label523.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label523.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label523.ForeColor = System.Drawing.Color.White
        Me.Label523.Location = New System.Drawing.Point(19, 20)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(18, 15)
        Me.Label523.TabIndex = 1672
        Me.Label523.Text = "1:"
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt1
        '
        Me.mouseActionOpt1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt1.Location = New System.Drawing.Point(39, 17)
        Me.mouseActionOpt1.MaxLength = 2
        Me.mouseActionOpt1.Name = "mouseActionOpt1"
        Me.mouseActionOpt1.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt1.TabIndex = 1671
        Me.mouseActionOpt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosYMult1
        '
        Me.mousePosYMult1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult1.Location = New System.Drawing.Point(148, 17)
        Me.mousePosYMult1.MaxLength = 4
        Me.mousePosYMult1.Name = "mousePosYMult1"
        Me.mousePosYMult1.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult1.TabIndex = 1668
        Me.mousePosYMult1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosXMult1
        '
        Me.mousePosXMult1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult1.Location = New System.Drawing.Point(88, 17)
        Me.mousePosXMult1.MaxLength = 4
        Me.mousePosXMult1.Name = "mousePosXMult1"
        Me.mousePosXMult1.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult1.TabIndex = 1667
        Me.mousePosXMult1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label98.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Location = New System.Drawing.Point(68, 18)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(17, 15)
        Me.Label98.TabIndex = 1669
        Me.Label98.Text = "x:"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label512
        '
        Me.Label512.AutoSize = True
        Me.Label512.BackColor = System.Drawing.Color.Transparent
        Me.Label512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label512.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label512.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label512.ForeColor = System.Drawing.Color.White
        Me.Label512.Location = New System.Drawing.Point(130, 18)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(17, 15)
        Me.Label512.TabIndex = 1670
        Me.Label512.Text = "y:"
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(9, 507)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(198, 1)
        Me.Button79.TabIndex = 1538
        Me.Button79.UseVisualStyleBackColor = True
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox13.Font = New System.Drawing.Font("Calibri", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(704, 213)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(13, 16)
        Me.TextBox13.TabIndex = 1589
        Me.TextBox13.Text = "-"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox13.Visible = False
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.Black
        Me.TabPage15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage15.Controls.Add(Me.Label689)
        Me.TabPage15.Controls.Add(Me.Label688)
        Me.TabPage15.Controls.Add(Me.Label687)
        Me.TabPage15.Controls.Add(Me.mseSelectIT2)
        Me.TabPage15.Controls.Add(Me.mseMultiProChk10)
        Me.TabPage15.Controls.Add(Me.mseMultiProChk9)
        Me.TabPage15.Controls.Add(Me.mseMultiProChk8)
        Me.TabPage15.Controls.Add(Me.mseMultiProChk7)
        Me.TabPage15.Controls.Add(Me.MsFmultiGoEjec2)
        Me.TabPage15.Controls.Add(Me.mseSelectAllActive2)
        Me.TabPage15.Controls.Add(Me.mseMultiProChk6)
        Me.TabPage15.Controls.Add(Me.Label542)
        Me.TabPage15.Controls.Add(Me.MmultFSearch10b)
        Me.TabPage15.Controls.Add(Me.doMmultiSearch10)
        Me.TabPage15.Controls.Add(Me.MmultFSearch10a)
        Me.TabPage15.Controls.Add(Me.Label543)
        Me.TabPage15.Controls.Add(Me.mouseActionOpt10)
        Me.TabPage15.Controls.Add(Me.mousePosYMult10)
        Me.TabPage15.Controls.Add(Me.mousePosXMult10)
        Me.TabPage15.Controls.Add(Me.Label544)
        Me.TabPage15.Controls.Add(Me.Label545)
        Me.TabPage15.Controls.Add(Me.MmultFSearch9b)
        Me.TabPage15.Controls.Add(Me.doMmultiSearch9)
        Me.TabPage15.Controls.Add(Me.MmultFSearch9a)
        Me.TabPage15.Controls.Add(Me.Label546)
        Me.TabPage15.Controls.Add(Me.mouseActionOpt9)
        Me.TabPage15.Controls.Add(Me.mousePosYMult9)
        Me.TabPage15.Controls.Add(Me.mousePosXMult9)
        Me.TabPage15.Controls.Add(Me.Label547)
        Me.TabPage15.Controls.Add(Me.Label548)
        Me.TabPage15.Controls.Add(Me.MmultFSearch8b)
        Me.TabPage15.Controls.Add(Me.doMmultiSearch8)
        Me.TabPage15.Controls.Add(Me.MmultFSearch8a)
        Me.TabPage15.Controls.Add(Me.Label549)
        Me.TabPage15.Controls.Add(Me.mouseActionOpt8)
        Me.TabPage15.Controls.Add(Me.mousePosYMult8)
        Me.TabPage15.Controls.Add(Me.mousePosXMult8)
        Me.TabPage15.Controls.Add(Me.Label550)
        Me.TabPage15.Controls.Add(Me.Label551)
        Me.TabPage15.Controls.Add(Me.MmultFSearch7b)
        Me.TabPage15.Controls.Add(Me.doMmultiSearch7)
        Me.TabPage15.Controls.Add(Me.MmultFSearch7a)
        Me.TabPage15.Controls.Add(Me.Label552)
        Me.TabPage15.Controls.Add(Me.mouseActionOpt7)
        Me.TabPage15.Controls.Add(Me.mousePosYMult7)
        Me.TabPage15.Controls.Add(Me.mousePosXMult7)
        Me.TabPage15.Controls.Add(Me.Label553)
        Me.TabPage15.Controls.Add(Me.Label554)
        Me.TabPage15.Controls.Add(Me.MmultFSearch6b)
        Me.TabPage15.Controls.Add(Me.doMmultiSearch6)
        Me.TabPage15.Controls.Add(Me.MmultFSearch6a)
        Me.TabPage15.Controls.Add(Me.Label555)
        Me.TabPage15.Controls.Add(Me.mouseActionOpt6)
        Me.TabPage15.Controls.Add(Me.mousePosYMult6)
        Me.TabPage15.Controls.Add(Me.mousePosXMult6)
        Me.TabPage15.Controls.Add(Me.Label556)
        Me.TabPage15.Controls.Add(Me.Label557)
        Me.TabPage15.Location = New System.Drawing.Point(4, 23)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(0, 0)
        Me.TabPage15.TabIndex = 2
        Me.TabPage15.Text = "III - Mult Prog"
        '
        'Label689
        '
        Me.Label689.AutoSize = True
        Me.Label689.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label689.Location = New System.Drawing.Point(209, 475)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(36, 10)
        Me.Label689.TabIndex = 1781
        Me.Label689.Text = "Select All"
        '
        'Label688
        '
        Me.Label688.AutoSize = True
        Me.Label688.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label688.Location = New System.Drawing.Point(2, 475)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(36, 10)
        Me.Label688.TabIndex = 1780
        Me.Label688.Text = "Select All"
        '
        'Label687
        '
        Me.Label687.AutoSize = True
        Me.Label687.BackColor = System.Drawing.Color.Transparent
        Me.Label687.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label687.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label687.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label687.ForeColor = System.Drawing.Color.White
        Me.Label687.Location = New System.Drawing.Point(50, 472)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(14, 15)
        Me.Label687.TabIndex = 1779
        Me.Label687.Text = "<"
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mseSelectIT2
        '
        Me.mseSelectIT2.BackColor = System.Drawing.Color.Transparent
        Me.mseSelectIT2.BackgroundImage = My.Resources.Resources.hand_point
        Me.mseSelectIT2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mseSelectIT2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mseSelectIT2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.mseSelectIT2.FlatAppearance.BorderSize = 0
        Me.mseSelectIT2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseSelectIT2.Location = New System.Drawing.Point(9, 458)
        Me.mseSelectIT2.Name = "mseSelectIT2"
        Me.mseSelectIT2.Size = New System.Drawing.Size(15, 15)
        Me.mseSelectIT2.TabIndex = 1772
        Me.mseSelectIT2.UseVisualStyleBackColor = False
        '
        'mseMultiProChk10
        '
        Me.mseMultiProChk10.AutoSize = True
        Me.mseMultiProChk10.FlatAppearance.BorderSize = 0
        Me.mseMultiProChk10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseMultiProChk10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseMultiProChk10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseMultiProChk10.ForeColor = System.Drawing.Color.White
        Me.mseMultiProChk10.Location = New System.Drawing.Point(210, 387)
        Me.mseMultiProChk10.Name = "mseMultiProChk10"
        Me.mseMultiProChk10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mseMultiProChk10.Size = New System.Drawing.Size(37, 17)
        Me.mseMultiProChk10.TabIndex = 1771
        Me.mseMultiProChk10.Text = "AF:"
        Me.mseMultiProChk10.UseVisualStyleBackColor = True
        '
        'mseMultiProChk9
        '
        Me.mseMultiProChk9.AutoSize = True
        Me.mseMultiProChk9.FlatAppearance.BorderSize = 0
        Me.mseMultiProChk9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseMultiProChk9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseMultiProChk9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseMultiProChk9.ForeColor = System.Drawing.Color.White
        Me.mseMultiProChk9.Location = New System.Drawing.Point(210, 295)
        Me.mseMultiProChk9.Name = "mseMultiProChk9"
        Me.mseMultiProChk9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mseMultiProChk9.Size = New System.Drawing.Size(37, 17)
        Me.mseMultiProChk9.TabIndex = 1770
        Me.mseMultiProChk9.Text = "AF:"
        Me.mseMultiProChk9.UseVisualStyleBackColor = True
        '
        'mseMultiProChk8
        '
        Me.mseMultiProChk8.AutoSize = True
        Me.mseMultiProChk8.FlatAppearance.BorderSize = 0
        Me.mseMultiProChk8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseMultiProChk8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseMultiProChk8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseMultiProChk8.ForeColor = System.Drawing.Color.White
        Me.mseMultiProChk8.Location = New System.Drawing.Point(210, 203)
        Me.mseMultiProChk8.Name = "mseMultiProChk8"
        Me.mseMultiProChk8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mseMultiProChk8.Size = New System.Drawing.Size(37, 17)
        Me.mseMultiProChk8.TabIndex = 1769
        Me.mseMultiProChk8.Text = "AF:"
        Me.mseMultiProChk8.UseVisualStyleBackColor = True
        '
        'mseMultiProChk7
        '
        Me.mseMultiProChk7.AutoSize = True
        Me.mseMultiProChk7.FlatAppearance.BorderSize = 0
        Me.mseMultiProChk7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseMultiProChk7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseMultiProChk7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseMultiProChk7.ForeColor = System.Drawing.Color.White
        Me.mseMultiProChk7.Location = New System.Drawing.Point(210, 110)
        Me.mseMultiProChk7.Name = "mseMultiProChk7"
        Me.mseMultiProChk7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mseMultiProChk7.Size = New System.Drawing.Size(37, 17)
        Me.mseMultiProChk7.TabIndex = 1768
        Me.mseMultiProChk7.Text = "AF:"
        Me.mseMultiProChk7.UseVisualStyleBackColor = True
        '
        'MsFmultiGoEjec2
        '
        Me.MsFmultiGoEjec2.BackColor = System.Drawing.Color.LawnGreen
        Me.MsFmultiGoEjec2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MsFmultiGoEjec2.FlatAppearance.BorderSize = 0
        Me.MsFmultiGoEjec2.Image = My.Resources.Resources.hand_point
        Me.MsFmultiGoEjec2.Location = New System.Drawing.Point(136, 469)
        Me.MsFmultiGoEjec2.Name = "MsFmultiGoEjec2"
        Me.MsFmultiGoEjec2.Size = New System.Drawing.Size(23, 23)
        Me.MsFmultiGoEjec2.TabIndex = 1767
        Me.MsFmultiGoEjec2.UseVisualStyleBackColor = False
        '
        'mseSelectAllActive2
        '
        Me.mseSelectAllActive2.BackColor = System.Drawing.Color.Transparent
        Me.mseSelectAllActive2.BackgroundImage = My.Resources.Resources.hand_point
        Me.mseSelectAllActive2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mseSelectAllActive2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.mseSelectAllActive2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.mseSelectAllActive2.FlatAppearance.BorderSize = 0
        Me.mseSelectAllActive2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseSelectAllActive2.Location = New System.Drawing.Point(218, 458)
        Me.mseSelectAllActive2.Name = "mseSelectAllActive2"
        Me.mseSelectAllActive2.Size = New System.Drawing.Size(15, 15)
        Me.mseSelectAllActive2.TabIndex = 1592
        Me.mseSelectAllActive2.UseVisualStyleBackColor = False
        '
        'mseMultiProChk6
        '
        Me.mseMultiProChk6.AutoSize = True
        Me.mseMultiProChk6.FlatAppearance.BorderSize = 0
        Me.mseMultiProChk6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.mseMultiProChk6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.mseMultiProChk6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mseMultiProChk6.ForeColor = System.Drawing.Color.White
        Me.mseMultiProChk6.Location = New System.Drawing.Point(210, 20)
        Me.mseMultiProChk6.Name = "mseMultiProChk6"
        Me.mseMultiProChk6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.mseMultiProChk6.Size = New System.Drawing.Size(37, 17)
        Me.mseMultiProChk6.TabIndex = 1766
        Me.mseMultiProChk6.Text = "AF:"
        Me.mseMultiProChk6.UseVisualStyleBackColor = True
        '
        'Label542
        '
        Me.Label542.AutoSize = True
        Me.Label542.BackColor = System.Drawing.Color.Transparent
        Me.Label542.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label542.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label542.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label542.ForeColor = System.Drawing.Color.White
        Me.Label542.Location = New System.Drawing.Point(86, 472)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(49, 15)
        Me.Label542.TabIndex = 1765
        Me.Label542.Text = "Execute:"
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch10b
        '
        Me.MmultFSearch10b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch10b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch10b.Location = New System.Drawing.Point(38, 437)
        Me.MmultFSearch10b.Name = "MmultFSearch10b"
        Me.MmultFSearch10b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch10b.TabIndex = 1764
        '
        'doMmultiSearch10
        '
        Me.doMmultiSearch10.AutoSize = True
        Me.doMmultiSearch10.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch10.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch10.Location = New System.Drawing.Point(4, 426)
        Me.doMmultiSearch10.Name = "doMmultiSearch10"
        Me.doMmultiSearch10.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch10.TabIndex = 1763
        Me.doMmultiSearch10.Text = "IT:"
        Me.doMmultiSearch10.UseVisualStyleBackColor = True
        '
        'MmultFSearch10a
        '
        Me.MmultFSearch10a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch10a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch10a.Location = New System.Drawing.Point(38, 412)
        Me.MmultFSearch10a.Name = "MmultFSearch10a"
        Me.MmultFSearch10a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch10a.TabIndex = 1762
        '
        'Label543
        '
        Me.Label543.AutoSize = True
        Me.Label543.BackColor = System.Drawing.Color.Transparent
        Me.Label543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label543.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label543.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label543.ForeColor = System.Drawing.Color.White
        Me.Label543.Location = New System.Drawing.Point(12, 387)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(24, 15)
        Me.Label543.TabIndex = 1761
        Me.Label543.Text = "10:"
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt10
        '
        Me.mouseActionOpt10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt10.Location = New System.Drawing.Point(38, 384)
        Me.mouseActionOpt10.MaxLength = 2
        Me.mouseActionOpt10.Name = "mouseActionOpt10"
        Me.mouseActionOpt10.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt10.TabIndex = 1760
        Me.mouseActionOpt10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosYMult10
        '
        Me.mousePosYMult10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult10.Location = New System.Drawing.Point(147, 384)
        Me.mousePosYMult10.MaxLength = 4
        Me.mousePosYMult10.Name = "mousePosYMult10"
        Me.mousePosYMult10.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult10.TabIndex = 1757
        Me.mousePosYMult10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosXMult10
        '
        Me.mousePosXMult10.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult10.Location = New System.Drawing.Point(87, 384)
        Me.mousePosXMult10.MaxLength = 4
        Me.mousePosXMult10.Name = "mousePosXMult10"
        Me.mousePosXMult10.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult10.TabIndex = 1756
        Me.mousePosXMult10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label544
        '
        Me.Label544.AutoSize = True
        Me.Label544.BackColor = System.Drawing.Color.Transparent
        Me.Label544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label544.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label544.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label544.ForeColor = System.Drawing.Color.White
        Me.Label544.Location = New System.Drawing.Point(67, 387)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(17, 15)
        Me.Label544.TabIndex = 1758
        Me.Label544.Text = "x:"
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label545
        '
        Me.Label545.AutoSize = True
        Me.Label545.BackColor = System.Drawing.Color.Transparent
        Me.Label545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label545.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label545.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label545.ForeColor = System.Drawing.Color.White
        Me.Label545.Location = New System.Drawing.Point(129, 387)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(17, 15)
        Me.Label545.TabIndex = 1759
        Me.Label545.Text = "y:"
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch9b
        '
        Me.MmultFSearch9b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch9b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch9b.Location = New System.Drawing.Point(38, 345)
        Me.MmultFSearch9b.Name = "MmultFSearch9b"
        Me.MmultFSearch9b.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch9b.TabIndex = 1755
        '
        'doMmultiSearch9
        '
        Me.doMmultiSearch9.AutoSize = True
        Me.doMmultiSearch9.FlatAppearance.BorderSize = 0
        Me.doMmultiSearch9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.doMmultiSearch9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.doMmultiSearch9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doMmultiSearch9.ForeColor = System.Drawing.Color.White
        Me.doMmultiSearch9.Location = New System.Drawing.Point(4, 333)
        Me.doMmultiSearch9.Name = "doMmultiSearch9"
        Me.doMmultiSearch9.Size = New System.Drawing.Size(33, 17)
        Me.doMmultiSearch9.TabIndex = 1754
        Me.doMmultiSearch9.Text = "IT:"
        Me.doMmultiSearch9.UseVisualStyleBackColor = True
        '
        'MmultFSearch9a
        '
        Me.MmultFSearch9a.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch9a.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MmultFSearch9a.Location = New System.Drawing.Point(38, 320)
        Me.MmultFSearch9a.Name = "MmultFSearch9a"
        Me.MmultFSearch9a.Size = New System.Drawing.Size(171, 21)
        Me.MmultFSearch9a.TabIndex = 1753
        '
        'Label546
        '
        Me.Label546.AutoSize = True
        Me.Label546.BackColor = System.Drawing.Color.Transparent
        Me.Label546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label546.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label546.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label546.ForeColor = System.Drawing.Color.White
        Me.Label546.Location = New System.Drawing.Point(18, 295)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(18, 15)
        Me.Label546.TabIndex = 1752
        Me.Label546.Text = "9:"
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mouseActionOpt9
        '
        Me.mouseActionOpt9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mouseActionOpt9.Location = New System.Drawing.Point(38, 292)
        Me.mouseActionOpt9.MaxLength = 2
        Me.mouseActionOpt9.Name = "mouseActionOpt9"
        Me.mouseActionOpt9.Size = New System.Drawing.Size(26, 22)
        Me.mouseActionOpt9.TabIndex = 1751
        Me.mouseActionOpt9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosYMult9
        '
        Me.mousePosYMult9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosYMult9.Location = New System.Drawing.Point(147, 292)
        Me.mousePosYMult9.MaxLength = 4
        Me.mousePosYMult9.Name = "mousePosYMult9"
        Me.mousePosYMult9.Size = New System.Drawing.Size(39, 22)
        Me.mousePosYMult9.TabIndex = 1748
        Me.mousePosYMult9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'mousePosXMult9
        '
        Me.mousePosXMult9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mousePosXMult9.Location = New System.Drawing.Point(87, 292)
        Me.mousePosXMult9.MaxLength = 4
        Me.mousePosXMult9.Name = "mousePosXMult9"
        Me.mousePosXMult9.Size = New System.Drawing.Size(39, 22)
        Me.mousePosXMult9.TabIndex = 1747
        Me.mousePosXMult9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label547
        '
        Me.Label547.AutoSize = True
        Me.Label547.BackColor = System.Drawing.Color.Transparent
        Me.Label547.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label547.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label547.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label547.ForeColor = System.Drawing.Color.White
        Me.Label547.Location = New System.Drawing.Point(67, 295)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(17, 15)
        Me.Label547.TabIndex = 1749
        Me.Label547.Text = "x:"
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label548
        '
        Me.Label548.AutoSize = True
        Me.Label548.BackColor = System.Drawing.Color.Transparent
        Me.Label548.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label548.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label548.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label548.ForeColor = System.Drawing.Color.White
        Me.Label548.Location = New System.Drawing.Point(129, 295)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(17, 15)
        Me.Label548.TabIndex = 1750
        Me.Label548.Text = "y:"
        Me.Label548.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MmultFSearch8b
        '
        Me.MmultFSearch8b.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.MmultFSearch8b.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub


End Class
