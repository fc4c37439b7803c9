Option Strict Off
Option Explicit On

Partial Public Class coordinates
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart9()
		Me.CheckBox3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox3.ForeColor = System.Drawing.Color.White
		Me.CheckBox3.Location = New System.Drawing.Point(6, 421)
		Me.CheckBox3.Name = "CheckBox3"
		Me.CheckBox3.Size = New System.Drawing.Size(64, 17)
		Me.CheckBox3.TabIndex = 1707
		Me.CheckBox3.Text = "Activate:"
		Me.CheckBox3.UseVisualStyleBackColor = True
		Me.TabPage2.BackColor = System.Drawing.Color.Black
		Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.TabPage2.Controls.Add(Me.Label257)
		Me.TabPage2.Controls.Add(Me.Label258)
		Me.TabPage2.Controls.Add(Me.Label259)
		Me.TabPage2.Controls.Add(Me.Button6)
		Me.TabPage2.Controls.Add(Me.Button7)
		Me.TabPage2.Controls.Add(Me.Button8)
		Me.TabPage2.Controls.Add(Me.Label260)
		Me.TabPage2.Controls.Add(Me.Label261)
		Me.TabPage2.Controls.Add(Me.CheckBox4)
		Me.TabPage2.Controls.Add(Me.CheckBox5)
		Me.TabPage2.Controls.Add(Me.CheckBox6)
		Me.TabPage2.Controls.Add(Me.CheckBox7)
		Me.TabPage2.Controls.Add(Me.CheckBox8)
		Me.TabPage2.Controls.Add(Me.TextBox10)
		Me.TabPage2.Controls.Add(Me.CheckBox9)
		Me.TabPage2.Controls.Add(Me.TextBox11)
		Me.TabPage2.Controls.Add(Me.Label262)
		Me.TabPage2.Controls.Add(Me.TextBox12)
		Me.TabPage2.Controls.Add(Me.TextBox14)
		Me.TabPage2.Controls.Add(Me.TextBox15)
		Me.TabPage2.Controls.Add(Me.Label263)
		Me.TabPage2.Controls.Add(Me.Label264)
		Me.TabPage2.Controls.Add(Me.TextBox16)
		Me.TabPage2.Controls.Add(Me.CheckBox10)
		Me.TabPage2.Controls.Add(Me.TextBox17)
		Me.TabPage2.Controls.Add(Me.Label265)
		Me.TabPage2.Controls.Add(Me.TextBox18)
		Me.TabPage2.Controls.Add(Me.TextBox19)
		Me.TabPage2.Controls.Add(Me.TextBox20)
		Me.TabPage2.Controls.Add(Me.Label266)
		Me.TabPage2.Controls.Add(Me.Label267)
		Me.TabPage2.Controls.Add(Me.TextBox21)
		Me.TabPage2.Controls.Add(Me.CheckBox11)
		Me.TabPage2.Controls.Add(Me.TextBox22)
		Me.TabPage2.Controls.Add(Me.Label268)
		Me.TabPage2.Controls.Add(Me.TextBox23)
		Me.TabPage2.Controls.Add(Me.TextBox24)
		Me.TabPage2.Controls.Add(Me.TextBox25)
		Me.TabPage2.Controls.Add(Me.Label269)
		Me.TabPage2.Controls.Add(Me.Label270)
		Me.TabPage2.Controls.Add(Me.TextBox26)
		Me.TabPage2.Controls.Add(Me.CheckBox12)
		Me.TabPage2.Controls.Add(Me.TextBox27)
		Me.TabPage2.Controls.Add(Me.Label271)
		Me.TabPage2.Controls.Add(Me.TextBox28)
		Me.TabPage2.Controls.Add(Me.TextBox29)
		Me.TabPage2.Controls.Add(Me.TextBox30)
		Me.TabPage2.Controls.Add(Me.Label272)
		Me.TabPage2.Controls.Add(Me.Label273)
		Me.TabPage2.Controls.Add(Me.TextBox31)
		Me.TabPage2.Controls.Add(Me.CheckBox13)
		Me.TabPage2.Controls.Add(Me.TextBox32)
		Me.TabPage2.Controls.Add(Me.Label274)
		Me.TabPage2.Controls.Add(Me.TextBox33)
		Me.TabPage2.Controls.Add(Me.TextBox34)
		Me.TabPage2.Controls.Add(Me.TextBox35)
		Me.TabPage2.Controls.Add(Me.Label275)
		Me.TabPage2.Controls.Add(Me.Label276)
		Me.TabPage2.Controls.Add(Me.Button9)
		Me.TabPage2.Controls.Add(Me.TextBox36)
		Me.TabPage2.Cursor = System.Windows.Forms.Cursors.Hand
		Me.TabPage2.Location = New System.Drawing.Point(4, 23)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(0, 0)
		Me.TabPage2.TabIndex = 1
		Me.TabPage2.Text = "II - Mult Prog"
		Me.Label257.AutoSize = True
		Me.Label257.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label257.Location = New System.Drawing.Point(209, 475)
		Me.Label257.Name = "Label257"
		Me.Label257.Size = New System.Drawing.Size(36, 10)
		Me.Label257.TabIndex = 1779
		Me.Label257.Text = "Select All"
		Me.Label258.AutoSize = True
		Me.Label258.BackColor = System.Drawing.Color.Transparent
		Me.Label258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label258.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label258.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label258.ForeColor = System.Drawing.Color.White
		Me.Label258.Location = New System.Drawing.Point(51, 472)
		Me.Label258.Name = "Label258"
		Me.Label258.Size = New System.Drawing.Size(14, 15)
		Me.Label258.TabIndex = 1778
		Me.Label258.Text = "<"
		Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label259.AutoSize = True
		Me.Label259.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label259.Location = New System.Drawing.Point(2, 475)
		Me.Label259.Name = "Label259"
		Me.Label259.Size = New System.Drawing.Size(36, 10)
		Me.Label259.TabIndex = 1777
		Me.Label259.Text = "Select All"
		Me.Button6.BackColor = System.Drawing.Color.Transparent
		Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.Button6.FlatAppearance.BorderSize = 0
		Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button6.Image = My.Resources.Resources.hand_point
		Me.Button6.Location = New System.Drawing.Point(218, 458)
		Me.Button6.Name = "Button6"
		Me.Button6.Size = New System.Drawing.Size(15, 15)
		Me.Button6.TabIndex = 1776
		Me.Button6.UseVisualStyleBackColor = False
		Me.Button7.BackColor = System.Drawing.Color.Transparent
		Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.Button7.FlatAppearance.BorderSize = 0
		Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button7.Image = My.Resources.Resources.hand_point
		Me.Button7.Location = New System.Drawing.Point(9, 458)
		Me.Button7.Name = "Button7"
		Me.Button7.Size = New System.Drawing.Size(15, 15)
		Me.Button7.TabIndex = 1775
		Me.Button7.UseVisualStyleBackColor = False
		Me.Button8.BackColor = System.Drawing.Color.LawnGreen
		Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button8.FlatAppearance.BorderSize = 0
		Me.Button8.Image = My.Resources.Resources.hand_point
		Me.Button8.Location = New System.Drawing.Point(136, 469)
		Me.Button8.Name = "Button8"
		Me.Button8.Size = New System.Drawing.Size(23, 21)
		Me.Button8.TabIndex = 1774
		Me.Button8.UseVisualStyleBackColor = False
		Me.Label260.AutoSize = True
		Me.Label260.BackColor = System.Drawing.Color.Transparent
		Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label260.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label260.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label260.ForeColor = System.Drawing.Color.White
		Me.Label260.Location = New System.Drawing.Point(86, 472)
		Me.Label260.Name = "Label260"
		Me.Label260.Size = New System.Drawing.Size(49, 15)
		Me.Label260.TabIndex = 1773
		Me.Label260.Text = "Execute:"
		Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label261.AutoSize = True
		Me.Label261.BackColor = System.Drawing.Color.Transparent
		Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label261.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label261.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label261.ForeColor = System.Drawing.Color.White
		Me.Label261.Location = New System.Drawing.Point(184, 472)
		Me.Label261.Name = "Label261"
		Me.Label261.Size = New System.Drawing.Size(14, 15)
		Me.Label261.TabIndex = 1772
		Me.Label261.Text = ">"
		Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.CheckBox4.AutoSize = True
		Me.CheckBox4.FlatAppearance.BorderSize = 0
		Me.CheckBox4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox4.ForeColor = System.Drawing.Color.White
		Me.CheckBox4.Location = New System.Drawing.Point(210, 387)
		Me.CheckBox4.Name = "CheckBox4"
		Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox4.Size = New System.Drawing.Size(37, 17)
		Me.CheckBox4.TabIndex = 1771
		Me.CheckBox4.Text = "AF:"
		Me.CheckBox4.UseVisualStyleBackColor = True
		Me.CheckBox5.AutoSize = True
		Me.CheckBox5.FlatAppearance.BorderSize = 0
		Me.CheckBox5.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox5.ForeColor = System.Drawing.Color.White
		Me.CheckBox5.Location = New System.Drawing.Point(210, 295)
		Me.CheckBox5.Name = "CheckBox5"
		Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox5.Size = New System.Drawing.Size(37, 17)
		Me.CheckBox5.TabIndex = 1770
		Me.CheckBox5.Text = "AF:"
		Me.CheckBox5.UseVisualStyleBackColor = True
		Me.CheckBox6.AutoSize = True
		Me.CheckBox6.FlatAppearance.BorderSize = 0
		Me.CheckBox6.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox6.ForeColor = System.Drawing.Color.White
		Me.CheckBox6.Location = New System.Drawing.Point(210, 203)
		Me.CheckBox6.Name = "CheckBox6"
		Me.CheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox6.Size = New System.Drawing.Size(37, 17)
		Me.CheckBox6.TabIndex = 1769
		Me.CheckBox6.Text = "AF:"
		Me.CheckBox6.UseVisualStyleBackColor = True
		Me.CheckBox7.AutoSize = True
		Me.CheckBox7.FlatAppearance.BorderSize = 0
		Me.CheckBox7.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox7.ForeColor = System.Drawing.Color.White
		Me.CheckBox7.Location = New System.Drawing.Point(210, 110)
		Me.CheckBox7.Name = "CheckBox7"
		Me.CheckBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox7.Size = New System.Drawing.Size(37, 17)
		Me.CheckBox7.TabIndex = 1768
		Me.CheckBox7.Text = "AF:"
		Me.CheckBox7.UseVisualStyleBackColor = True
		Me.CheckBox8.AutoSize = True
		Me.CheckBox8.FlatAppearance.BorderSize = 0
		Me.CheckBox8.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox8.ForeColor = System.Drawing.Color.White
		Me.CheckBox8.Location = New System.Drawing.Point(210, 20)
		Me.CheckBox8.Name = "CheckBox8"
		Me.CheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox8.Size = New System.Drawing.Size(37, 17)
		Me.CheckBox8.TabIndex = 1767
		Me.CheckBox8.Text = "AF:"
		Me.CheckBox8.UseVisualStyleBackColor = True
		Me.TextBox10.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.TextBox10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox10.Location = New System.Drawing.Point(38, 437)
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.Size = New System.Drawing.Size(171, 21)
		Me.TextBox10.TabIndex = 1716
		Me.CheckBox9.AutoSize = True
		Me.CheckBox9.FlatAppearance.BorderSize = 0
		Me.CheckBox9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox9.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox9.ForeColor = System.Drawing.Color.White
		Me.CheckBox9.Location = New System.Drawing.Point(4, 426)
		Me.CheckBox9.Name = "CheckBox9"
		Me.CheckBox9.Size = New System.Drawing.Size(33, 17)
		Me.CheckBox9.TabIndex = 1715
		Me.CheckBox9.Text = "IT:"
		Me.CheckBox9.UseVisualStyleBackColor = True
		Me.TextBox11.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.TextBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox11.Location = New System.Drawing.Point(38, 412)
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.Size = New System.Drawing.Size(171, 21)
		Me.TextBox11.TabIndex = 1714
		Me.Label262.AutoSize = True
		Me.Label262.BackColor = System.Drawing.Color.Transparent
		Me.Label262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label262.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label262.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label262.ForeColor = System.Drawing.Color.White
		Me.Label262.Location = New System.Drawing.Point(18, 387)
		Me.Label262.Name = "Label262"
		Me.Label262.Size = New System.Drawing.Size(18, 15)
		Me.Label262.TabIndex = 1713
		Me.Label262.Text = "5:"
		Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox12.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox12.Location = New System.Drawing.Point(38, 384)
		Me.TextBox12.MaxLength = 2
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.Size = New System.Drawing.Size(26, 22)
		Me.TextBox12.TabIndex = 1712
		Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextBox14.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox14.Location = New System.Drawing.Point(147, 384)
		Me.TextBox14.MaxLength = 4
		Me.TextBox14.Name = "TextBox14"
		Me.TextBox14.Size = New System.Drawing.Size(39, 22)
		Me.TextBox14.TabIndex = 1709
		Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextBox15.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox15.Location = New System.Drawing.Point(87, 384)
		Me.TextBox15.MaxLength = 4
		Me.TextBox15.Name = "TextBox15"
		Me.TextBox15.Size = New System.Drawing.Size(39, 22)
		Me.TextBox15.TabIndex = 1708
		Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label263.AutoSize = True
		Me.Label263.BackColor = System.Drawing.Color.Transparent
		Me.Label263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label263.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label263.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label263.ForeColor = System.Drawing.Color.White
		Me.Label263.Location = New System.Drawing.Point(67, 385)
		Me.Label263.Name = "Label263"
		Me.Label263.Size = New System.Drawing.Size(17, 15)
		Me.Label263.TabIndex = 1710
		Me.Label263.Text = "x:"
		Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label264.AutoSize = True
		Me.Label264.BackColor = System.Drawing.Color.Transparent
		Me.Label264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label264.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label264.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label264.ForeColor = System.Drawing.Color.White
		Me.Label264.Location = New System.Drawing.Point(129, 385)
		Me.Label264.Name = "Label264"
		Me.Label264.Size = New System.Drawing.Size(17, 15)
		Me.Label264.TabIndex = 1711
		Me.Label264.Text = "y:"
		Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox16.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.TextBox16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox16.Location = New System.Drawing.Point(38, 345)
		Me.TextBox16.Name = "TextBox16"
		Me.TextBox16.Size = New System.Drawing.Size(171, 21)
		Me.TextBox16.TabIndex = 1706
		Me.CheckBox10.AutoSize = True
		Me.CheckBox10.FlatAppearance.BorderSize = 0
		Me.CheckBox10.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox10.ForeColor = System.Drawing.Color.White
		Me.CheckBox10.Location = New System.Drawing.Point(4, 333)
		Me.CheckBox10.Name = "CheckBox10"
		Me.CheckBox10.Size = New System.Drawing.Size(33, 17)
		Me.CheckBox10.TabIndex = 1705
		Me.CheckBox10.Text = "IT:"
		Me.CheckBox10.UseVisualStyleBackColor = True
		Me.TextBox17.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.TextBox17.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox17.Location = New System.Drawing.Point(38, 320)
		Me.TextBox17.Name = "TextBox17"
		Me.TextBox17.Size = New System.Drawing.Size(171, 21)
		Me.TextBox17.TabIndex = 1704
		Me.Label265.AutoSize = True
		Me.Label265.BackColor = System.Drawing.Color.Transparent
		Me.Label265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label265.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label265.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label265.ForeColor = System.Drawing.Color.White
		Me.Label265.Location = New System.Drawing.Point(18, 295)
		Me.Label265.Name = "Label265"
		Me.Label265.Size = New System.Drawing.Size(18, 15)
		Me.Label265.TabIndex = 1703
		Me.Label265.Text = "4:"
		Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox18.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox18.Location = New System.Drawing.Point(38, 292)
		Me.TextBox18.MaxLength = 2
		Me.TextBox18.Name = "TextBox18"
		Me.TextBox18.Size = New System.Drawing.Size(26, 22)
		Me.TextBox18.TabIndex = 1702
		Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextBox19.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox19.Location = New System.Drawing.Point(147, 292)
		Me.TextBox19.MaxLength = 4
		Me.TextBox19.Name = "TextBox19"
		Me.TextBox19.Size = New System.Drawing.Size(39, 22)
		Me.TextBox19.TabIndex = 1699
		Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextBox20.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox20.Location = New System.Drawing.Point(87, 292)
		Me.TextBox20.MaxLength = 4
		Me.TextBox20.Name = "TextBox20"
		Me.TextBox20.Size = New System.Drawing.Size(39, 22)
		Me.TextBox20.TabIndex = 1698
		Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label266.AutoSize = True
		Me.Label266.BackColor = System.Drawing.Color.Transparent
		Me.Label266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label266.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label266.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label266.ForeColor = System.Drawing.Color.White
		Me.Label266.Location = New System.Drawing.Point(67, 293)
		Me.Label266.Name = "Label266"
		Me.Label266.Size = New System.Drawing.Size(17, 15)
		Me.Label266.TabIndex = 1700
		Me.Label266.Text = "x:"
		Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label267.AutoSize = True
		Me.Label267.BackColor = System.Drawing.Color.Transparent
		Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label267.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label267.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label267.ForeColor = System.Drawing.Color.White
		Me.Label267.Location = New System.Drawing.Point(129, 293)
		Me.Label267.Name = "Label267"
		Me.Label267.Size = New System.Drawing.Size(17, 15)
		Me.Label267.TabIndex = 1701
		Me.Label267.Text = "y:"
		Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox21.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.TextBox21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox21.Location = New System.Drawing.Point(38, 253)
		Me.TextBox21.Name = "TextBox21"
		Me.TextBox21.Size = New System.Drawing.Size(171, 21)
		Me.TextBox21.TabIndex = 1696
		Me.CheckBox11.AutoSize = True
		Me.CheckBox11.FlatAppearance.BorderSize = 0
		Me.CheckBox11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox11.ForeColor = System.Drawing.Color.White
		Me.CheckBox11.Location = New System.Drawing.Point(4, 241)
		Me.CheckBox11.Name = "CheckBox11"
		Me.CheckBox11.Size = New System.Drawing.Size(33, 17)
		Me.CheckBox11.TabIndex = 1695
		Me.CheckBox11.Text = "IT:"
		Me.CheckBox11.UseVisualStyleBackColor = True
		Me.TextBox22.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.TextBox22.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox22.Location = New System.Drawing.Point(38, 228)
		Me.TextBox22.Name = "TextBox22"
		Me.TextBox22.Size = New System.Drawing.Size(171, 21)
		Me.TextBox22.TabIndex = 1694
		Me.Label268.AutoSize = True
		Me.Label268.BackColor = System.Drawing.Color.Transparent
		Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label268.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label268.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label268.ForeColor = System.Drawing.Color.White
		Me.Label268.Location = New System.Drawing.Point(18, 203)
		Me.Label268.Name = "Label268"
		Me.Label268.Size = New System.Drawing.Size(18, 15)
		Me.Label268.TabIndex = 1693
		Me.Label268.Text = "3:"
		Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox23.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox23.Location = New System.Drawing.Point(38, 200)
		Me.TextBox23.MaxLength = 2
		Me.TextBox23.Name = "TextBox23"
		Me.TextBox23.Size = New System.Drawing.Size(26, 22)
		Me.TextBox23.TabIndex = 1692
		Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextBox24.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox24.Location = New System.Drawing.Point(147, 200)
		Me.TextBox24.MaxLength = 4
		Me.TextBox24.Name = "TextBox24"
		Me.TextBox24.Size = New System.Drawing.Size(39, 22)
		Me.TextBox24.TabIndex = 1689
		Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextBox25.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox25.Location = New System.Drawing.Point(87, 200)
		Me.TextBox25.MaxLength = 4
		Me.TextBox25.Name = "TextBox25"
		Me.TextBox25.Size = New System.Drawing.Size(39, 22)
		Me.TextBox25.TabIndex = 1688
		Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label269.AutoSize = True
		Me.Label269.BackColor = System.Drawing.Color.Transparent
		Me.Label269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label269.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label269.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label269.ForeColor = System.Drawing.Color.White
		Me.Label269.Location = New System.Drawing.Point(67, 201)
		Me.Label269.Name = "Label269"
		Me.Label269.Size = New System.Drawing.Size(17, 15)
		Me.Label269.TabIndex = 1690
		Me.Label269.Text = "x:"
		Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label270.AutoSize = True
		Me.Label270.BackColor = System.Drawing.Color.Transparent
		Me.Label270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label270.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label270.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label270.ForeColor = System.Drawing.Color.White
		Me.Label270.Location = New System.Drawing.Point(129, 201)
		Me.Label270.Name = "Label270"
		Me.Label270.Size = New System.Drawing.Size(17, 15)
		Me.Label270.TabIndex = 1691
		Me.Label270.Text = "y:"
		Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox26.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.TextBox26.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox26.Location = New System.Drawing.Point(39, 160)
		Me.TextBox26.Name = "TextBox26"
		Me.TextBox26.Size = New System.Drawing.Size(171, 21)
		Me.TextBox26.TabIndex = 1686
		Me.CheckBox12.AutoSize = True
		Me.CheckBox12.FlatAppearance.BorderSize = 0
		Me.CheckBox12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox12.ForeColor = System.Drawing.Color.White
		Me.CheckBox12.Location = New System.Drawing.Point(5, 149)
		Me.CheckBox12.Name = "CheckBox12"
		Me.CheckBox12.Size = New System.Drawing.Size(33, 17)
		Me.CheckBox12.TabIndex = 1685
		Me.CheckBox12.Text = "IT:"
		Me.CheckBox12.UseVisualStyleBackColor = True
		Me.TextBox27.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.TextBox27.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox27.Location = New System.Drawing.Point(39, 135)
		Me.TextBox27.Name = "TextBox27"
		Me.TextBox27.Size = New System.Drawing.Size(171, 21)
		Me.TextBox27.TabIndex = 1684
		Me.Label271.AutoSize = True
		Me.Label271.BackColor = System.Drawing.Color.Transparent
		Me.Label271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label271.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label271.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label271.ForeColor = System.Drawing.Color.White
		Me.Label271.Location = New System.Drawing.Point(19, 110)
		Me.Label271.Name = "Label271"
		Me.Label271.Size = New System.Drawing.Size(18, 15)
		Me.Label271.TabIndex = 1683
		Me.Label271.Text = "2:"
		Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox28.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox28.Location = New System.Drawing.Point(39, 107)
		Me.TextBox28.MaxLength = 2
		Me.TextBox28.Name = "TextBox28"
		Me.TextBox28.Size = New System.Drawing.Size(26, 22)
		Me.TextBox28.TabIndex = 1682
		Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextBox29.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox29.Location = New System.Drawing.Point(148, 107)
		Me.TextBox29.MaxLength = 4
		Me.TextBox29.Name = "TextBox29"
		Me.TextBox29.Size = New System.Drawing.Size(39, 22)
		Me.TextBox29.TabIndex = 1679
		Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextBox30.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox30.Location = New System.Drawing.Point(88, 107)
		Me.TextBox30.MaxLength = 4
		Me.TextBox30.Name = "TextBox30"
		Me.TextBox30.Size = New System.Drawing.Size(39, 22)
		Me.TextBox30.TabIndex = 1678
		Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label272.AutoSize = True
		Me.Label272.BackColor = System.Drawing.Color.Transparent
		Me.Label272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label272.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label272.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label272.ForeColor = System.Drawing.Color.White
		Me.Label272.Location = New System.Drawing.Point(68, 108)
		Me.Label272.Name = "Label272"
		Me.Label272.Size = New System.Drawing.Size(17, 15)
		Me.Label272.TabIndex = 1680
		Me.Label272.Text = "x:"
		Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label273.AutoSize = True
		Me.Label273.BackColor = System.Drawing.Color.Transparent
		Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label273.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label273.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label273.ForeColor = System.Drawing.Color.White
		Me.Label273.Location = New System.Drawing.Point(130, 108)
		Me.Label273.Name = "Label273"
		Me.Label273.Size = New System.Drawing.Size(17, 15)
		Me.Label273.TabIndex = 1681
		Me.Label273.Text = "y:"
		Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox31.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.TextBox31.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox31.Location = New System.Drawing.Point(39, 70)
		Me.TextBox31.Name = "TextBox31"
		Me.TextBox31.Size = New System.Drawing.Size(171, 21)
		Me.TextBox31.TabIndex = 1676
		Me.CheckBox13.AutoSize = True
		Me.CheckBox13.FlatAppearance.BorderSize = 0
		Me.CheckBox13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox13.ForeColor = System.Drawing.Color.White
		Me.CheckBox13.Location = New System.Drawing.Point(5, 60)
		Me.CheckBox13.Name = "CheckBox13"
		Me.CheckBox13.Size = New System.Drawing.Size(33, 17)
		Me.CheckBox13.TabIndex = 1675
		Me.CheckBox13.Text = "IT:"
		Me.CheckBox13.UseVisualStyleBackColor = True
		Me.TextBox32.BackColor = System.Drawing.SystemColors.InactiveCaption
		Me.TextBox32.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox32.Location = New System.Drawing.Point(39, 45)
		Me.TextBox32.Name = "TextBox32"
		Me.TextBox32.Size = New System.Drawing.Size(171, 21)
		Me.TextBox32.TabIndex = 1673
		Me.Label274.AutoSize = True
		Me.Label274.BackColor = System.Drawing.Color.Transparent
		Me.Label274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label274.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label274.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label274.ForeColor = System.Drawing.Color.White
		Me.Label274.Location = New System.Drawing.Point(19, 20)
		Me.Label274.Name = "Label274"
		Me.Label274.Size = New System.Drawing.Size(18, 15)
		Me.Label274.TabIndex = 1672
		Me.Label274.Text = "1:"
		Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.TextBox33.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox33.Location = New System.Drawing.Point(39, 17)
		Me.TextBox33.MaxLength = 2
		Me.TextBox33.Name = "TextBox33"
		Me.TextBox33.Size = New System.Drawing.Size(26, 22)
		Me.TextBox33.TabIndex = 1671
		Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextBox34.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox34.Location = New System.Drawing.Point(148, 17)
		Me.TextBox34.MaxLength = 4
		Me.TextBox34.Name = "TextBox34"
		Me.TextBox34.Size = New System.Drawing.Size(39, 22)
		Me.TextBox34.TabIndex = 1668
		Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.TextBox35.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox35.Location = New System.Drawing.Point(88, 17)
		Me.TextBox35.MaxLength = 4
		Me.TextBox35.Name = "TextBox35"
		Me.TextBox35.Size = New System.Drawing.Size(39, 22)
		Me.TextBox35.TabIndex = 1667
		Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Label275.AutoSize = True
		Me.Label275.BackColor = System.Drawing.Color.Transparent
		Me.Label275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label275.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label275.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label275.ForeColor = System.Drawing.Color.White
		Me.Label275.Location = New System.Drawing.Point(68, 18)
		Me.Label275.Name = "Label275"
		Me.Label275.Size = New System.Drawing.Size(17, 15)
		Me.Label275.TabIndex = 1669
		Me.Label275.Text = "x:"
		Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Label276.AutoSize = True
		Me.Label276.BackColor = System.Drawing.Color.Transparent
		Me.Label276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label276.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label276.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label276.ForeColor = System.Drawing.Color.White
		Me.Label276.Location = New System.Drawing.Point(130, 18)
		Me.Label276.Name = "Label276"
		Me.Label276.Size = New System.Drawing.Size(17, 15)
		Me.Label276.TabIndex = 1670
		Me.Label276.Text = "y:"
		Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Button9.Location = New System.Drawing.Point(9, 507)
		Me.Button9.Name = "Button9"
		Me.Button9.Size = New System.Drawing.Size(198, 1)
		Me.Button9.TabIndex = 1538
		Me.Button9.UseVisualStyleBackColor = True
		Me.TextBox36.BackColor = System.Drawing.SystemColors.Info
		Me.TextBox36.Font = New System.Drawing.Font("Calibri", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox36.Location = New System.Drawing.Point(704, 213)
		Me.TextBox36.Name = "TextBox36"
		Me.TextBox36.ReadOnly = True
		Me.TextBox36.Size = New System.Drawing.Size(13, 16)
		Me.TextBox36.TabIndex = 1589
		Me.TextBox36.Text = "-"
		Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.TextBox36.Visible = False
		Me.TabPage3.BackColor = System.Drawing.Color.Black
		Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.TabPage3.Controls.Add(Me.Label277)
		Me.TabPage3.Controls.Add(Me.Label278)
		Me.TabPage3.Controls.Add(Me.Label279)
		Me.TabPage3.Controls.Add(Me.Button10)
		Me.TabPage3.Controls.Add(Me.CheckBox14)
		Me.TabPage3.Controls.Add(Me.CheckBox15)
		Me.TabPage3.Controls.Add(Me.CheckBox16)
		Me.TabPage3.Controls.Add(Me.CheckBox17)
		Me.TabPage3.Controls.Add(Me.Button11)
		Me.TabPage3.Controls.Add(Me.Button12)
		Me.TabPage3.Controls.Add(Me.CheckBox18)
		Me.TabPage3.Controls.Add(Me.Label280)
		Me.TabPage3.Controls.Add(Me.TextBox37)
		Me.TabPage3.Controls.Add(Me.CheckBox19)
		Me.TabPage3.Controls.Add(Me.TextBox38)
		Me.TabPage3.Controls.Add(Me.Label281)
		Me.TabPage3.Controls.Add(Me.TextBox39)
		Me.TabPage3.Controls.Add(Me.TextBox40)
		Me.TabPage3.Controls.Add(Me.TextBox41)
		Me.TabPage3.Controls.Add(Me.Label282)
		Me.TabPage3.Controls.Add(Me.Label283)
		Me.TabPage3.Controls.Add(Me.TextBox42)
		Me.TabPage3.Controls.Add(Me.CheckBox20)
		Me.TabPage3.Controls.Add(Me.TextBox43)
		Me.TabPage3.Controls.Add(Me.Label284)
		Me.TabPage3.Controls.Add(Me.TextBox44)
		Me.TabPage3.Controls.Add(Me.TextBox45)
		Me.TabPage3.Controls.Add(Me.TextBox46)
		Me.TabPage3.Controls.Add(Me.Label285)
		Me.TabPage3.Controls.Add(Me.Label286)
		Me.TabPage3.Controls.Add(Me.TextBox47)
		Me.TabPage3.Controls.Add(Me.CheckBox21)
		Me.TabPage3.Controls.Add(Me.TextBox48)
		Me.TabPage3.Controls.Add(Me.Label287)
		Me.TabPage3.Controls.Add(Me.TextBox49)
		Me.TabPage3.Controls.Add(Me.TextBox50)
		Me.TabPage3.Controls.Add(Me.TextBox51)
		Me.TabPage3.Controls.Add(Me.Label288)
		Me.TabPage3.Controls.Add(Me.Label289)
		Me.TabPage3.Controls.Add(Me.TextBox52)
		Me.TabPage3.Controls.Add(Me.CheckBox22)
		Me.TabPage3.Controls.Add(Me.TextBox53)
		Me.TabPage3.Controls.Add(Me.Label290)
		Me.TabPage3.Controls.Add(Me.TextBox54)
		Me.TabPage3.Controls.Add(Me.TextBox55)
		Me.TabPage3.Controls.Add(Me.TextBox56)
		Me.TabPage3.Controls.Add(Me.Label291)
		Me.TabPage3.Controls.Add(Me.Label292)
		Me.TabPage3.Controls.Add(Me.TextBox57)
		Me.TabPage3.Controls.Add(Me.CheckBox23)
		Me.TabPage3.Controls.Add(Me.TextBox58)
		Me.TabPage3.Controls.Add(Me.Label293)
		Me.TabPage3.Controls.Add(Me.TextBox59)
		Me.TabPage3.Controls.Add(Me.TextBox60)
		Me.TabPage3.Controls.Add(Me.TextBox61)
		Me.TabPage3.Controls.Add(Me.Label294)
		Me.TabPage3.Controls.Add(Me.Label295)
		Me.TabPage3.Location = New System.Drawing.Point(4, 23)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Size = New System.Drawing.Size(0, 0)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "III - Mult Prog"
		Me.Label277.AutoSize = True
		Me.Label277.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label277.Location = New System.Drawing.Point(209, 475)
		Me.Label277.Name = "Label277"
		Me.Label277.Size = New System.Drawing.Size(36, 10)
		Me.Label277.TabIndex = 1781
		Me.Label277.Text = "Select All"
		Me.Label278.AutoSize = True
		Me.Label278.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label278.Location = New System.Drawing.Point(2, 475)
		Me.Label278.Name = "Label278"
		Me.Label278.Size = New System.Drawing.Size(36, 10)
		Me.Label278.TabIndex = 1780
		Me.Label278.Text = "Select All"
		Me.Label279.AutoSize = True
		Me.Label279.BackColor = System.Drawing.Color.Transparent
		Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Label279.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label279.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label279.ForeColor = System.Drawing.Color.White
		Me.Label279.Location = New System.Drawing.Point(50, 472)
		Me.Label279.Name = "Label279"
		Me.Label279.Size = New System.Drawing.Size(14, 15)
		Me.Label279.TabIndex = 1779
		Me.Label279.Text = "<"
		Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Button10.BackColor = System.Drawing.Color.Transparent
		Me.Button10.BackgroundImage = My.Resources.Resources.hand_point
		Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
		Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Black
		Me.Button10.FlatAppearance.BorderSize = 0
		Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Button10.Location = New System.Drawing.Point(9, 458)
		Me.Button10.Name = "Button10"
		Me.Button10.Size = New System.Drawing.Size(15, 15)
		Me.Button10.TabIndex = 1772
		Me.Button10.UseVisualStyleBackColor = False
		Me.CheckBox14.AutoSize = True
		Me.CheckBox14.FlatAppearance.BorderSize = 0
		Me.CheckBox14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox14.ForeColor = System.Drawing.Color.White
		Me.CheckBox14.Location = New System.Drawing.Point(210, 387)
		Me.CheckBox14.Name = "CheckBox14"
		Me.CheckBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox14.Size = New System.Drawing.Size(37, 17)
		Me.CheckBox14.TabIndex = 1771
		Me.CheckBox14.Text = "AF:"
		Me.CheckBox14.UseVisualStyleBackColor = True
		Me.CheckBox15.AutoSize = True
		Me.CheckBox15.FlatAppearance.BorderSize = 0
		Me.CheckBox15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox15.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox15.ForeColor = System.Drawing.Color.White
		Me.CheckBox15.Location = New System.Drawing.Point(210, 295)
		Me.CheckBox15.Name = "CheckBox15"
		Me.CheckBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox15.Size = New System.Drawing.Size(37, 17)
		Me.CheckBox15.TabIndex = 1770
		Me.CheckBox15.Text = "AF:"
		Me.CheckBox15.UseVisualStyleBackColor = True
		Me.CheckBox16.AutoSize = True
		Me.CheckBox16.FlatAppearance.BorderSize = 0
		Me.CheckBox16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox16.ForeColor = System.Drawing.Color.White
		Me.CheckBox16.Location = New System.Drawing.Point(210, 203)
		Me.CheckBox16.Name = "CheckBox16"
		Me.CheckBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox16.Size = New System.Drawing.Size(37, 17)
		Me.CheckBox16.TabIndex = 1769
		Me.CheckBox16.Text = "AF:"
		Me.CheckBox16.UseVisualStyleBackColor = True
		Me.CheckBox17.AutoSize = True
		Me.CheckBox17.FlatAppearance.BorderSize = 0
		Me.CheckBox17.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
		Me.CheckBox17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.CheckBox17.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBox17.ForeColor = System.Drawing.Color.White
		Me.CheckBox17.Location = New System.Drawing.Point(210, 110)
		Me.CheckBox17.Name = "CheckBox17"
		Me.CheckBox17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBox17.Size = New System.Drawing.Size(37, 17)
		Me.CheckBox17.TabIndex = 1768
		Me.CheckBox17.Text = "AF:"
		Me.CheckBox17.UseVisualStyleBackColor = True
		Me.Button11.BackColor = System.Drawing.Color.LawnGreen
		Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
		Me.Button11.FlatAppearance.BorderSize = 0
		Me.Button11.Image = My.Resources.Resources.hand_point
		Me.Button11.Location = New System.Drawing.Point(136, 469)
		Me.Button11.Name = "Button11"
		Me.Button11.Size = New System.Drawing.Size(23, 23)
		Me.Button11.TabIndex = 1767
		Me.Button11.UseVisualStyleBackColor = False
		Me.Button12.BackColor = System.Drawing.Color.Transparent
		Me.Button12.BackgroundImage = My.Resources.Resources.hand_point
		Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
	End Sub
#End Region 
End Class
