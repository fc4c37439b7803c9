Partial Class coordinates
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label221.Location = New System.Drawing.Point(127, 128)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(15, 15)
        Me.Label221.TabIndex = 2004
        Me.Label221.Text = "6"
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Black
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label145.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Location = New System.Drawing.Point(558, 88)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(41, 19)
        Me.Label145.TabIndex = 1840
        Me.Label145.Text = "- - - -"
        Me.Label222.AutoSize = True
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label222.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.White
        Me.Label222.Location = New System.Drawing.Point(127, 109)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(15, 15)
        Me.Label222.TabIndex = 2003
        Me.Label222.Text = "5"
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Black
        Me.Label144.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label144.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Location = New System.Drawing.Point(442, 88)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(41, 19)
        Me.Label144.TabIndex = 1839
        Me.Label144.Text = "- - - -"
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label223.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.White
        Me.Label223.Location = New System.Drawing.Point(127, 90)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(15, 15)
        Me.Label223.TabIndex = 2002
        Me.Label223.Text = "4"
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label143.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label143.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Location = New System.Drawing.Point(422, 90)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(18, 15)
        Me.Label143.TabIndex = 1841
        Me.Label143.Text = "X:"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label224.AutoSize = True
        Me.Label224.BackColor = System.Drawing.Color.Transparent
        Me.Label224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label224.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.White
        Me.Label224.Location = New System.Drawing.Point(127, 71)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(15, 15)
        Me.Label224.TabIndex = 2001
        Me.Label224.Text = "3"
        Me.Label142.AutoSize = True
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label142.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label142.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Location = New System.Drawing.Point(539, 90)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(17, 15)
        Me.Label142.TabIndex = 1842
        Me.Label142.Text = "y:"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label225.AutoSize = True
        Me.Label225.BackColor = System.Drawing.Color.Transparent
        Me.Label225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label225.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.White
        Me.Label225.Location = New System.Drawing.Point(127, 52)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(15, 15)
        Me.Label225.TabIndex = 2000
        Me.Label225.Text = "2"
        Me.Label141.AutoSize = True
        Me.Label141.BackColor = System.Drawing.Color.Black
        Me.Label141.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label141.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Location = New System.Drawing.Point(558, 107)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(41, 19)
        Me.Label141.TabIndex = 1844
        Me.Label141.Text = "- - - -"
        Me.Label226.AutoSize = True
        Me.Label226.BackColor = System.Drawing.Color.Transparent
        Me.Label226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label226.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.White
        Me.Label226.Location = New System.Drawing.Point(127, 33)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(15, 15)
        Me.Label226.TabIndex = 1999
        Me.Label226.Text = "1"
        Me.Label140.AutoSize = True
        Me.Label140.BackColor = System.Drawing.Color.Black
        Me.Label140.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label140.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Location = New System.Drawing.Point(442, 107)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(41, 19)
        Me.Label140.TabIndex = 1843
        Me.Label140.Text = "- - - -"
        Me.Label139.AutoSize = True
        Me.Label139.BackColor = System.Drawing.Color.Transparent
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label139.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label139.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Location = New System.Drawing.Point(422, 109)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(18, 15)
        Me.Label139.TabIndex = 1845
        Me.Label139.Text = "X:"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label138.AutoSize = True
        Me.Label138.BackColor = System.Drawing.Color.Transparent
        Me.Label138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label138.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label138.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Location = New System.Drawing.Point(539, 109)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(17, 15)
        Me.Label138.TabIndex = 1846
        Me.Label138.Text = "y:"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label137.AutoSize = True
        Me.Label137.BackColor = System.Drawing.Color.Black
        Me.Label137.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label137.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Location = New System.Drawing.Point(558, 126)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(41, 19)
        Me.Label137.TabIndex = 1848
        Me.Label137.Text = "- - - -"
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label126.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label126.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Location = New System.Drawing.Point(539, 166)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(17, 15)
        Me.Label126.TabIndex = 1858
        Me.Label126.Text = "y:"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label136.AutoSize = True
        Me.Label136.BackColor = System.Drawing.Color.Black
        Me.Label136.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label136.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Location = New System.Drawing.Point(442, 126)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(41, 19)
        Me.Label136.TabIndex = 1847
        Me.Label136.Text = "- - - -"
        Me.Label127.AutoSize = True
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label127.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label127.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Location = New System.Drawing.Point(422, 166)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(18, 15)
        Me.Label127.TabIndex = 1857
        Me.Label127.Text = "X:"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label135.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label135.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Location = New System.Drawing.Point(422, 128)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(18, 15)
        Me.Label135.TabIndex = 1849
        Me.Label135.Text = "X:"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label128.AutoSize = True
        Me.Label128.BackColor = System.Drawing.Color.Black
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label128.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(442, 164)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(41, 19)
        Me.Label128.TabIndex = 1855
        Me.Label128.Text = "- - - -"
        Me.Label134.AutoSize = True
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label134.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label134.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(539, 128)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(17, 15)
        Me.Label134.TabIndex = 1850
        Me.Label134.Text = "y:"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Black
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label129.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(558, 164)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(41, 19)
        Me.Label129.TabIndex = 1856
        Me.Label129.Text = "- - - -"
        Me.Label133.AutoSize = True
        Me.Label133.BackColor = System.Drawing.Color.Black
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label133.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Location = New System.Drawing.Point(558, 145)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(41, 19)
        Me.Label133.TabIndex = 1852
        Me.Label133.Text = "- - - -"
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label130.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label130.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Location = New System.Drawing.Point(539, 147)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(17, 15)
        Me.Label130.TabIndex = 1854
        Me.Label130.Text = "y:"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Black
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label132.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Location = New System.Drawing.Point(442, 145)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(41, 19)
        Me.Label132.TabIndex = 1851
        Me.Label132.Text = "- - - -"
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label131.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label131.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Location = New System.Drawing.Point(422, 147)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(18, 15)
        Me.Label131.TabIndex = 1853
        Me.Label131.Text = "X:"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GroupBox3.Controls.Add(Me.Label298)
        Me.GroupBox3.Controls.Add(Me.Label299)
        Me.GroupBox3.Controls.Add(Me.Label117)
        Me.GroupBox3.Controls.Add(Me.Label125)
        Me.GroupBox3.Controls.Add(Me.Label124)
        Me.GroupBox3.Controls.Add(Me.Label123)
        Me.GroupBox3.Controls.Add(Me.Label122)
        Me.GroupBox3.Controls.Add(Me.Label121)
        Me.GroupBox3.Controls.Add(Me.Label120)
        Me.GroupBox3.Controls.Add(Me.Label119)
        Me.GroupBox3.Controls.Add(Me.Label118)
        Me.GroupBox3.Controls.Add(Me.Label116)
        Me.GroupBox3.Controls.Add(Me.POsy8)
        Me.GroupBox3.Controls.Add(Me.Label115)
        Me.GroupBox3.Controls.Add(Me.POsy7)
        Me.GroupBox3.Controls.Add(Me.Label114)
        Me.GroupBox3.Controls.Add(Me.POsy6)
        Me.GroupBox3.Controls.Add(Me.Label113)
        Me.GroupBox3.Controls.Add(Me.POsy5)
        Me.GroupBox3.Controls.Add(Me.Label112)
        Me.GroupBox3.Controls.Add(Me.POsy4)
        Me.GroupBox3.Controls.Add(Me.Label111)
        Me.GroupBox3.Controls.Add(Me.POsy3)
        Me.GroupBox3.Controls.Add(Me.Label110)
        Me.GroupBox3.Controls.Add(Me.POsy2)
        Me.GroupBox3.Controls.Add(Me.Label109)
        Me.GroupBox3.Controls.Add(Me.POsy1)
        Me.GroupBox3.Controls.Add(Me.Label108)
        Me.GroupBox3.Controls.Add(Me.Label107)
        Me.GroupBox3.Controls.Add(Me.Label106)
        Me.GroupBox3.Controls.Add(Me.Label105)
        Me.GroupBox3.Controls.Add(Me.Label104)
        Me.GroupBox3.Controls.Add(Me.Label103)
        Me.GroupBox3.Controls.Add(Me.Label102)
        Me.GroupBox3.Controls.Add(Me.Label101)
        Me.GroupBox3.Controls.Add(Me.Label100)
        Me.GroupBox3.Controls.Add(Me.POsx8)
        Me.GroupBox3.Controls.Add(Me.Label99)
        Me.GroupBox3.Controls.Add(Me.POsx7)
        Me.GroupBox3.Controls.Add(Me.Label97)
        Me.GroupBox3.Controls.Add(Me.POsx6)
        Me.GroupBox3.Controls.Add(Me.Label96)
        Me.GroupBox3.Controls.Add(Me.POsx5)
        Me.GroupBox3.Controls.Add(Me.Label95)
        Me.GroupBox3.Controls.Add(Me.POsx4)
        Me.GroupBox3.Controls.Add(Me.Label94)
        Me.GroupBox3.Controls.Add(Me.POsx3)
        Me.GroupBox3.Controls.Add(Me.Label93)
        Me.GroupBox3.Controls.Add(Me.POsx2)
        Me.GroupBox3.Controls.Add(Me.Label92)
        Me.GroupBox3.Controls.Add(Me.POsx1)
        Me.GroupBox3.Controls.Add(Me.Label91)
        Me.GroupBox3.Controls.Add(Me.Label90)
        Me.GroupBox3.Controls.Add(Me.Label89)
        Me.GroupBox3.Controls.Add(Me.Label88)
        Me.GroupBox3.Controls.Add(Me.Label87)
        Me.GroupBox3.Controls.Add(Me.Label86)
        Me.GroupBox3.Controls.Add(Me.Label85)
        Me.GroupBox3.Controls.Add(Me.Label84)
        Me.GroupBox3.Controls.Add(Me.Label83)
        Me.GroupBox3.Controls.Add(Me.Label82)
        Me.GroupBox3.Controls.Add(Me.POy8)
        Me.GroupBox3.Controls.Add(Me.Label81)
        Me.GroupBox3.Controls.Add(Me.POy7)
        Me.GroupBox3.Controls.Add(Me.Label80)
        Me.GroupBox3.Controls.Add(Me.POy6)
        Me.GroupBox3.Controls.Add(Me.Label79)
        Me.GroupBox3.Controls.Add(Me.POy5)
        Me.GroupBox3.Controls.Add(Me.Label78)
        Me.GroupBox3.Controls.Add(Me.POy4)
        Me.GroupBox3.Controls.Add(Me.Label77)
        Me.GroupBox3.Controls.Add(Me.POy3)
        Me.GroupBox3.Controls.Add(Me.Label76)
        Me.GroupBox3.Controls.Add(Me.POy2)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.POy1)
        Me.GroupBox3.Controls.Add(Me.Label74)
        Me.GroupBox3.Controls.Add(Me.Label73)
        Me.GroupBox3.Controls.Add(Me.Label72)
        Me.GroupBox3.Controls.Add(Me.Label71)
        Me.GroupBox3.Controls.Add(Me.Label70)
        Me.GroupBox3.Controls.Add(Me.Label69)
        Me.GroupBox3.Controls.Add(Me.Label68)
        Me.GroupBox3.Controls.Add(Me.Label67)
        Me.GroupBox3.Controls.Add(Me.Label66)
        Me.GroupBox3.Controls.Add(Me.POx8)
        Me.GroupBox3.Controls.Add(Me.Label65)
        Me.GroupBox3.Controls.Add(Me.POx7)
        Me.GroupBox3.Controls.Add(Me.Label64)
        Me.GroupBox3.Controls.Add(Me.POx6)
        Me.GroupBox3.Controls.Add(Me.Label63)
        Me.GroupBox3.Controls.Add(Me.POx5)
        Me.GroupBox3.Controls.Add(Me.Label62)
        Me.GroupBox3.Controls.Add(Me.POx4)
        Me.GroupBox3.Controls.Add(Me.Label61)
        Me.GroupBox3.Controls.Add(Me.POx3)
        Me.GroupBox3.Controls.Add(Me.Label191)
        Me.GroupBox3.Controls.Add(Me.POx2)
        Me.GroupBox3.Controls.Add(Me.Label218)
        Me.GroupBox3.Controls.Add(Me.POx1)
        Me.GroupBox3.Controls.Add(Me.Label217)
        Me.GroupBox3.Controls.Add(Me.Label216)
        Me.GroupBox3.Controls.Add(Me.Label215)
        Me.GroupBox3.Controls.Add(Me.Label214)
        Me.GroupBox3.Controls.Add(Me.Label213)
        Me.GroupBox3.Controls.Add(Me.Label212)
        Me.GroupBox3.Controls.Add(Me.Label211)
        Me.GroupBox3.Controls.Add(Me.Label234)
        Me.GroupBox3.Controls.Add(Me.Label233)
        Me.GroupBox3.Controls.Add(Me.Label227)
        Me.GroupBox3.Controls.Add(Me.Label232)
        Me.GroupBox3.Controls.Add(Me.Label228)
        Me.GroupBox3.Controls.Add(Me.Label231)
        Me.GroupBox3.Controls.Add(Me.Label229)
        Me.GroupBox3.Controls.Add(Me.Label230)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 204)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(649, 193)
        Me.GroupBox3.TabIndex = 2083
        Me.GroupBox3.TabStop = False
        Me.Label298.AutoSize = True
        Me.Label298.BackColor = System.Drawing.Color.Transparent
        Me.Label298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label298.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.ForeColor = System.Drawing.Color.White
        Me.Label298.Location = New System.Drawing.Point(483, 12)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(69, 15)
        Me.Label298.TabIndex = 2124
        Me.Label298.Text = "Frames Sizes"
        Me.Label299.AutoSize = True
        Me.Label299.BackColor = System.Drawing.Color.Transparent
        Me.Label299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label299.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.White
        Me.Label299.Location = New System.Drawing.Point(208, 12)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(91, 15)
        Me.Label299.TabIndex = 2123
        Me.Label299.Text = "Frames Locations"
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Black
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label117.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Location = New System.Drawing.Point(292, 68)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(41, 19)
        Me.Label117.TabIndex = 1740
        Me.Label117.Text = "- - - -"
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Black
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label125.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Location = New System.Drawing.Point(292, 30)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(41, 19)
        Me.Label125.TabIndex = 1732
        Me.Label125.Text = "- - - -"
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Black
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label124.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Location = New System.Drawing.Point(176, 30)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(41, 19)
        Me.Label124.TabIndex = 1731
        Me.Label124.Text = "- - - -"
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label123.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label123.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Location = New System.Drawing.Point(156, 32)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(17, 15)
        Me.Label123.TabIndex = 1733
        Me.Label123.Text = "x:"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label122.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label122.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Location = New System.Drawing.Point(273, 32)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(17, 15)
        Me.Label122.TabIndex = 1734
        Me.Label122.Text = "y:"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label121.AutoSize = True
        Me.Label121.BackColor = System.Drawing.Color.Black
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label121.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Location = New System.Drawing.Point(292, 49)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(41, 19)
        Me.Label121.TabIndex = 1736
        Me.Label121.Text = "- - - -"
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Black
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label120.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(176, 49)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(41, 19)
        Me.Label120.TabIndex = 1735
        Me.Label120.Text = "- - - -"
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label119.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label119.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Location = New System.Drawing.Point(156, 51)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(17, 15)
        Me.Label119.TabIndex = 1737
        Me.Label119.Text = "x:"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label118.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label118.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Location = New System.Drawing.Point(273, 51)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(17, 15)
        Me.Label118.TabIndex = 1738
        Me.Label118.Text = "y:"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label116.AutoSize = True
        Me.Label116.BackColor = System.Drawing.Color.Black
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label116.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Location = New System.Drawing.Point(176, 68)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(41, 19)
        Me.Label116.TabIndex = 1739
        Me.Label116.Text = "- - - -"
        Me.POsy8.BackColor = System.Drawing.Color.DimGray
        Me.POsy8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy8.ForeColor = System.Drawing.Color.Black
        Me.POsy8.Location = New System.Drawing.Point(601, 165)
        Me.POsy8.MaxLength = 4
        Me.POsy8.Name = "POsy8"
        Me.POsy8.Size = New System.Drawing.Size(37, 18)
        Me.POsy8.TabIndex = 2122
        Me.POsy8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsy8, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que d" & _
        "eseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsy8.Visible = False
        Me.Label115.AutoSize = True
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label115.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Location = New System.Drawing.Point(156, 70)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(17, 15)
        Me.Label115.TabIndex = 1741
        Me.Label115.Text = "x:"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.POsy7.BackColor = System.Drawing.Color.DimGray
        Me.POsy7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy7.ForeColor = System.Drawing.Color.Black
        Me.POsy7.Location = New System.Drawing.Point(601, 146)
        Me.POsy7.MaxLength = 4
        Me.POsy7.Name = "POsy7"
        Me.POsy7.Size = New System.Drawing.Size(37, 18)
        Me.POsy7.TabIndex = 2121
        Me.POsy7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsy7, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que d" & _
        "eseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsy7.Visible = False
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label114.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Location = New System.Drawing.Point(273, 70)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(17, 15)
        Me.Label114.TabIndex = 1742
        Me.Label114.Text = "y:"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.POsy6.BackColor = System.Drawing.Color.DimGray
        Me.POsy6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy6.ForeColor = System.Drawing.Color.Black
        Me.POsy6.Location = New System.Drawing.Point(601, 127)
        Me.POsy6.MaxLength = 4
        Me.POsy6.Name = "POsy6"
        Me.POsy6.Size = New System.Drawing.Size(37, 18)
        Me.POsy6.TabIndex = 2120
        Me.POsy6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsy6, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que d" & _
        "eseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsy6.Visible = False
        Me.Label113.AutoSize = True
        Me.Label113.BackColor = System.Drawing.Color.Black
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label113.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Location = New System.Drawing.Point(292, 87)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(41, 19)
        Me.Label113.TabIndex = 1744
        Me.Label113.Text = "- - - -"
        Me.POsy5.BackColor = System.Drawing.Color.DimGray
        Me.POsy5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy5.ForeColor = System.Drawing.Color.Black
        Me.POsy5.Location = New System.Drawing.Point(601, 108)
        Me.POsy5.MaxLength = 4
        Me.POsy5.Name = "POsy5"
        Me.POsy5.Size = New System.Drawing.Size(37, 18)
        Me.POsy5.TabIndex = 2119
        Me.POsy5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsy5, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que d" & _
        "eseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsy5.Visible = False
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Black
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label112.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(176, 87)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(41, 19)
        Me.Label112.TabIndex = 1743
        Me.Label112.Text = "- - - -"
        Me.POsy4.BackColor = System.Drawing.Color.DimGray
        Me.POsy4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy4.ForeColor = System.Drawing.Color.Black
        Me.POsy4.Location = New System.Drawing.Point(601, 89)
        Me.POsy4.MaxLength = 4
        Me.POsy4.Name = "POsy4"
        Me.POsy4.Size = New System.Drawing.Size(37, 18)
        Me.POsy4.TabIndex = 2118
        Me.POsy4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsy4, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que d" & _
        "eseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsy4.Visible = False
        Me.Label111.AutoSize = True
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label111.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(156, 89)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(17, 15)
        Me.Label111.TabIndex = 1745
        Me.Label111.Text = "x:"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.POsy3.BackColor = System.Drawing.Color.DimGray
        Me.POsy3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy3.ForeColor = System.Drawing.Color.Black
        Me.POsy3.Location = New System.Drawing.Point(601, 70)
        Me.POsy3.MaxLength = 4
        Me.POsy3.Name = "POsy3"
        Me.POsy3.Size = New System.Drawing.Size(37, 18)
        Me.POsy3.TabIndex = 2117
        Me.POsy3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsy3, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que d" & _
        "eseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsy3.Visible = False
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label110.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(273, 89)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(17, 15)
        Me.Label110.TabIndex = 1746
        Me.Label110.Text = "y:"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.POsy2.BackColor = System.Drawing.Color.DimGray
        Me.POsy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy2.ForeColor = System.Drawing.Color.Black
        Me.POsy2.Location = New System.Drawing.Point(601, 51)
        Me.POsy2.MaxLength = 4
        Me.POsy2.Name = "POsy2"
        Me.POsy2.Size = New System.Drawing.Size(37, 18)
        Me.POsy2.TabIndex = 2116
        Me.POsy2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsy2, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que d" & _
        "eseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsy2.Visible = False
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Black
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label109.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(292, 106)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(41, 19)
        Me.Label109.TabIndex = 1748
        Me.Label109.Text = "- - - -"
        Me.POsy1.BackColor = System.Drawing.Color.DimGray
        Me.POsy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy1.ForeColor = System.Drawing.Color.Black
        Me.POsy1.Location = New System.Drawing.Point(601, 32)
        Me.POsy1.MaxLength = 4
        Me.POsy1.Name = "POsy1"
        Me.POsy1.Size = New System.Drawing.Size(37, 18)
        Me.POsy1.TabIndex = 2115
        Me.POsy1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsy1, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que d" & _
        "eseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsy1.Visible = False
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Black
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label108.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(176, 106)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(41, 19)
        Me.Label108.TabIndex = 1747
        Me.Label108.Text = "- - - -"
        Me.Label107.AutoSize = True
        Me.Label107.BackColor = System.Drawing.Color.Transparent
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label107.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Location = New System.Drawing.Point(156, 108)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(17, 15)
        Me.Label107.TabIndex = 1749
        Me.Label107.Text = "x:"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label106.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Location = New System.Drawing.Point(273, 108)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(17, 15)
        Me.Label106.TabIndex = 1750
        Me.Label106.Text = "y:"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Black
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label105.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Location = New System.Drawing.Point(292, 125)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(41, 19)
        Me.Label105.TabIndex = 1752
        Me.Label105.Text = "- - - -"
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Black
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label104.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Location = New System.Drawing.Point(176, 125)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(41, 19)
        Me.Label104.TabIndex = 1751
        Me.Label104.Text = "- - - -"
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label103.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Location = New System.Drawing.Point(156, 127)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(17, 15)
        Me.Label103.TabIndex = 1753
        Me.Label103.Text = "x:"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label102.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Location = New System.Drawing.Point(273, 127)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(17, 15)
        Me.Label102.TabIndex = 1754
        Me.Label102.Text = "y:"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Black
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label101.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Location = New System.Drawing.Point(292, 144)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(41, 19)
        Me.Label101.TabIndex = 1756
        Me.Label101.Text = "- - - -"
        Me.Label100.AutoSize = True
        Me.Label100.BackColor = System.Drawing.Color.Black
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label100.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Location = New System.Drawing.Point(176, 144)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(41, 19)
        Me.Label100.TabIndex = 1755
        Me.Label100.Text = "- - - -"
        Me.POsx8.BackColor = System.Drawing.Color.DimGray
        Me.POsx8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx8.ForeColor = System.Drawing.Color.Black
        Me.POsx8.Location = New System.Drawing.Point(484, 165)
        Me.POsx8.MaxLength = 4
        Me.POsx8.Name = "POsx8"
        Me.POsx8.Size = New System.Drawing.Size(37, 18)
        Me.POsx8.TabIndex = 2098
        Me.POsx8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx8, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que d" & _
        "eseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx8.Visible = False
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label99.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Location = New System.Drawing.Point(156, 146)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(17, 15)
        Me.Label99.TabIndex = 1757
        Me.Label99.Text = "x:"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.POsx7.BackColor = System.Drawing.Color.DimGray
        Me.POsx7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx7.ForeColor = System.Drawing.Color.Black
        Me.POsx7.Location = New System.Drawing.Point(484, 146)
        Me.POsx7.MaxLength = 4
        Me.POsx7.Name = "POsx7"
        Me.POsx7.Size = New System.Drawing.Size(37, 18)
        Me.POsx7.TabIndex = 2097
        Me.POsx7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx7, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que d" & _
        "eseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx7.Visible = False
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    End Sub
End Class
