Partial Class coordinates
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Location = New System.Drawing.Point(218, 458)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(15, 15)
        Me.Button12.TabIndex = 1592
        Me.Button12.UseVisualStyleBackColor = False
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.FlatAppearance.BorderSize = 0
        Me.CheckBox18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBox18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox18.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox18.ForeColor = System.Drawing.Color.White
        Me.CheckBox18.Location = New System.Drawing.Point(210, 20)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox18.Size = New System.Drawing.Size(37, 17)
        Me.CheckBox18.TabIndex = 1766
        Me.CheckBox18.Text = "AF:"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label280.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label280.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.White
        Me.Label280.Location = New System.Drawing.Point(86, 472)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(49, 15)
        Me.Label280.TabIndex = 1765
        Me.Label280.Text = "Execute:"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox37.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(38, 437)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(171, 21)
        Me.TextBox37.TabIndex = 1764
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.FlatAppearance.BorderSize = 0
        Me.CheckBox19.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBox19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox19.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.ForeColor = System.Drawing.Color.White
        Me.CheckBox19.Location = New System.Drawing.Point(4, 426)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(33, 17)
        Me.CheckBox19.TabIndex = 1763
        Me.CheckBox19.Text = "IT:"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox38.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(38, 412)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(171, 21)
        Me.TextBox38.TabIndex = 1762
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label281.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label281.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.White
        Me.Label281.Location = New System.Drawing.Point(12, 387)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(24, 15)
        Me.Label281.TabIndex = 1761
        Me.Label281.Text = "10:"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(38, 384)
        Me.TextBox39.MaxLength = 2
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(26, 22)
        Me.TextBox39.TabIndex = 1760
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(147, 384)
        Me.TextBox40.MaxLength = 4
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(39, 22)
        Me.TextBox40.TabIndex = 1757
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox41
        '
        Me.TextBox41.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(87, 384)
        Me.TextBox41.MaxLength = 4
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(39, 22)
        Me.TextBox41.TabIndex = 1756
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label282.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label282.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.White
        Me.Label282.Location = New System.Drawing.Point(67, 387)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(17, 15)
        Me.Label282.TabIndex = 1758
        Me.Label282.Text = "x:"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label283.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label283.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.White
        Me.Label283.Location = New System.Drawing.Point(129, 387)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(17, 15)
        Me.Label283.TabIndex = 1759
        Me.Label283.Text = "y:"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox42.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox42.Location = New System.Drawing.Point(38, 345)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(171, 21)
        Me.TextBox42.TabIndex = 1755
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.FlatAppearance.BorderSize = 0
        Me.CheckBox20.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBox20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox20.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox20.ForeColor = System.Drawing.Color.White
        Me.CheckBox20.Location = New System.Drawing.Point(4, 333)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(33, 17)
        Me.CheckBox20.TabIndex = 1754
        Me.CheckBox20.Text = "IT:"
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox43.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox43.Location = New System.Drawing.Point(38, 320)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(171, 21)
        Me.TextBox43.TabIndex = 1753
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.BackColor = System.Drawing.Color.Transparent
        Me.Label284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label284.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label284.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.White
        Me.Label284.Location = New System.Drawing.Point(18, 295)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(18, 15)
        Me.Label284.TabIndex = 1752
        Me.Label284.Text = "9:"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox44
        '
        Me.TextBox44.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox44.Location = New System.Drawing.Point(38, 292)
        Me.TextBox44.MaxLength = 2
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(26, 22)
        Me.TextBox44.TabIndex = 1751
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox45
        '
        Me.TextBox45.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox45.Location = New System.Drawing.Point(147, 292)
        Me.TextBox45.MaxLength = 4
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(39, 22)
        Me.TextBox45.TabIndex = 1748
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox46
        '
        Me.TextBox46.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox46.Location = New System.Drawing.Point(87, 292)
        Me.TextBox46.MaxLength = 4
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(39, 22)
        Me.TextBox46.TabIndex = 1747
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.BackColor = System.Drawing.Color.Transparent
        Me.Label285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label285.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label285.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.White
        Me.Label285.Location = New System.Drawing.Point(67, 295)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(17, 15)
        Me.Label285.TabIndex = 1749
        Me.Label285.Text = "x:"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.BackColor = System.Drawing.Color.Transparent
        Me.Label286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label286.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label286.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.White
        Me.Label286.Location = New System.Drawing.Point(129, 295)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(17, 15)
        Me.Label286.TabIndex = 1750
        Me.Label286.Text = "y:"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox47
        '
        Me.TextBox47.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox47.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox47.Location = New System.Drawing.Point(38, 253)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(171, 21)
        Me.TextBox47.TabIndex = 1746
        '
        'CheckBox21
        '
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.FlatAppearance.BorderSize = 0
        Me.CheckBox21.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBox21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox21.ForeColor = System.Drawing.Color.White
        Me.CheckBox21.Location = New System.Drawing.Point(4, 241)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(33, 17)
        Me.CheckBox21.TabIndex = 1745
        Me.CheckBox21.Text = "IT:"
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox48.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox48.Location = New System.Drawing.Point(38, 228)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(171, 21)
        Me.TextBox48.TabIndex = 1744
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label287.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label287.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.White
        Me.Label287.Location = New System.Drawing.Point(18, 203)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(18, 15)
        Me.Label287.TabIndex = 1743
        Me.Label287.Text = "8:"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox49
        '
        Me.TextBox49.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox49.Location = New System.Drawing.Point(38, 200)
        Me.TextBox49.MaxLength = 2
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(26, 22)
        Me.TextBox49.TabIndex = 1742
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox50
        '
        Me.TextBox50.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox50.Location = New System.Drawing.Point(147, 200)
        Me.TextBox50.MaxLength = 4
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(39, 22)
        Me.TextBox50.TabIndex = 1739
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox51
        '
        Me.TextBox51.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox51.Location = New System.Drawing.Point(87, 200)
        Me.TextBox51.MaxLength = 4
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(39, 22)
        Me.TextBox51.TabIndex = 1738
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label288.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label288.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.White
        Me.Label288.Location = New System.Drawing.Point(67, 203)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(17, 15)
        Me.Label288.TabIndex = 1740
        Me.Label288.Text = "x:"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.BackColor = System.Drawing.Color.Transparent
        Me.Label289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label289.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label289.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.White
        Me.Label289.Location = New System.Drawing.Point(129, 203)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(17, 15)
        Me.Label289.TabIndex = 1741
        Me.Label289.Text = "y:"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox52.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox52.Location = New System.Drawing.Point(39, 160)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(171, 21)
        Me.TextBox52.TabIndex = 1737
        '
        'CheckBox22
        '
        Me.CheckBox22.AutoSize = True
        Me.CheckBox22.FlatAppearance.BorderSize = 0
        Me.CheckBox22.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBox22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox22.ForeColor = System.Drawing.Color.White
        Me.CheckBox22.Location = New System.Drawing.Point(5, 149)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(33, 17)
        Me.CheckBox22.TabIndex = 1736
        Me.CheckBox22.Text = "IT:"
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'TextBox53
        '
        Me.TextBox53.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox53.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox53.Location = New System.Drawing.Point(39, 135)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(171, 21)
        Me.TextBox53.TabIndex = 1735
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.BackColor = System.Drawing.Color.Transparent
        Me.Label290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label290.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label290.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.White
        Me.Label290.Location = New System.Drawing.Point(19, 110)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(18, 15)
        Me.Label290.TabIndex = 1734
        Me.Label290.Text = "7:"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox54
        '
        Me.TextBox54.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox54.Location = New System.Drawing.Point(39, 107)
        Me.TextBox54.MaxLength = 2
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(26, 22)
        Me.TextBox54.TabIndex = 1733
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox55
        '
        Me.TextBox55.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox55.Location = New System.Drawing.Point(148, 107)
        Me.TextBox55.MaxLength = 4
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(39, 22)
        Me.TextBox55.TabIndex = 1730
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox56
        '
        Me.TextBox56.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox56.Location = New System.Drawing.Point(88, 107)
        Me.TextBox56.MaxLength = 4
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(39, 22)
        Me.TextBox56.TabIndex = 1729
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.BackColor = System.Drawing.Color.Transparent
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label291.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label291.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.White
        Me.Label291.Location = New System.Drawing.Point(68, 110)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(17, 15)
        Me.Label291.TabIndex = 1731
        Me.Label291.Text = "x:"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.BackColor = System.Drawing.Color.Transparent
        Me.Label292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label292.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label292.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.White
        Me.Label292.Location = New System.Drawing.Point(130, 110)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(17, 15)
        Me.Label292.TabIndex = 1732
        Me.Label292.Text = "y:"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox57.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.Location = New System.Drawing.Point(39, 70)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(171, 21)
        Me.TextBox57.TabIndex = 1728
        '
        'CheckBox23
        '
        Me.CheckBox23.AutoSize = True
        Me.CheckBox23.FlatAppearance.BorderSize = 0
        Me.CheckBox23.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBox23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox23.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox23.ForeColor = System.Drawing.Color.White
        Me.CheckBox23.Location = New System.Drawing.Point(5, 60)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(33, 17)
        Me.CheckBox23.TabIndex = 1727
        Me.CheckBox23.Text = "IT:"
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TextBox58.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.Location = New System.Drawing.Point(39, 45)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(171, 21)
        Me.TextBox58.TabIndex = 1726
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.BackColor = System.Drawing.Color.Transparent
        Me.Label293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label293.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label293.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.White
        Me.Label293.Location = New System.Drawing.Point(19, 20)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(18, 15)
        Me.Label293.TabIndex = 1725
        Me.Label293.Text = "6:"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox59
        '
        Me.TextBox59.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.Location = New System.Drawing.Point(39, 17)
        Me.TextBox59.MaxLength = 2
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(26, 22)
        Me.TextBox59.TabIndex = 1724
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox60
        '
        Me.TextBox60.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.Location = New System.Drawing.Point(148, 17)
        Me.TextBox60.MaxLength = 4
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(39, 22)
        Me.TextBox60.TabIndex = 1721
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox61
        '
        Me.TextBox61.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox61.Location = New System.Drawing.Point(88, 17)
        Me.TextBox61.MaxLength = 4
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(39, 22)
        Me.TextBox61.TabIndex = 1720
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.BackColor = System.Drawing.Color.Transparent
        Me.Label294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label294.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label294.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.White
        Me.Label294.Location = New System.Drawing.Point(68, 20)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(17, 15)
        Me.Label294.TabIndex = 1722
        Me.Label294.Text = "x:"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.BackColor = System.Drawing.Color.Transparent
        Me.Label295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label295.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label295.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.White
        Me.Label295.Location = New System.Drawing.Point(130, 20)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(17, 15)
        Me.Label295.TabIndex = 1723
        Me.Label295.Text = "y:"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label242.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.White
        Me.Label242.Location = New System.Drawing.Point(391, 32)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(15, 15)
        Me.Label242.TabIndex = 2008
        Me.Label242.Text = "1"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label241.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.ForeColor = System.Drawing.Color.White
        Me.Label241.Location = New System.Drawing.Point(391, 51)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(15, 15)
        Me.Label241.TabIndex = 2009
        Me.Label241.Text = "2"
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label240.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.White
        Me.Label240.Location = New System.Drawing.Point(391, 70)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(15, 15)
        Me.Label240.TabIndex = 2010
        Me.Label240.Text = "3"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label239.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.White
        Me.Label239.Location = New System.Drawing.Point(391, 89)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(15, 15)
        Me.Label239.TabIndex = 2011
        Me.Label239.Text = "4"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label238.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.White
        Me.Label238.Location = New System.Drawing.Point(391, 108)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(15, 15)
        Me.Label238.TabIndex = 2012
        Me.Label238.Text = "5"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label237.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.White
        Me.Label237.Location = New System.Drawing.Point(391, 127)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(15, 15)
        Me.Label237.TabIndex = 2013
        Me.Label237.Text = "6"
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.BackColor = System.Drawing.Color.Transparent
        Me.Label236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label236.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.White
        Me.Label236.Location = New System.Drawing.Point(391, 146)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(15, 15)
        Me.Label236.TabIndex = 2014
        Me.Label236.Text = "7"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.BackColor = System.Drawing.Color.Transparent
        Me.Label235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label235.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.White
        Me.Label235.Location = New System.Drawing.Point(391, 165)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(15, 15)
        Me.Label235.TabIndex = 2015
        Me.Label235.Text = "8"
        '
        'FPx1
        '
        Me.FPx1.BackColor = System.Drawing.Color.DimGray
        Me.FPx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPx1.ForeColor = System.Drawing.Color.Black
        Me.FPx1.Location = New System.Drawing.Point(218, 32)
        Me.FPx1.MaxLength = 4
        Me.FPx1.Name = "FPx1"
        Me.FPx1.Size = New System.Drawing.Size(37, 18)
        Me.FPx1.TabIndex = 2034
        Me.FPx1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPx1, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que" & _
                " deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPx1.Visible = False
        '
        'FPx2
        '
        Me.FPx2.BackColor = System.Drawing.Color.DimGray
        Me.FPx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPx2.ForeColor = System.Drawing.Color.Black
        Me.FPx2.Location = New System.Drawing.Point(218, 51)
        Me.FPx2.MaxLength = 4
        Me.FPx2.Name = "FPx2"
        Me.FPx2.Size = New System.Drawing.Size(37, 18)
        Me.FPx2.TabIndex = 2035
        Me.FPx2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPx2, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que" & _
                " deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPx2.Visible = False
        '
        'FPx3
        '
        Me.FPx3.BackColor = System.Drawing.Color.DimGray
        Me.FPx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPx3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPx3.ForeColor = System.Drawing.Color.Black
        Me.FPx3.Location = New System.Drawing.Point(218, 70)
        Me.FPx3.MaxLength = 4
        Me.FPx3.Name = "FPx3"
        Me.FPx3.Size = New System.Drawing.Size(37, 18)
        Me.FPx3.TabIndex = 2036
        Me.FPx3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPx3, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que" & _
                " deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPx3.Visible = False
        '
        'FPx4
        '
        Me.FPx4.BackColor = System.Drawing.Color.DimGray
        Me.FPx4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPx4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPx4.ForeColor = System.Drawing.Color.Black
        Me.FPx4.Location = New System.Drawing.Point(218, 89)
        Me.FPx4.MaxLength = 4
        Me.FPx4.Name = "FPx4"
        Me.FPx4.Size = New System.Drawing.Size(37, 18)
        Me.FPx4.TabIndex = 2037
        Me.FPx4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPx4, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que" & _
                " deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPx4.Visible = False
        '
        'FPx5
        '
        Me.FPx5.BackColor = System.Drawing.Color.DimGray
        Me.FPx5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPx5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPx5.ForeColor = System.Drawing.Color.Black
        Me.FPx5.Location = New System.Drawing.Point(218, 108)
        Me.FPx5.MaxLength = 4
        Me.FPx5.Name = "FPx5"
        Me.FPx5.Size = New System.Drawing.Size(37, 18)
        Me.FPx5.TabIndex = 2038
        Me.FPx5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPx5, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que" & _
                " deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPx5.Visible = False
        '
        'FPx6
        '
        Me.FPx6.BackColor = System.Drawing.Color.DimGray
        Me.FPx6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPx6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPx6.ForeColor = System.Drawing.Color.Black
        Me.FPx6.Location = New System.Drawing.Point(218, 127)
        Me.FPx6.MaxLength = 4
        Me.FPx6.Name = "FPx6"
        Me.FPx6.Size = New System.Drawing.Size(37, 18)
        Me.FPx6.TabIndex = 2039
        Me.FPx6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPx6, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que" & _
                " deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPx6.Visible = False
        '
        'FPx7
        '
        Me.FPx7.BackColor = System.Drawing.Color.DimGray
        Me.FPx7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPx7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPx7.ForeColor = System.Drawing.Color.Black
        Me.FPx7.Location = New System.Drawing.Point(218, 146)
        Me.FPx7.MaxLength = 4
        Me.FPx7.Name = "FPx7"
        Me.FPx7.Size = New System.Drawing.Size(37, 18)
        Me.FPx7.TabIndex = 2040
        Me.FPx7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPx7, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que" & _
                " deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPx7.Visible = False
        '
        'FPx8
        '
        Me.FPx8.BackColor = System.Drawing.Color.DimGray
        Me.FPx8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FPx8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPx8.ForeColor = System.Drawing.Color.Black
        Me.FPx8.Location = New System.Drawing.Point(218, 165)
        Me.FPx8.MaxLength = 4
        Me.FPx8.Name = "FPx8"
        Me.FPx8.Size = New System.Drawing.Size(37, 18)
        Me.FPx8.TabIndex = 2041
        Me.FPx8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.FPx8, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que" & _
                " deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FPx8.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Test)
        Me.GroupBox1.Controls.Add(Me.CoodMinim)
        Me.GroupBox1.Controls.Add(Me.stopMfuctimer)
        Me.GroupBox1.Controls.Add(Me.srtMfuncTimer)
        Me.GroupBox1.Controls.Add(Me.CoordClosing)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 593)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(649, 38)
        Me.GroupBox1.TabIndex = 2082
        Me.GroupBox1.TabStop = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Transparent
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Image = My.Resources.Resources.control_play
        Me.Button13.Location = New System.Drawing.Point(131, 16)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(18, 17)
        Me.Button13.TabIndex = 2036
        Me.ToolTip1.SetToolTip(Me.Button13, "Start the Picture and Video Frames locations and size application." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Comenzar la aplicación de" & _
                        "l localizador y tamaños" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los Marcos de las F" & _
                        "otografías y Video.")
        Me.Button13.UseVisualStyleBackColor = False
        Me.Button13.Visible = False
        '
        'Test
        '
        Me.Test.AutoSize = True
        Me.Test.ForeColor = System.Drawing.Color.White
        Me.Test.Location = New System.Drawing.Point(100, 16)
        Me.Test.Name = "Test"
        Me.Test.Size = New System.Drawing.Size(27, 14)
        Me.Test.TabIndex = 2035
        Me.Test.Text = "Test"
        Me.Test.Visible = False
        '
        'CoodMinim
        '
        Me.CoodMinim.BackColor = System.Drawing.Color.Transparent
        Me.CoodMinim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CoodMinim.FlatAppearance.BorderSize = 0
        Me.CoodMinim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CoodMinim.Image = My.Resources.Resources.minus
        Me.CoodMinim.Location = New System.Drawing.Point(3, 14)
        Me.CoodMinim.Name = "CoodMinim"
        Me.CoodMinim.Size = New System.Drawing.Size(18, 17)
        Me.CoodMinim.TabIndex = 2032
        Me.ToolTip1.SetToolTip(Me.CoodMinim, "Start the Picture and Video Frames locations and size application." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Comenzar la aplicación de" & _
                        "l localizador y tamaños" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los Marcos de las F" & _
                        "otografías y Video.")
        Me.CoodMinim.UseVisualStyleBackColor = False
        '
        'stopMfuctimer
        '
        Me.stopMfuctimer.BackColor = System.Drawing.Color.Transparent
        Me.stopMfuctimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopMfuctimer.FlatAppearance.BorderSize = 0
        Me.stopMfuctimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.stopMfuctimer.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.stopMfuctimer.Image = My.Resources.Resources.control_stop
        Me.stopMfuctimer.Location = New System.Drawing.Point(303, 15)
        Me.stopMfuctimer.Name = "stopMfuctimer"
        Me.stopMfuctimer.Size = New System.Drawing.Size(18, 17)
        Me.stopMfuctimer.TabIndex = 1662
        Me.ToolTip1.SetToolTip(Me.stopMfuctimer, "Stop the Picture, Video and Text Frames Locations and Size application." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Deten" & _
                        "er la aplicación del Loc" & _
                        "alizador y Tamaños de los Marcos de las Fotografías, Videos y Textos.." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.stopMfuctimer.UseVisualStyleBackColor = False
        '
        'srtMfuncTimer
        '
        Me.srtMfuncTimer.BackColor = System.Drawing.Color.Transparent
        Me.srtMfuncTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.srtMfuncTimer.FlatAppearance.BorderSize = 0
        Me.srtMfuncTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srtMfuncTimer.Image = My.Resources.Resources.control_play
        Me.srtMfuncTimer.Location = New System.Drawing.Point(327, 15)
        Me.srtMfuncTimer.Name = "srtMfuncTimer"
        Me.srtMfuncTimer.Size = New System.Drawing.Size(18, 17)
        Me.srtMfuncTimer.TabIndex = 1661
        Me.ToolTip1.SetToolTip(Me.srtMfuncTimer, "Start the Picture, Video and Text Frames Locations and Size application." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Comen" & _
                        "zar la aplicación del Lo" & _
                        "calizador y Tamaños de los Marcos de las Fotografías, Videos y Textos..")
        Me.srtMfuncTimer.UseVisualStyleBackColor = False
        '
        'CoordClosing
        '
        Me.CoordClosing.BackColor = System.Drawing.Color.Transparent
        Me.CoordClosing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CoordClosing.FlatAppearance.BorderSize = 0
        Me.CoordClosing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CoordClosing.Image = My.Resources.Resources.power_off
        Me.CoordClosing.Location = New System.Drawing.Point(621, 14)
        Me.CoordClosing.Name = "CoordClosing"
        Me.CoordClosing.Size = New System.Drawing.Size(18, 17)
        Me.CoordClosing.TabIndex = 2033
        Me.ToolTip1.SetToolTip(Me.CoordClosing, "Start the Picture and Video Frames locations and size application." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Comenzar la aplicación de" & _
                        "l localizador y tamaños" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los Marcos de las F" & _
                        "otografías y Video.")
        Me.CoordClosing.UseVisualStyleBackColor = False
        '
        'Timer142
        '
        Me.Timer142.Interval = 1000
        '
        'coordinates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(671, 639)
        Me.Controls.Add(Me.SearchPGroupbox)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "coordinates"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FRAMES LOCATIONS AND SIZES"
        Me.ToolTip1.SetToolTip(Me, "Frames Locations and Sizes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Localizaciones y Tamaños de los Marcos.")
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.SearchPGroupbox.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl6.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
