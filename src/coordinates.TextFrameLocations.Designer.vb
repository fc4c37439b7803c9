Partial Class coordinates
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Location = New System.Drawing.Point(273, 146)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(17, 15)
        Me.Label97.TabIndex = 1758
        Me.Label97.Text = "y:"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POsx6
        '
        Me.POsx6.BackColor = System.Drawing.Color.DimGray
        Me.POsx6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx6.ForeColor = System.Drawing.Color.Black
        Me.POsx6.Location = New System.Drawing.Point(484, 127)
        Me.POsx6.MaxLength = 4
        Me.POsx6.Name = "POsx6"
        Me.POsx6.Size = New System.Drawing.Size(37, 18)
        Me.POsx6.TabIndex = 2096
        Me.POsx6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx6, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx6.Visible = False
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Black
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label96.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Location = New System.Drawing.Point(292, 163)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(41, 19)
        Me.Label96.TabIndex = 1760
        Me.Label96.Text = "- - - -"
        '
        'POsx5
        '
        Me.POsx5.BackColor = System.Drawing.Color.DimGray
        Me.POsx5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx5.ForeColor = System.Drawing.Color.Black
        Me.POsx5.Location = New System.Drawing.Point(484, 108)
        Me.POsx5.MaxLength = 4
        Me.POsx5.Name = "POsx5"
        Me.POsx5.Size = New System.Drawing.Size(37, 18)
        Me.POsx5.TabIndex = 2095
        Me.POsx5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx5, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx5.Visible = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Black
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label95.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Location = New System.Drawing.Point(176, 163)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(41, 19)
        Me.Label95.TabIndex = 1759
        Me.Label95.Text = "- - - -"
        '
        'POsx4
        '
        Me.POsx4.BackColor = System.Drawing.Color.DimGray
        Me.POsx4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx4.ForeColor = System.Drawing.Color.Black
        Me.POsx4.Location = New System.Drawing.Point(484, 89)
        Me.POsx4.MaxLength = 4
        Me.POsx4.Name = "POsx4"
        Me.POsx4.Size = New System.Drawing.Size(37, 18)
        Me.POsx4.TabIndex = 2094
        Me.POsx4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx4, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx4.Visible = False
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label94.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(156, 165)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(17, 15)
        Me.Label94.TabIndex = 1761
        Me.Label94.Text = "x:"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POsx3
        '
        Me.POsx3.BackColor = System.Drawing.Color.DimGray
        Me.POsx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx3.ForeColor = System.Drawing.Color.Black
        Me.POsx3.Location = New System.Drawing.Point(484, 70)
        Me.POsx3.MaxLength = 4
        Me.POsx3.Name = "POsx3"
        Me.POsx3.Size = New System.Drawing.Size(37, 18)
        Me.POsx3.TabIndex = 2093
        Me.POsx3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx3, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx3.Visible = False
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label93.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(273, 165)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(17, 15)
        Me.Label93.TabIndex = 1762
        Me.Label93.Text = "y:"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POsx2
        '
        Me.POsx2.BackColor = System.Drawing.Color.DimGray
        Me.POsx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx2.ForeColor = System.Drawing.Color.Black
        Me.POsx2.Location = New System.Drawing.Point(484, 51)
        Me.POsx2.MaxLength = 4
        Me.POsx2.Name = "POsx2"
        Me.POsx2.Size = New System.Drawing.Size(37, 18)
        Me.POsx2.TabIndex = 2092
        Me.POsx2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx2, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx2.Visible = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Black
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label92.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(557, 30)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(41, 19)
        Me.Label92.TabIndex = 1764
        Me.Label92.Text = "- - - -"
        '
        'POsx1
        '
        Me.POsx1.BackColor = System.Drawing.Color.DimGray
        Me.POsx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx1.ForeColor = System.Drawing.Color.Black
        Me.POsx1.Location = New System.Drawing.Point(484, 32)
        Me.POsx1.MaxLength = 4
        Me.POsx1.Name = "POsx1"
        Me.POsx1.Size = New System.Drawing.Size(37, 18)
        Me.POsx1.TabIndex = 2091
        Me.POsx1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx1, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx1.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Black
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label91.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(441, 30)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(41, 19)
        Me.Label91.TabIndex = 1763
        Me.Label91.Text = "- - - -"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label90.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(421, 32)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(20, 15)
        Me.Label90.TabIndex = 1765
        Me.Label90.Text = "w:"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label89.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(538, 32)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(18, 15)
        Me.Label89.TabIndex = 1766
        Me.Label89.Text = "h:"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Black
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label88.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(557, 49)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(41, 19)
        Me.Label88.TabIndex = 1768
        Me.Label88.Text = "- - - -"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Black
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label87.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(441, 49)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(41, 19)
        Me.Label87.TabIndex = 1767
        Me.Label87.Text = "- - - -"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label86.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(421, 51)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(20, 15)
        Me.Label86.TabIndex = 1769
        Me.Label86.Text = "w:"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label85.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(538, 51)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(18, 15)
        Me.Label85.TabIndex = 1770
        Me.Label85.Text = "h:"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Black
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label84.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(557, 68)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(41, 19)
        Me.Label84.TabIndex = 1772
        Me.Label84.Text = "- - - -"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Black
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label83.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Location = New System.Drawing.Point(441, 68)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(41, 19)
        Me.Label83.TabIndex = 1771
        Me.Label83.Text = "- - - -"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label82.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Location = New System.Drawing.Point(421, 70)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(20, 15)
        Me.Label82.TabIndex = 1773
        Me.Label82.Text = "w:"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POy8
        '
        Me.POy8.BackColor = System.Drawing.Color.DimGray
        Me.POy8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy8.ForeColor = System.Drawing.Color.Black
        Me.POy8.Location = New System.Drawing.Point(335, 165)
        Me.POy8.MaxLength = 4
        Me.POy8.Name = "POy8"
        Me.POy8.Size = New System.Drawing.Size(37, 18)
        Me.POy8.TabIndex = 2073
        Me.POy8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy8, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy8.Visible = False
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label81.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(538, 70)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(18, 15)
        Me.Label81.TabIndex = 1774
        Me.Label81.Text = "h:"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POy7
        '
        Me.POy7.BackColor = System.Drawing.Color.DimGray
        Me.POy7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy7.ForeColor = System.Drawing.Color.Black
        Me.POy7.Location = New System.Drawing.Point(335, 146)
        Me.POy7.MaxLength = 4
        Me.POy7.Name = "POy7"
        Me.POy7.Size = New System.Drawing.Size(37, 18)
        Me.POy7.TabIndex = 2072
        Me.POy7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy7, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy7.Visible = False
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Black
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label80.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(557, 87)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(41, 19)
        Me.Label80.TabIndex = 1776
        Me.Label80.Text = "- - - -"
        '
        'POy6
        '
        Me.POy6.BackColor = System.Drawing.Color.DimGray
        Me.POy6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy6.ForeColor = System.Drawing.Color.Black
        Me.POy6.Location = New System.Drawing.Point(335, 127)
        Me.POy6.MaxLength = 4
        Me.POy6.Name = "POy6"
        Me.POy6.Size = New System.Drawing.Size(37, 18)
        Me.POy6.TabIndex = 2071
        Me.POy6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy6, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy6.Visible = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Black
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label79.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(441, 87)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(41, 19)
        Me.Label79.TabIndex = 1775
        Me.Label79.Text = "- - - -"
        '
        'POy5
        '
        Me.POy5.BackColor = System.Drawing.Color.DimGray
        Me.POy5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy5.ForeColor = System.Drawing.Color.Black
        Me.POy5.Location = New System.Drawing.Point(335, 108)
        Me.POy5.MaxLength = 4
        Me.POy5.Name = "POy5"
        Me.POy5.Size = New System.Drawing.Size(37, 18)
        Me.POy5.TabIndex = 2070
        Me.POy5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy5, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy5.Visible = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label78.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(421, 89)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(20, 15)
        Me.Label78.TabIndex = 1777
        Me.Label78.Text = "w:"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POy4
        '
        Me.POy4.BackColor = System.Drawing.Color.DimGray
        Me.POy4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy4.ForeColor = System.Drawing.Color.Black
        Me.POy4.Location = New System.Drawing.Point(335, 89)
        Me.POy4.MaxLength = 4
        Me.POy4.Name = "POy4"
        Me.POy4.Size = New System.Drawing.Size(37, 18)
        Me.POy4.TabIndex = 2069
        Me.POy4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy4, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy4.Visible = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label77.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(538, 89)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(18, 15)
        Me.Label77.TabIndex = 1778
        Me.Label77.Text = "h:"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POy3
        '
        Me.POy3.BackColor = System.Drawing.Color.DimGray
        Me.POy3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy3.ForeColor = System.Drawing.Color.Black
        Me.POy3.Location = New System.Drawing.Point(335, 70)
        Me.POy3.MaxLength = 4
        Me.POy3.Name = "POy3"
        Me.POy3.Size = New System.Drawing.Size(37, 18)
        Me.POy3.TabIndex = 2068
        Me.POy3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy3, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy3.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Black
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label76.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(557, 106)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(41, 19)
        Me.Label76.TabIndex = 1780
        Me.Label76.Text = "- - - -"
        '
        'POy2
        '
        Me.POy2.BackColor = System.Drawing.Color.DimGray
        Me.POy2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy2.ForeColor = System.Drawing.Color.Black
        Me.POy2.Location = New System.Drawing.Point(335, 51)
        Me.POy2.MaxLength = 4
        Me.POy2.Name = "POy2"
        Me.POy2.Size = New System.Drawing.Size(37, 18)
        Me.POy2.TabIndex = 2067
        Me.POy2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy2, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy2.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Black
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label75.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(441, 106)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(41, 19)
        Me.Label75.TabIndex = 1779
        Me.Label75.Text = "- - - -"
        '
        'POy1
        '
        Me.POy1.BackColor = System.Drawing.Color.DimGray
        Me.POy1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy1.ForeColor = System.Drawing.Color.Black
        Me.POy1.Location = New System.Drawing.Point(335, 32)
        Me.POy1.MaxLength = 9
        Me.POy1.Name = "POy1"
        Me.POy1.Size = New System.Drawing.Size(37, 18)
        Me.POy1.TabIndex = 2066
        Me.POy1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.POy1, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy1.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label74.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(421, 108)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(20, 15)
        Me.Label74.TabIndex = 1781
        Me.Label74.Text = "w:"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label73.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(538, 108)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(18, 15)
        Me.Label73.TabIndex = 1782
        Me.Label73.Text = "h:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Black
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label72.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(557, 125)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(41, 19)
        Me.Label72.TabIndex = 1784
        Me.Label72.Text = "- - - -"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Black
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label71.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(441, 125)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(41, 19)
        Me.Label71.TabIndex = 1783
        Me.Label71.Text = "- - - -"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(421, 127)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(20, 15)
        Me.Label70.TabIndex = 1785
        Me.Label70.Text = "w:"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(538, 127)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(18, 15)
        Me.Label69.TabIndex = 1786
        Me.Label69.Text = "h:"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Black
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label68.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(557, 144)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(41, 19)
        Me.Label68.TabIndex = 1788
        Me.Label68.Text = "- - - -"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Black
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label67.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(441, 144)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(41, 19)
        Me.Label67.TabIndex = 1787
        Me.Label67.Text = "- - - -"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(421, 146)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(20, 15)
        Me.Label66.TabIndex = 1789
        Me.Label66.Text = "w:"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POx8
        '
        Me.POx8.BackColor = System.Drawing.Color.DimGray
        Me.POx8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx8.ForeColor = System.Drawing.Color.Black
        Me.POx8.Location = New System.Drawing.Point(218, 165)
        Me.POx8.MaxLength = 4
        Me.POx8.Name = "POx8"
        Me.POx8.Size = New System.Drawing.Size(37, 18)
        Me.POx8.TabIndex = 2049
        Me.POx8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx8, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx8.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label65.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(538, 146)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(18, 15)
        Me.Label65.TabIndex = 1790
        Me.Label65.Text = "h:"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POx7
        '
        Me.POx7.BackColor = System.Drawing.Color.DimGray
        Me.POx7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx7.ForeColor = System.Drawing.Color.Black
        Me.POx7.Location = New System.Drawing.Point(218, 146)
        Me.POx7.MaxLength = 4
        Me.POx7.Name = "POx7"
        Me.POx7.Size = New System.Drawing.Size(37, 18)
        Me.POx7.TabIndex = 2048
        Me.POx7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx7, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx7.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Black
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label64.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(557, 163)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(41, 19)
        Me.Label64.TabIndex = 1792
        Me.Label64.Text = "- - - -"
        '
        'POx6
        '
        Me.POx6.BackColor = System.Drawing.Color.DimGray
        Me.POx6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx6.ForeColor = System.Drawing.Color.Black
        Me.POx6.Location = New System.Drawing.Point(218, 127)
        Me.POx6.MaxLength = 4
        Me.POx6.Name = "POx6"
        Me.POx6.Size = New System.Drawing.Size(37, 18)
        Me.POx6.TabIndex = 2047
        Me.POx6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx6, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx6.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Black
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label63.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(441, 163)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(41, 19)
        Me.Label63.TabIndex = 1791
        Me.Label63.Text = "- - - -"
        '
        'POx5
        '
        Me.POx5.BackColor = System.Drawing.Color.DimGray
        Me.POx5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx5.ForeColor = System.Drawing.Color.Black
        Me.POx5.Location = New System.Drawing.Point(218, 108)
        Me.POx5.MaxLength = 4
        Me.POx5.Name = "POx5"
        Me.POx5.Size = New System.Drawing.Size(37, 18)
        Me.POx5.TabIndex = 2046
        Me.POx5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx5, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx5.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(421, 165)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(20, 15)
        Me.Label62.TabIndex = 1793
        Me.Label62.Text = "w:"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POx4
        '
        Me.POx4.BackColor = System.Drawing.Color.DimGray
        Me.POx4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx4.ForeColor = System.Drawing.Color.Black
        Me.POx4.Location = New System.Drawing.Point(218, 89)
        Me.POx4.MaxLength = 4
        Me.POx4.Name = "POx4"
        Me.POx4.Size = New System.Drawing.Size(37, 18)
        Me.POx4.TabIndex = 2045
        Me.POx4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx4, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx4.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label61.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(538, 165)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(18, 15)
        Me.Label61.TabIndex = 1794
        Me.Label61.Text = "h:"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POx3
        '
        Me.POx3.BackColor = System.Drawing.Color.DimGray
        Me.POx3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx3.ForeColor = System.Drawing.Color.Black
        Me.POx3.Location = New System.Drawing.Point(218, 70)
        Me.POx3.MaxLength = 4
        Me.POx3.Name = "POx3"
        Me.POx3.Size = New System.Drawing.Size(37, 18)
        Me.POx3.TabIndex = 2044
        Me.POx3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx3, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx3.Visible = False
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label191.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.White
        Me.Label191.Location = New System.Drawing.Point(6, 77)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(105, 41)
        Me.Label191.TabIndex = 1971
        Me.Label191.Text = "Pop Out Video " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Picture Frames 9 -16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Locations / Sizes"
        '
        'POx2
        '
        Me.POx2.BackColor = System.Drawing.Color.DimGray
        Me.POx2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx2.ForeColor = System.Drawing.Color.Black
        Me.POx2.Location = New System.Drawing.Point(218, 51)
        Me.POx2.MaxLength = 4
        Me.POx2.Name = "POx2"
        Me.POx2.Size = New System.Drawing.Size(37, 18)
        Me.POx2.TabIndex = 2043
        Me.POx2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx2, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx2.Visible = False
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label218.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.White
        Me.Label218.Location = New System.Drawing.Point(127, 32)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(15, 15)
        Me.Label218.TabIndex = 1991
        Me.Label218.Text = "9"
        '
        'POx1
        '
        Me.POx1.BackColor = System.Drawing.Color.DimGray
        Me.POx1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx1.ForeColor = System.Drawing.Color.Black
        Me.POx1.Location = New System.Drawing.Point(218, 32)
        Me.POx1.MaxLength = 4
        Me.POx1.Name = "POx1"
        Me.POx1.Size = New System.Drawing.Size(37, 18)
        Me.POx1.TabIndex = 2042
        Me.POx1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.POx1, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo que deseas que" &
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx1.Visible = False
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label217.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.White
        Me.Label217.Location = New System.Drawing.Point(127, 51)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(21, 15)
        Me.Label217.TabIndex = 1992
        Me.Label217.Text = "10"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BackColor = System.Drawing.Color.Transparent
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label216.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.White
        Me.Label216.Location = New System.Drawing.Point(127, 70)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(21, 15)
        Me.Label216.TabIndex = 1993
        Me.Label216.Text = "11"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BackColor = System.Drawing.Color.Transparent
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label215.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.White
        Me.Label215.Location = New System.Drawing.Point(127, 89)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(21, 15)
        Me.Label215.TabIndex = 1994
        Me.Label215.Text = "12"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.BackColor = System.Drawing.Color.Transparent
        Me.Label214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label214.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.White
        Me.Label214.Location = New System.Drawing.Point(127, 108)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(21, 15)
        Me.Label214.TabIndex = 1995
        Me.Label214.Text = "13"
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.BackColor = System.Drawing.Color.Transparent
        Me.Label213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label213.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.White
        Me.Label213.Location = New System.Drawing.Point(127, 127)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(21, 15)
        Me.Label213.TabIndex = 1996
        Me.Label213.Text = "14"
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.BackColor = System.Drawing.Color.Transparent
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label212.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.White
        Me.Label212.Location = New System.Drawing.Point(127, 146)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(21, 15)
        Me.Label212.TabIndex = 1997
        Me.Label212.Text = "15"
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.BackColor = System.Drawing.Color.Transparent
        Me.Label211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label211.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.White
        Me.Label211.Location = New System.Drawing.Point(127, 165)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(21, 15)
        Me.Label211.TabIndex = 1998
        Me.Label211.Text = "16"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.BackColor = System.Drawing.Color.Transparent
        Me.Label234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label234.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.White
        Me.Label234.Location = New System.Drawing.Point(391, 32)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(15, 15)
        Me.Label234.TabIndex = 2016
        Me.Label234.Text = "9"
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.BackColor = System.Drawing.Color.Transparent
        Me.Label233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label233.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.White
        Me.Label233.Location = New System.Drawing.Point(391, 51)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(21, 15)
        Me.Label233.TabIndex = 2017
        Me.Label233.Text = "10"
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label227.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.White
        Me.Label227.Location = New System.Drawing.Point(391, 165)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(21, 15)
        Me.Label227.TabIndex = 2023
        Me.Label227.Text = "16"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.BackColor = System.Drawing.Color.Transparent
        Me.Label232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label232.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.White
        Me.Label232.Location = New System.Drawing.Point(391, 70)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(21, 15)
        Me.Label232.TabIndex = 2018
        Me.Label232.Text = "11"
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.BackColor = System.Drawing.Color.Transparent
        Me.Label228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label228.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.White
        Me.Label228.Location = New System.Drawing.Point(391, 146)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(21, 15)
        Me.Label228.TabIndex = 2022
        Me.Label228.Text = "15"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.BackColor = System.Drawing.Color.Transparent
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label231.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.White
        Me.Label231.Location = New System.Drawing.Point(391, 89)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(21, 15)
        Me.Label231.TabIndex = 2019
        Me.Label231.Text = "12"
    End Sub


End Class
