Partial Class PlayerControl
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        SenderGroupBoxn.Dock = System.Windows.Forms.DockStyle.Fill
        SenderGroupBoxn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SenderGroupBoxn.FormattingEnabled = True
        SenderGroupBoxn.Location = New System.Drawing.Point(3, 16)
        SenderGroupBoxn.Name = "SenderGroupBoxn"
        SenderGroupBoxn.RightToLeft = System.Windows.Forms.RightToLeft.No
        SenderGroupBoxn.Size = New System.Drawing.Size(84, 116)
        SenderGroupBoxn.TabIndex = 1627
        '
        'GroupBox13
        '
        GroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox13.Controls.Add(Me.SenderGroupBoxo)
        GroupBox13.ForeColor = System.Drawing.Color.White
        GroupBox13.Location = New System.Drawing.Point(582, 289)
        GroupBox13.Name = "GroupBox13"
        GroupBox13.Size = New System.Drawing.Size(90, 135)
        GroupBox13.TabIndex = 1674
        GroupBox13.TabStop = False
        '
        'SenderGroupBoxo
        '
        Me.SenderGroupBoxo.AllowDrop = True
        Me.SenderGroupBoxo.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxo.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxo.FormattingEnabled = True
        Me.SenderGroupBoxo.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxo.Name = "SenderGroupBoxo"
        Me.SenderGroupBoxo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxo.Size = New System.Drawing.Size(84, 116)
        Me.SenderGroupBoxo.TabIndex = 1627
        '
        'GroupBox18
        '
        GroupBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox18.Controls.Add(Me.SenderGroupBoxp)
        GroupBox18.ForeColor = System.Drawing.Color.White
        GroupBox18.Location = New System.Drawing.Point(678, 289)
        GroupBox18.Name = "GroupBox18"
        GroupBox18.Size = New System.Drawing.Size(90, 135)
        GroupBox18.TabIndex = 1674
        GroupBox18.TabStop = False
        '
        'SenderGroupBoxp
        '
        Me.SenderGroupBoxp.AllowDrop = True
        Me.SenderGroupBoxp.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxp.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxp.FormattingEnabled = True
        Me.SenderGroupBoxp.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxp.Name = "SenderGroupBoxp"
        Me.SenderGroupBoxp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxp.Size = New System.Drawing.Size(84, 116)
        Me.SenderGroupBoxp.TabIndex = 1627
        '
        'GroupBox23
        '
        GroupBox23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox23.Controls.Add(Me.SenderGroupBoxq)
        GroupBox23.ForeColor = System.Drawing.Color.White
        GroupBox23.Location = New System.Drawing.Point(774, 289)
        GroupBox23.Name = "GroupBox23"
        GroupBox23.Size = New System.Drawing.Size(90, 135)
        GroupBox23.TabIndex = 1674
        GroupBox23.TabStop = False
        '
        'SenderGroupBoxq
        '
        Me.SenderGroupBoxq.AllowDrop = True
        Me.SenderGroupBoxq.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxq.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxq.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxq.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxq.FormattingEnabled = True
        Me.SenderGroupBoxq.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxq.Name = "SenderGroupBoxq"
        Me.SenderGroupBoxq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxq.Size = New System.Drawing.Size(84, 116)
        Me.SenderGroupBoxq.TabIndex = 1627
        '
        'GroupBox24
        '
        GroupBox24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox24.Controls.Add(Me.SenderGroupBoxr)
        GroupBox24.ForeColor = System.Drawing.Color.White
        GroupBox24.Location = New System.Drawing.Point(6, 469)
        GroupBox24.Name = "GroupBox24"
        GroupBox24.Size = New System.Drawing.Size(90, 58)
        GroupBox24.TabIndex = 1674
        GroupBox24.TabStop = False
        '
        'SenderGroupBoxr
        '
        Me.SenderGroupBoxr.AllowDrop = True
        Me.SenderGroupBoxr.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxr.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxr.FormattingEnabled = True
        Me.SenderGroupBoxr.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxr.Name = "SenderGroupBoxr"
        Me.SenderGroupBoxr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxr.Size = New System.Drawing.Size(84, 39)
        Me.SenderGroupBoxr.TabIndex = 1627
        '
        'GroupBox25
        '
        GroupBox25.Controls.Add(Me.PiclistboxLbQtyn)
        GroupBox25.Controls.Add(Me.Label1)
        GroupBox25.ForeColor = System.Drawing.Color.White
        GroupBox25.Location = New System.Drawing.Point(486, 430)
        GroupBox25.Name = "GroupBox25"
        GroupBox25.Size = New System.Drawing.Size(90, 34)
        GroupBox25.TabIndex = 1683
        GroupBox25.TabStop = False
        '
        'PiclistboxLbQtyn
        '
        Me.PiclistboxLbQtyn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyn.AutoSize = True
        Me.PiclistboxLbQtyn.Location = New System.Drawing.Point(38, 15)
        Me.PiclistboxLbQtyn.Name = "PiclistboxLbQtyn"
        Me.PiclistboxLbQtyn.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyn.TabIndex = 102
        Me.PiclistboxLbQtyn.Text = "0"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "0"
        '
        'GroupBox26
        '
        GroupBox26.Controls.Add(Me.PiclistboxLbQtym)
        GroupBox26.Controls.Add(Me.Label3)
        GroupBox26.ForeColor = System.Drawing.Color.White
        GroupBox26.Location = New System.Drawing.Point(390, 430)
        GroupBox26.Name = "GroupBox26"
        GroupBox26.Size = New System.Drawing.Size(90, 34)
        GroupBox26.TabIndex = 1685
        GroupBox26.TabStop = False
        '
        'PiclistboxLbQtym
        '
        Me.PiclistboxLbQtym.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtym.AutoSize = True
        Me.PiclistboxLbQtym.Location = New System.Drawing.Point(38, 15)
        Me.PiclistboxLbQtym.Name = "PiclistboxLbQtym"
        Me.PiclistboxLbQtym.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtym.TabIndex = 102
        Me.PiclistboxLbQtym.Text = "0"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "0"
        '
        'GroupBox27
        '
        GroupBox27.Controls.Add(Me.PiclistboxLbQtyq)
        GroupBox27.Controls.Add(Me.Label4)
        GroupBox27.ForeColor = System.Drawing.Color.White
        GroupBox27.Location = New System.Drawing.Point(777, 430)
        GroupBox27.Name = "GroupBox27"
        GroupBox27.Size = New System.Drawing.Size(87, 34)
        GroupBox27.TabIndex = 1688
        GroupBox27.TabStop = False
        '
        'PiclistboxLbQtyq
        '
        Me.PiclistboxLbQtyq.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyq.AutoSize = True
        Me.PiclistboxLbQtyq.Location = New System.Drawing.Point(36, 15)
        Me.PiclistboxLbQtyq.Name = "PiclistboxLbQtyq"
        Me.PiclistboxLbQtyq.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyq.TabIndex = 102
        Me.PiclistboxLbQtyq.Text = "0"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 102
        Me.Label4.Text = "0"
        '
        'GroupBox28
        '
        GroupBox28.Controls.Add(Me.PiclistboxLbQtyl)
        GroupBox28.Controls.Add(Me.Label5)
        GroupBox28.ForeColor = System.Drawing.Color.White
        GroupBox28.Location = New System.Drawing.Point(297, 430)
        GroupBox28.Name = "GroupBox28"
        GroupBox28.Size = New System.Drawing.Size(87, 34)
        GroupBox28.TabIndex = 1684
        GroupBox28.TabStop = False
        '
        'PiclistboxLbQtyl
        '
        Me.PiclistboxLbQtyl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyl.AutoSize = True
        Me.PiclistboxLbQtyl.Location = New System.Drawing.Point(36, 15)
        Me.PiclistboxLbQtyl.Name = "PiclistboxLbQtyl"
        Me.PiclistboxLbQtyl.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyl.TabIndex = 102
        Me.PiclistboxLbQtyl.Text = "0"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "0"
        '
        'GroupBox29
        '
        GroupBox29.Controls.Add(Me.PiclistboxLbQtyp)
        GroupBox29.Controls.Add(Me.Label6)
        GroupBox29.ForeColor = System.Drawing.Color.White
        GroupBox29.Location = New System.Drawing.Point(678, 430)
        GroupBox29.Name = "GroupBox29"
        GroupBox29.Size = New System.Drawing.Size(90, 34)
        GroupBox29.TabIndex = 1687
        GroupBox29.TabStop = False
        '
        'PiclistboxLbQtyp
        '
        Me.PiclistboxLbQtyp.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyp.AutoSize = True
        Me.PiclistboxLbQtyp.Location = New System.Drawing.Point(38, 15)
        Me.PiclistboxLbQtyp.Name = "PiclistboxLbQtyp"
        Me.PiclistboxLbQtyp.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyp.TabIndex = 102
        Me.PiclistboxLbQtyp.Text = "0"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 102
        Me.Label6.Text = "0"
        '
        'GroupBox30
        '
        GroupBox30.Controls.Add(Me.PiclistboxLbQtyk)
        GroupBox30.Controls.Add(Me.Label7)
        GroupBox30.ForeColor = System.Drawing.Color.White
        GroupBox30.Location = New System.Drawing.Point(198, 430)
        GroupBox30.Name = "GroupBox30"
        GroupBox30.Size = New System.Drawing.Size(90, 34)
        GroupBox30.TabIndex = 1682
        GroupBox30.TabStop = False
        '
        'PiclistboxLbQtyk
        '
        Me.PiclistboxLbQtyk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyk.AutoSize = True
        Me.PiclistboxLbQtyk.Location = New System.Drawing.Point(38, 15)
        Me.PiclistboxLbQtyk.Name = "PiclistboxLbQtyk"
        Me.PiclistboxLbQtyk.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyk.TabIndex = 102
        Me.PiclistboxLbQtyk.Text = "0"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 102
        Me.Label7.Text = "0"
        '
        'GroupBox31
        '
        GroupBox31.Controls.Add(Me.PiclistboxLbQtyo)
        GroupBox31.Controls.Add(Me.Label8)
        GroupBox31.ForeColor = System.Drawing.Color.White
        GroupBox31.Location = New System.Drawing.Point(582, 430)
        GroupBox31.Name = "GroupBox31"
        GroupBox31.Size = New System.Drawing.Size(90, 34)
        GroupBox31.TabIndex = 1686
        GroupBox31.TabStop = False
        '
        'PiclistboxLbQtyo
        '
        Me.PiclistboxLbQtyo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyo.AutoSize = True
        Me.PiclistboxLbQtyo.Location = New System.Drawing.Point(38, 15)
        Me.PiclistboxLbQtyo.Name = "PiclistboxLbQtyo"
        Me.PiclistboxLbQtyo.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyo.TabIndex = 102
        Me.PiclistboxLbQtyo.Text = "0"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 102
        Me.Label8.Text = "0"
        '
        'GroupBox32
        '
        GroupBox32.Controls.Add(Me.PiclistboxLbQtyj)
        GroupBox32.Controls.Add(Me.Label9)
        GroupBox32.ForeColor = System.Drawing.Color.White
        GroupBox32.Location = New System.Drawing.Point(105, 430)
        GroupBox32.Name = "GroupBox32"
        GroupBox32.Size = New System.Drawing.Size(88, 34)
        GroupBox32.TabIndex = 1681
        GroupBox32.TabStop = False
        '
        'PiclistboxLbQtyj
        '
        Me.PiclistboxLbQtyj.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyj.AutoSize = True
        Me.PiclistboxLbQtyj.Location = New System.Drawing.Point(37, 15)
        Me.PiclistboxLbQtyj.Name = "PiclistboxLbQtyj"
        Me.PiclistboxLbQtyj.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyj.TabIndex = 102
        Me.PiclistboxLbQtyj.Text = "0"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 102
        Me.Label9.Text = "0"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.PiclistboxLbQtyr)
        Me.GroupBox33.Controls.Add(Me.Label10)
        Me.GroupBox33.ForeColor = System.Drawing.Color.White
        Me.GroupBox33.Location = New System.Drawing.Point(6, 534)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(87, 26)
        Me.GroupBox33.TabIndex = 1689
        Me.GroupBox33.TabStop = False
        '
        'PiclistboxLbQtyr
        '
        Me.PiclistboxLbQtyr.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtyr.AutoSize = True
        Me.PiclistboxLbQtyr.Location = New System.Drawing.Point(36, 11)
        Me.PiclistboxLbQtyr.Name = "PiclistboxLbQtyr"
        Me.PiclistboxLbQtyr.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtyr.TabIndex = 102
        Me.PiclistboxLbQtyr.Text = "0"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 102
        Me.Label10.Text = "0"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.PiclistboxLbQtys)
        Me.GroupBox34.ForeColor = System.Drawing.Color.White
        Me.GroupBox34.Location = New System.Drawing.Point(102, 534)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(90, 26)
        Me.GroupBox34.TabIndex = 1691
        Me.GroupBox34.TabStop = False
        '
        'PiclistboxLbQtys
        '
        Me.PiclistboxLbQtys.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQtys.AutoSize = True
        Me.PiclistboxLbQtys.Location = New System.Drawing.Point(38, 11)
        Me.PiclistboxLbQtys.Name = "PiclistboxLbQtys"
        Me.PiclistboxLbQtys.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQtys.TabIndex = 102
        Me.PiclistboxLbQtys.Text = "0"
        '
        'GroupBox35
        '
        Me.GroupBox35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox35.Controls.Add(Me.SenderGroupBoxs)
        Me.GroupBox35.ForeColor = System.Drawing.Color.White
        Me.GroupBox35.Location = New System.Drawing.Point(102, 470)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(90, 58)
        Me.GroupBox35.TabIndex = 1690
        Me.GroupBox35.TabStop = False
        '
        'SenderGroupBoxs
        '
        Me.SenderGroupBoxs.AllowDrop = True
        Me.SenderGroupBoxs.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderGroupBoxs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderGroupBoxs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderGroupBoxs.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderGroupBoxs.FormattingEnabled = True
        Me.SenderGroupBoxs.Location = New System.Drawing.Point(3, 16)
        Me.SenderGroupBoxs.Name = "SenderGroupBoxs"
        Me.SenderGroupBoxs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderGroupBoxs.Size = New System.Drawing.Size(84, 39)
        Me.SenderGroupBoxs.TabIndex = 1627
        '
        'GroupBox41
        '
        GroupBox41.Controls.Add(Me.ListBLabel5)
        GroupBox41.ForeColor = System.Drawing.Color.White
        GroupBox41.Location = New System.Drawing.Point(581, 534)
        GroupBox41.Name = "GroupBox41"
        GroupBox41.Size = New System.Drawing.Size(91, 26)
        GroupBox41.TabIndex = 1677
        GroupBox41.TabStop = False
        '
        'ListBLabel5
        '
        Me.ListBLabel5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBLabel5.AutoSize = True
        Me.ListBLabel5.Location = New System.Drawing.Point(38, 11)
        Me.ListBLabel5.Name = "ListBLabel5"
        Me.ListBLabel5.Size = New System.Drawing.Size(13, 13)
        Me.ListBLabel5.TabIndex = 102
        Me.ListBLabel5.Text = "0"
        '
        'GroupBox42
        '
        GroupBox42.Controls.Add(Me.ListBLabel4)
        GroupBox42.ForeColor = System.Drawing.Color.White
        GroupBox42.Location = New System.Drawing.Point(485, 534)
        GroupBox42.Name = "GroupBox42"
        GroupBox42.Size = New System.Drawing.Size(91, 26)
        GroupBox42.TabIndex = 1678
        GroupBox42.TabStop = False
        '
        'ListBLabel4
        '
        Me.ListBLabel4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBLabel4.AutoSize = True
        Me.ListBLabel4.Location = New System.Drawing.Point(38, 11)
        Me.ListBLabel4.Name = "ListBLabel4"
        Me.ListBLabel4.Size = New System.Drawing.Size(13, 13)
        Me.ListBLabel4.TabIndex = 102
        Me.ListBLabel4.Text = "0"
        '
        'GroupBox43
        '
        GroupBox43.Controls.Add(Me.ListBLabel3)
        GroupBox43.ForeColor = System.Drawing.Color.White
        GroupBox43.Location = New System.Drawing.Point(390, 534)
        GroupBox43.Name = "GroupBox43"
        GroupBox43.Size = New System.Drawing.Size(90, 26)
        GroupBox43.TabIndex = 1679
        GroupBox43.TabStop = False
        '
        'ListBLabel3
        '
        Me.ListBLabel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBLabel3.AutoSize = True
        Me.ListBLabel3.Location = New System.Drawing.Point(38, 11)
        Me.ListBLabel3.Name = "ListBLabel3"
        Me.ListBLabel3.Size = New System.Drawing.Size(13, 13)
        Me.ListBLabel3.TabIndex = 102
        Me.ListBLabel3.Text = "0"
        '
        'GroupBox44
        '
        GroupBox44.Controls.Add(Me.ListBLabel2)
        GroupBox44.ForeColor = System.Drawing.Color.White
        GroupBox44.Location = New System.Drawing.Point(293, 534)
        GroupBox44.Name = "GroupBox44"
        GroupBox44.Size = New System.Drawing.Size(91, 26)
        GroupBox44.TabIndex = 1680
        GroupBox44.TabStop = False
        '
        'ListBLabel2
        '
        Me.ListBLabel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBLabel2.AutoSize = True
        Me.ListBLabel2.Location = New System.Drawing.Point(38, 11)
        Me.ListBLabel2.Name = "ListBLabel2"
        Me.ListBLabel2.Size = New System.Drawing.Size(13, 13)
        Me.ListBLabel2.TabIndex = 102
        Me.ListBLabel2.Text = "0"
        '
        'GroupBox45
        '
        GroupBox45.Controls.Add(Me.ListBLabel1)
        GroupBox45.ForeColor = System.Drawing.Color.White
        GroupBox45.Location = New System.Drawing.Point(197, 534)
        GroupBox45.Name = "GroupBox45"
        GroupBox45.Size = New System.Drawing.Size(90, 26)
        GroupBox45.TabIndex = 1676
        GroupBox45.TabStop = False
        '
        'ListBLabel1
        '
        Me.ListBLabel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ListBLabel1.AutoSize = True
        Me.ListBLabel1.Location = New System.Drawing.Point(38, 11)
        Me.ListBLabel1.Name = "ListBLabel1"
        Me.ListBLabel1.Size = New System.Drawing.Size(13, 13)
        Me.ListBLabel1.TabIndex = 102
        Me.ListBLabel1.Text = "0"
        '
        'GroupBox46
        '
        GroupBox46.Controls.Add(Me.Label11)
        GroupBox46.ForeColor = System.Drawing.Color.White
        GroupBox46.Location = New System.Drawing.Point(682, 612)
        GroupBox46.Name = "GroupBox46"
        GroupBox46.Size = New System.Drawing.Size(14, 34)
        GroupBox46.TabIndex = 1928
        GroupBox46.TabStop = False
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(0, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "0"
        '
        'GroupBox47
        '
        GroupBox47.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox47.Controls.Add(Me.ListBox6)
        GroupBox47.ForeColor = System.Drawing.Color.White
        GroupBox47.Location = New System.Drawing.Point(5, 561)
        GroupBox47.Name = "GroupBox47"
        GroupBox47.Size = New System.Drawing.Size(71, 135)
        GroupBox47.TabIndex = 1927
        GroupBox47.TabStop = False
        '
        'ListBox6
        '
        Me.ListBox6.AllowDrop = True
        Me.ListBox6.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Location = New System.Drawing.Point(3, 16)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox6.Size = New System.Drawing.Size(65, 116)
        Me.ListBox6.TabIndex = 1627
        '
        'GroupBox48
        '
        GroupBox48.Controls.Add(Me.Label12)
        GroupBox48.ForeColor = System.Drawing.Color.White
        GroupBox48.Location = New System.Drawing.Point(700, 612)
        GroupBox48.Name = "GroupBox48"
        GroupBox48.Size = New System.Drawing.Size(14, 34)
        GroupBox48.TabIndex = 1930
        GroupBox48.TabStop = False
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(0, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 102
        Me.Label12.Text = "0"
        '
        'GroupBox49
        '
        GroupBox49.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox49.Controls.Add(Me.ListBox7)
        GroupBox49.ForeColor = System.Drawing.Color.White
        GroupBox49.Location = New System.Drawing.Point(82, 561)
        GroupBox49.Name = "GroupBox49"
        GroupBox49.Size = New System.Drawing.Size(71, 135)
        GroupBox49.TabIndex = 1929
        GroupBox49.TabStop = False
        '
        'ListBox7
        '
        Me.ListBox7.AllowDrop = True
        Me.ListBox7.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Location = New System.Drawing.Point(3, 16)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox7.Size = New System.Drawing.Size(65, 116)
        Me.ListBox7.TabIndex = 1627
        '
        'GroupBox50
        '
        GroupBox50.Controls.Add(Me.Label13)
        GroupBox50.ForeColor = System.Drawing.Color.White
        GroupBox50.Location = New System.Drawing.Point(736, 612)
        GroupBox50.Name = "GroupBox50"
        GroupBox50.Size = New System.Drawing.Size(14, 34)
        GroupBox50.TabIndex = 1934
        GroupBox50.TabStop = False
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(0, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 102
        Me.Label13.Text = "0"
        '
        'GroupBox51
        '
        GroupBox51.Controls.Add(Me.Label14)
        GroupBox51.ForeColor = System.Drawing.Color.White
        GroupBox51.Location = New System.Drawing.Point(718, 612)
        GroupBox51.Name = "GroupBox51"
        GroupBox51.Size = New System.Drawing.Size(14, 34)
        GroupBox51.TabIndex = 1932
        GroupBox51.TabStop = False
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(0, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 102
        Me.Label14.Text = "0"
        '
        'GroupBox52
        '
        GroupBox52.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox52.Controls.Add(Me.ListBox8)
        GroupBox52.ForeColor = System.Drawing.Color.White
        GroupBox52.Location = New System.Drawing.Point(190, 581)
        GroupBox52.Name = "GroupBox52"
        GroupBox52.Size = New System.Drawing.Size(71, 135)
        GroupBox52.TabIndex = 1933
        GroupBox52.TabStop = False
        '
        'ListBox8
        '
        Me.ListBox8.AllowDrop = True
        Me.ListBox8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Location = New System.Drawing.Point(3, 16)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox8.Size = New System.Drawing.Size(65, 116)
        Me.ListBox8.TabIndex = 1627
        '
        'GroupBox53
        '
        GroupBox53.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox53.Controls.Add(Me.ListBox9)
        GroupBox53.ForeColor = System.Drawing.Color.White
        GroupBox53.Location = New System.Drawing.Point(159, 561)
        GroupBox53.Name = "GroupBox53"
        GroupBox53.Size = New System.Drawing.Size(71, 135)
        GroupBox53.TabIndex = 1931
        GroupBox53.TabStop = False
        '
        'ListBox9
        '
        Me.ListBox9.AllowDrop = True
        Me.ListBox9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.Location = New System.Drawing.Point(3, 16)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox9.Size = New System.Drawing.Size(65, 116)
        Me.ListBox9.TabIndex = 1627
        '
        'GroupBox54
        '
        GroupBox54.Controls.Add(Me.Label15)
        GroupBox54.ForeColor = System.Drawing.Color.White
        GroupBox54.Location = New System.Drawing.Point(808, 612)
        GroupBox54.Name = "GroupBox54"
        GroupBox54.Size = New System.Drawing.Size(14, 34)
        GroupBox54.TabIndex = 1942
        GroupBox54.TabStop = False
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(0, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 102
        Me.Label15.Text = "0"
        '
        'GroupBox55
        '
        GroupBox55.Controls.Add(Me.Label16)
        GroupBox55.ForeColor = System.Drawing.Color.White
        GroupBox55.Location = New System.Drawing.Point(772, 612)
        GroupBox55.Name = "GroupBox55"
        GroupBox55.Size = New System.Drawing.Size(14, 34)
        GroupBox55.TabIndex = 1938
        GroupBox55.TabStop = False
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(0, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 102
        Me.Label16.Text = "0"
        '
        'GroupBox56
        '
        GroupBox56.Controls.Add(Me.Label17)
        GroupBox56.ForeColor = System.Drawing.Color.White
        GroupBox56.Location = New System.Drawing.Point(790, 612)
        GroupBox56.Name = "GroupBox56"
        GroupBox56.Size = New System.Drawing.Size(14, 34)
        GroupBox56.TabIndex = 1940
        GroupBox56.TabStop = False
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(0, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 102
        Me.Label17.Text = "0"
        '
        'GroupBox57
        '
        GroupBox57.Controls.Add(Me.Label18)
        GroupBox57.ForeColor = System.Drawing.Color.White
        GroupBox57.Location = New System.Drawing.Point(754, 612)
        GroupBox57.Name = "GroupBox57"
        GroupBox57.Size = New System.Drawing.Size(14, 34)
        GroupBox57.TabIndex = 1936
        GroupBox57.TabStop = False
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(0, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 102
        Me.Label18.Text = "0"
        '
        'GroupBox58
        '
        GroupBox58.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox58.Controls.Add(Me.ListBox10)
        GroupBox58.ForeColor = System.Drawing.Color.White
        GroupBox58.Location = New System.Drawing.Point(446, 576)
        GroupBox58.Name = "GroupBox58"
        GroupBox58.Size = New System.Drawing.Size(71, 135)
        GroupBox58.TabIndex = 1941
        GroupBox58.TabStop = False
        '
        'ListBox10
        '
        Me.ListBox10.AllowDrop = True
        Me.ListBox10.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.Location = New System.Drawing.Point(3, 16)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox10.Size = New System.Drawing.Size(65, 116)
        Me.ListBox10.TabIndex = 1627
        '
        'GroupBox59
        '
        GroupBox59.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox59.Controls.Add(Me.ListBox11)
        GroupBox59.ForeColor = System.Drawing.Color.White
        GroupBox59.Location = New System.Drawing.Point(298, 573)
        GroupBox59.Name = "GroupBox59"
        GroupBox59.Size = New System.Drawing.Size(71, 135)
        GroupBox59.TabIndex = 1937
        GroupBox59.TabStop = False
        '
        'ListBox11
        '
        Me.ListBox11.AllowDrop = True
        Me.ListBox11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(3, 16)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox11.Size = New System.Drawing.Size(65, 116)
        Me.ListBox11.TabIndex = 1627
        '
        'GroupBox60
        '
        GroupBox60.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox60.Controls.Add(Me.ListBox12)
        GroupBox60.ForeColor = System.Drawing.Color.White
        GroupBox60.Location = New System.Drawing.Point(372, 576)
        GroupBox60.Name = "GroupBox60"
        GroupBox60.Size = New System.Drawing.Size(71, 135)
        GroupBox60.TabIndex = 1939
        GroupBox60.TabStop = False
        '
        'ListBox12
        '
        Me.ListBox12.AllowDrop = True
        Me.ListBox12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(3, 16)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox12.Size = New System.Drawing.Size(65, 116)
        Me.ListBox12.TabIndex = 1627
        '
        'GroupBox61
        '
        GroupBox61.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox61.Controls.Add(Me.ListBox13)
        GroupBox61.ForeColor = System.Drawing.Color.White
        GroupBox61.Location = New System.Drawing.Point(208, 581)
        GroupBox61.Name = "GroupBox61"
        GroupBox61.Size = New System.Drawing.Size(71, 135)
        GroupBox61.TabIndex = 1935
        GroupBox61.TabStop = False
        '
        'ListBox13
        '
        Me.ListBox13.AllowDrop = True
        Me.ListBox13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.Location = New System.Drawing.Point(3, 16)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox13.Size = New System.Drawing.Size(65, 116)
        Me.ListBox13.TabIndex = 1627
        '
        'GroupBox62
        '
        GroupBox62.Controls.Add(Me.Label19)
        GroupBox62.ForeColor = System.Drawing.Color.White
        GroupBox62.Location = New System.Drawing.Point(844, 612)
        GroupBox62.Name = "GroupBox62"
        GroupBox62.Size = New System.Drawing.Size(14, 34)
        GroupBox62.TabIndex = 1946
        GroupBox62.TabStop = False
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(0, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 102
        Me.Label19.Text = "0"
        '
        'GroupBox63
        '
        GroupBox63.Controls.Add(Me.Label20)
        GroupBox63.ForeColor = System.Drawing.Color.White
        GroupBox63.Location = New System.Drawing.Point(826, 612)
        GroupBox63.Name = "GroupBox63"
        GroupBox63.Size = New System.Drawing.Size(14, 34)
        GroupBox63.TabIndex = 1944
        GroupBox63.TabStop = False
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(0, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 102
        Me.Label20.Text = "0"
        '
        'GroupBox64
        '
        GroupBox64.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox64.Controls.Add(Me.ListBox14)
        GroupBox64.ForeColor = System.Drawing.Color.White
        GroupBox64.Location = New System.Drawing.Point(597, 576)
        GroupBox64.Name = "GroupBox64"
        GroupBox64.Size = New System.Drawing.Size(71, 135)
        GroupBox64.TabIndex = 1945
        GroupBox64.TabStop = False
        '
        'ListBox14
        '
        Me.ListBox14.AllowDrop = True
        Me.ListBox14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox14.FormattingEnabled = True
        Me.ListBox14.Location = New System.Drawing.Point(3, 16)
        Me.ListBox14.Name = "ListBox14"
        Me.ListBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox14.Size = New System.Drawing.Size(65, 116)
        Me.ListBox14.TabIndex = 1627
        '
        'GroupBox65
        '
        GroupBox65.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GroupBox65.Controls.Add(Me.ListBox15)
        GroupBox65.ForeColor = System.Drawing.Color.White
        GroupBox65.Location = New System.Drawing.Point(520, 576)
        GroupBox65.Name = "GroupBox65"
        GroupBox65.Size = New System.Drawing.Size(71, 135)
        GroupBox65.TabIndex = 1943
        GroupBox65.TabStop = False
        '
        'ListBox15
        '
        Me.ListBox15.AllowDrop = True
        Me.ListBox15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ListBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox15.FormattingEnabled = True
        Me.ListBox15.Location = New System.Drawing.Point(3, 16)
        Me.ListBox15.Name = "ListBox15"
        Me.ListBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox15.Size = New System.Drawing.Size(65, 116)
        Me.ListBox15.TabIndex = 1627
        '
        'ChordsDJList1
        '
        Me.ChordsDJList1.AllowDrop = True
        Me.ChordsDJList1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ChordsDJList1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChordsDJList1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChordsDJList1.FormattingEnabled = True
        Me.ChordsDJList1.Location = New System.Drawing.Point(684, 485)
        Me.ChordsDJList1.Name = "ChordsDJList1"
        Me.ChordsDJList1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChordsDJList1.Size = New System.Drawing.Size(47, 28)
        Me.ChordsDJList1.TabIndex = 1947
        '
        'ChordsDJWeb
        '
        Me.ChordsDJWeb.AllowDrop = True
        Me.ChordsDJWeb.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ChordsDJWeb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChordsDJWeb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChordsDJWeb.FormattingEnabled = True
        Me.ChordsDJWeb.Location = New System.Drawing.Point(739, 485)
        Me.ChordsDJWeb.Name = "ChordsDJWeb"
        Me.ChordsDJWeb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChordsDJWeb.Size = New System.Drawing.Size(47, 28)
        Me.ChordsDJWeb.TabIndex = 1948
        '
        'WebJukeRan
        '
        Me.WebJukeRan.AutoSize = True
        Me.WebJukeRan.ForeColor = System.Drawing.Color.White
        Me.WebJukeRan.Location = New System.Drawing.Point(697, 544)
        Me.WebJukeRan.Name = "WebJukeRan"
        Me.WebJukeRan.Size = New System.Drawing.Size(45, 13)
        Me.WebJukeRan.TabIndex = 1949
        Me.WebJukeRan.Text = "Label21"
        '
        'TransferGroup
        '
        Me.TransferGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TransferGroup.Controls.Add(Me.GroupBox67)
        Me.TransferGroup.Controls.Add(Me.TransferGroupBox)
        Me.TransferGroup.ForeColor = System.Drawing.Color.White
        Me.TransferGroup.Location = New System.Drawing.Point(731, 524)
        Me.TransferGroup.Name = "TransferGroup"
        Me.TransferGroup.Size = New System.Drawing.Size(90, 58)
        Me.TransferGroup.TabIndex = 1950
        Me.TransferGroup.TabStop = False
        '
        'GroupBox67
        '
        Me.GroupBox67.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox67.Controls.Add(Me.TransferGroupBox2)
        Me.GroupBox67.ForeColor = System.Drawing.Color.White
        Me.GroupBox67.Location = New System.Drawing.Point(23, 16)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Size = New System.Drawing.Size(90, 58)
        Me.GroupBox67.TabIndex = 1951
        Me.GroupBox67.TabStop = False
        '
        'TransferGroupBox2
        '
        Me.TransferGroupBox2.AllowDrop = True
        Me.TransferGroupBox2.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TransferGroupBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransferGroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransferGroupBox2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferGroupBox2.FormattingEnabled = True
        Me.TransferGroupBox2.Location = New System.Drawing.Point(3, 16)
        Me.TransferGroupBox2.Name = "TransferGroupBox2"
        Me.TransferGroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TransferGroupBox2.Size = New System.Drawing.Size(84, 39)
        Me.TransferGroupBox2.TabIndex = 1627
        '
        'TransferGroupBox
        '
        Me.TransferGroupBox.AllowDrop = True
        Me.TransferGroupBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TransferGroupBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransferGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransferGroupBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferGroupBox.FormattingEnabled = True
        Me.TransferGroupBox.Location = New System.Drawing.Point(3, 16)
        Me.TransferGroupBox.Name = "TransferGroupBox"
        Me.TransferGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TransferGroupBox.Size = New System.Drawing.Size(84, 39)
        Me.TransferGroupBox.TabIndex = 1627
        '
        'GroupBox66
        '
        Me.GroupBox66.Controls.Add(Me.TransferPiclistboxLbQty1)
        Me.GroupBox66.ForeColor = System.Drawing.Color.White
        Me.GroupBox66.Location = New System.Drawing.Point(682, 577)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Size = New System.Drawing.Size(14, 34)
        Me.GroupBox66.TabIndex = 1951
        Me.GroupBox66.TabStop = False
        '
        'TransferPiclistboxLbQty1
        '
        Me.TransferPiclistboxLbQty1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransferPiclistboxLbQty1.AutoSize = True
        Me.TransferPiclistboxLbQty1.Location = New System.Drawing.Point(0, 15)
        Me.TransferPiclistboxLbQty1.Name = "TransferPiclistboxLbQty1"
        Me.TransferPiclistboxLbQty1.Size = New System.Drawing.Size(13, 13)
        Me.TransferPiclistboxLbQty1.TabIndex = 102
        Me.TransferPiclistboxLbQty1.Text = "0"
        '
        'GroupBox68
        '
        Me.GroupBox68.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox68.Controls.Add(Me.TransferGroupBox3)
        Me.GroupBox68.ForeColor = System.Drawing.Color.White
        Me.GroupBox68.Location = New System.Drawing.Point(772, 555)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Size = New System.Drawing.Size(90, 58)
        Me.GroupBox68.TabIndex = 1951
        Me.GroupBox68.TabStop = False
        '
        'TransferGroupBox3
        '
        Me.TransferGroupBox3.AllowDrop = True
        Me.TransferGroupBox3.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TransferGroupBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransferGroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TransferGroupBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferGroupBox3.FormattingEnabled = True
        Me.TransferGroupBox3.Location = New System.Drawing.Point(3, 16)
        Me.TransferGroupBox3.Name = "TransferGroupBox3"
        Me.TransferGroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TransferGroupBox3.Size = New System.Drawing.Size(84, 39)
        Me.TransferGroupBox3.TabIndex = 1627
        '
        'GroupBox69
        '
        Me.GroupBox69.Controls.Add(Me.TransferPiclistboxLbQty2)
        Me.GroupBox69.ForeColor = System.Drawing.Color.White
        Me.GroupBox69.Location = New System.Drawing.Point(700, 576)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Size = New System.Drawing.Size(14, 34)
        Me.GroupBox69.TabIndex = 1952
        Me.GroupBox69.TabStop = False
        '
        'TransferPiclistboxLbQty2
        '
        Me.TransferPiclistboxLbQty2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransferPiclistboxLbQty2.AutoSize = True
        Me.TransferPiclistboxLbQty2.Location = New System.Drawing.Point(0, 15)
        Me.TransferPiclistboxLbQty2.Name = "TransferPiclistboxLbQty2"
        Me.TransferPiclistboxLbQty2.Size = New System.Drawing.Size(13, 13)
        Me.TransferPiclistboxLbQty2.TabIndex = 102
        Me.TransferPiclistboxLbQty2.Text = "0"
        '
        'GroupBox70
        '
        Me.GroupBox70.Controls.Add(Me.TransferPiclistboxLbQty3)
        Me.GroupBox70.ForeColor = System.Drawing.Color.White
        Me.GroupBox70.Location = New System.Drawing.Point(718, 577)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Size = New System.Drawing.Size(14, 34)
        Me.GroupBox70.TabIndex = 1952
        Me.GroupBox70.TabStop = False
        '
        'TransferPiclistboxLbQty3
        '
        Me.TransferPiclistboxLbQty3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransferPiclistboxLbQty3.AutoSize = True
        Me.TransferPiclistboxLbQty3.Location = New System.Drawing.Point(0, 15)
        Me.TransferPiclistboxLbQty3.Name = "TransferPiclistboxLbQty3"
        Me.TransferPiclistboxLbQty3.Size = New System.Drawing.Size(13, 13)
        Me.TransferPiclistboxLbQty3.TabIndex = 102
        Me.TransferPiclistboxLbQty3.Text = "0"
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.ChordsDjListQty)
        Me.GroupBox71.ForeColor = System.Drawing.Color.White
        Me.GroupBox71.Location = New System.Drawing.Point(685, 537)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Size = New System.Drawing.Size(14, 34)
        Me.GroupBox71.TabIndex = 1953
        Me.GroupBox71.TabStop = False
        '
        'ChordsDjListQty
        '
        Me.ChordsDjListQty.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ChordsDjListQty.AutoSize = True
        Me.ChordsDjListQty.Location = New System.Drawing.Point(0, 15)
        Me.ChordsDjListQty.Name = "ChordsDjListQty"
    End Sub

End Class
