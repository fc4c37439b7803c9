Partial Class coordinates
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label182
        '
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(17, 15)
        Me.Label182.TabIndex = 1802
        Me.Label182.Text = "y:"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POsy9
        '
        Me.POsy9.BackColor = System.Drawing.Color.DimGray
        Me.POsy9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy9.ForeColor = System.Drawing.Color.Black
        Me.POsy9.Location = New System.Drawing.Point(602, 33)
        Me.POsy9.MaxLength = 4
        Me.POsy9.Name = "POsy9"
        Me.POsy9.Size = New System.Drawing.Size(37, 18)
        Me.POsy9.TabIndex = 2123
        Me.POsy9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsy9, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsy9.Visible = False
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.BackColor = System.Drawing.Color.Black
        Me.Label181.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label181.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Location = New System.Drawing.Point(293, 69)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(41, 19)
        Me.Label181.TabIndex = 1804
        Me.Label181.Text = "- - - -"
        '
        'POsx16
        '
        Me.POsx16.BackColor = System.Drawing.Color.DimGray
        Me.POsx16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx16.ForeColor = System.Drawing.Color.Black
        Me.POsx16.Location = New System.Drawing.Point(485, 166)
        Me.POsx16.MaxLength = 4
        Me.POsx16.Name = "POsx16"
        Me.POsx16.Size = New System.Drawing.Size(37, 18)
        Me.POsx16.TabIndex = 2106
        Me.POsx16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx16, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx16.Visible = False
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Black
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label180.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Location = New System.Drawing.Point(177, 69)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(41, 19)
        Me.Label180.TabIndex = 1803
        Me.Label180.Text = "- - - -"
        '
        'POsx15
        '
        Me.POsx15.BackColor = System.Drawing.Color.DimGray
        Me.POsx15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx15.ForeColor = System.Drawing.Color.Black
        Me.POsx15.Location = New System.Drawing.Point(485, 147)
        Me.POsx15.MaxLength = 4
        Me.POsx15.Name = "POsx15"
        Me.POsx15.Size = New System.Drawing.Size(37, 18)
        Me.POsx15.TabIndex = 2105
        Me.POsx15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx15, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx15.Visible = False
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label179.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label179.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Location = New System.Drawing.Point(157, 71)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(17, 15)
        Me.Label179.TabIndex = 1805
        Me.Label179.Text = "x:"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POsx14
        '
        Me.POsx14.BackColor = System.Drawing.Color.DimGray
        Me.POsx14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx14.ForeColor = System.Drawing.Color.Black
        Me.POsx14.Location = New System.Drawing.Point(485, 128)
        Me.POsx14.MaxLength = 4
        Me.POsx14.Name = "POsx14"
        Me.POsx14.Size = New System.Drawing.Size(37, 18)
        Me.POsx14.TabIndex = 2104
        Me.POsx14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx14, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx14.Visible = False
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label178.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label178.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Location = New System.Drawing.Point(274, 71)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(17, 15)
        Me.Label178.TabIndex = 1806
        Me.Label178.Text = "y:"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POsx13
        '
        Me.POsx13.BackColor = System.Drawing.Color.DimGray
        Me.POsx13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx13.ForeColor = System.Drawing.Color.Black
        Me.POsx13.Location = New System.Drawing.Point(485, 109)
        Me.POsx13.MaxLength = 4
        Me.POsx13.Name = "POsx13"
        Me.POsx13.Size = New System.Drawing.Size(37, 18)
        Me.POsx13.TabIndex = 2103
        Me.POsx13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx13, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx13.Visible = False
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Black
        Me.Label177.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label177.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Location = New System.Drawing.Point(293, 88)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(41, 19)
        Me.Label177.TabIndex = 1808
        Me.Label177.Text = "- - - -"
        '
        'POsx12
        '
        Me.POsx12.BackColor = System.Drawing.Color.DimGray
        Me.POsx12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx12.ForeColor = System.Drawing.Color.Black
        Me.POsx12.Location = New System.Drawing.Point(485, 90)
        Me.POsx12.MaxLength = 4
        Me.POsx12.Name = "POsx12"
        Me.POsx12.Size = New System.Drawing.Size(37, 18)
        Me.POsx12.TabIndex = 2102
        Me.POsx12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx12, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx12.Visible = False
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Black
        Me.Label176.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label176.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Location = New System.Drawing.Point(177, 88)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(41, 19)
        Me.Label176.TabIndex = 1807
        Me.Label176.Text = "- - - -"
        '
        'POsx11
        '
        Me.POsx11.BackColor = System.Drawing.Color.DimGray
        Me.POsx11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx11.ForeColor = System.Drawing.Color.Black
        Me.POsx11.Location = New System.Drawing.Point(485, 71)
        Me.POsx11.MaxLength = 4
        Me.POsx11.Name = "POsx11"
        Me.POsx11.Size = New System.Drawing.Size(37, 18)
        Me.POsx11.TabIndex = 2101
        Me.POsx11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx11, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx11.Visible = False
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label175.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label175.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Location = New System.Drawing.Point(157, 90)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(17, 15)
        Me.Label175.TabIndex = 1809
        Me.Label175.Text = "x:"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POsx10
        '
        Me.POsx10.BackColor = System.Drawing.Color.DimGray
        Me.POsx10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx10.ForeColor = System.Drawing.Color.Black
        Me.POsx10.Location = New System.Drawing.Point(485, 52)
        Me.POsx10.MaxLength = 4
        Me.POsx10.Name = "POsx10"
        Me.POsx10.Size = New System.Drawing.Size(37, 18)
        Me.POsx10.TabIndex = 2100
        Me.POsx10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx10, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx10.Visible = False
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label174.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label174.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.White
        Me.Label174.Location = New System.Drawing.Point(274, 90)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(17, 15)
        Me.Label174.TabIndex = 1810
        Me.Label174.Text = "y:"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POsx9
        '
        Me.POsx9.BackColor = System.Drawing.Color.DimGray
        Me.POsx9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsx9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsx9.ForeColor = System.Drawing.Color.Black
        Me.POsx9.Location = New System.Drawing.Point(485, 33)
        Me.POsx9.MaxLength = 4
        Me.POsx9.Name = "POsx9"
        Me.POsx9.Size = New System.Drawing.Size(37, 18)
        Me.POsx9.TabIndex = 2099
        Me.POsx9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POsx9, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POsx9.Visible = False
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Black
        Me.Label173.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label173.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Location = New System.Drawing.Point(293, 107)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(41, 19)
        Me.Label173.TabIndex = 1812
        Me.Label173.Text = "- - - -"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Black
        Me.Label172.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label172.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.White
        Me.Label172.Location = New System.Drawing.Point(177, 107)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(41, 19)
        Me.Label172.TabIndex = 1811
        Me.Label172.Text = "- - - -"
        '
        'POy16
        '
        Me.POy16.BackColor = System.Drawing.Color.DimGray
        Me.POy16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy16.ForeColor = System.Drawing.Color.Black
        Me.POy16.Location = New System.Drawing.Point(336, 166)
        Me.POy16.MaxLength = 4
        Me.POy16.Name = "POy16"
        Me.POy16.Size = New System.Drawing.Size(37, 18)
        Me.POy16.TabIndex = 2081
        Me.POy16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy16, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy16.Visible = False
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label171.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label171.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.White
        Me.Label171.Location = New System.Drawing.Point(157, 109)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(17, 15)
        Me.Label171.TabIndex = 1813
        Me.Label171.Text = "x:"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POy15
        '
        Me.POy15.BackColor = System.Drawing.Color.DimGray
        Me.POy15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy15.ForeColor = System.Drawing.Color.Black
        Me.POy15.Location = New System.Drawing.Point(336, 147)
        Me.POy15.MaxLength = 4
        Me.POy15.Name = "POy15"
        Me.POy15.Size = New System.Drawing.Size(37, 18)
        Me.POy15.TabIndex = 2080
        Me.POy15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy15, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy15.Visible = False
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label170.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label170.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Location = New System.Drawing.Point(274, 109)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(17, 15)
        Me.Label170.TabIndex = 1814
        Me.Label170.Text = "y:"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POy14
        '
        Me.POy14.BackColor = System.Drawing.Color.DimGray
        Me.POy14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy14.ForeColor = System.Drawing.Color.Black
        Me.POy14.Location = New System.Drawing.Point(336, 128)
        Me.POy14.MaxLength = 4
        Me.POy14.Name = "POy14"
        Me.POy14.Size = New System.Drawing.Size(37, 18)
        Me.POy14.TabIndex = 2079
        Me.POy14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy14, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy14.Visible = False
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Black
        Me.Label169.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label169.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Location = New System.Drawing.Point(293, 126)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(41, 19)
        Me.Label169.TabIndex = 1816
        Me.Label169.Text = "- - - -"
        '
        'POy13
        '
        Me.POy13.BackColor = System.Drawing.Color.DimGray
        Me.POy13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy13.ForeColor = System.Drawing.Color.Black
        Me.POy13.Location = New System.Drawing.Point(336, 109)
        Me.POy13.MaxLength = 4
        Me.POy13.Name = "POy13"
        Me.POy13.Size = New System.Drawing.Size(37, 18)
        Me.POy13.TabIndex = 2078
        Me.POy13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy13, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy13.Visible = False
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Black
        Me.Label168.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label168.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Location = New System.Drawing.Point(177, 126)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(41, 19)
        Me.Label168.TabIndex = 1815
        Me.Label168.Text = "- - - -"
        '
        'POy12
        '
        Me.POy12.BackColor = System.Drawing.Color.DimGray
        Me.POy12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy12.ForeColor = System.Drawing.Color.Black
        Me.POy12.Location = New System.Drawing.Point(336, 90)
        Me.POy12.MaxLength = 4
        Me.POy12.Name = "POy12"
        Me.POy12.Size = New System.Drawing.Size(37, 18)
        Me.POy12.TabIndex = 2077
        Me.POy12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy12, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy12.Visible = False
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label167.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label167.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.White
        Me.Label167.Location = New System.Drawing.Point(157, 128)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(17, 15)
        Me.Label167.TabIndex = 1817
        Me.Label167.Text = "x:"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POy11
        '
        Me.POy11.BackColor = System.Drawing.Color.DimGray
        Me.POy11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy11.ForeColor = System.Drawing.Color.Black
        Me.POy11.Location = New System.Drawing.Point(336, 71)
        Me.POy11.MaxLength = 4
        Me.POy11.Name = "POy11"
        Me.POy11.Size = New System.Drawing.Size(37, 18)
        Me.POy11.TabIndex = 2076
        Me.POy11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy11, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy11.Visible = False
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label166.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label166.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Location = New System.Drawing.Point(274, 128)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(17, 15)
        Me.Label166.TabIndex = 1818
        Me.Label166.Text = "y:"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POy10
        '
        Me.POy10.BackColor = System.Drawing.Color.DimGray
        Me.POy10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy10.ForeColor = System.Drawing.Color.Black
        Me.POy10.Location = New System.Drawing.Point(336, 52)
        Me.POy10.MaxLength = 4
        Me.POy10.Name = "POy10"
        Me.POy10.Size = New System.Drawing.Size(37, 18)
        Me.POy10.TabIndex = 2075
        Me.POy10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy10, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy10.Visible = False
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.BackColor = System.Drawing.Color.Black
        Me.Label165.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label165.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.White
        Me.Label165.Location = New System.Drawing.Point(293, 145)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(41, 19)
        Me.Label165.TabIndex = 1820
        Me.Label165.Text = "- - - -"
        '
        'POy9
        '
        Me.POy9.BackColor = System.Drawing.Color.DimGray
        Me.POy9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POy9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POy9.ForeColor = System.Drawing.Color.Black
        Me.POy9.Location = New System.Drawing.Point(336, 33)
        Me.POy9.MaxLength = 4
        Me.POy9.Name = "POy9"
        Me.POy9.Size = New System.Drawing.Size(37, 18)
        Me.POy9.TabIndex = 2074
        Me.POy9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POy9, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POy9.Visible = False
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Black
        Me.Label164.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label164.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(177, 145)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(41, 19)
        Me.Label164.TabIndex = 1819
        Me.Label164.Text = "- - - -"
        '
        'POx16
        '
        Me.POx16.BackColor = System.Drawing.Color.DimGray
        Me.POx16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx16.ForeColor = System.Drawing.Color.Black
        Me.POx16.Location = New System.Drawing.Point(219, 166)
        Me.POx16.MaxLength = 4
        Me.POx16.Name = "POx16"
        Me.POx16.Size = New System.Drawing.Size(37, 18)
        Me.POx16.TabIndex = 2057
        Me.POx16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx16, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx16.Visible = False
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label163.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label163.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.White
        Me.Label163.Location = New System.Drawing.Point(157, 147)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(17, 15)
        Me.Label163.TabIndex = 1821
        Me.Label163.Text = "x:"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POx15
        '
        Me.POx15.BackColor = System.Drawing.Color.DimGray
        Me.POx15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx15.ForeColor = System.Drawing.Color.Black
        Me.POx15.Location = New System.Drawing.Point(219, 147)
        Me.POx15.MaxLength = 4
        Me.POx15.Name = "POx15"
        Me.POx15.Size = New System.Drawing.Size(37, 18)
        Me.POx15.TabIndex = 2056
        Me.POx15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx15, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx15.Visible = False
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label162.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Location = New System.Drawing.Point(274, 147)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(17, 15)
        Me.Label162.TabIndex = 1822
        Me.Label162.Text = "y:"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POx14
        '
        Me.POx14.BackColor = System.Drawing.Color.DimGray
        Me.POx14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx14.ForeColor = System.Drawing.Color.Black
        Me.POx14.Location = New System.Drawing.Point(219, 128)
        Me.POx14.MaxLength = 4
        Me.POx14.Name = "POx14"
        Me.POx14.Size = New System.Drawing.Size(37, 18)
        Me.POx14.TabIndex = 2055
        Me.POx14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx14, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx14.Visible = False
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Black
        Me.Label161.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label161.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.Location = New System.Drawing.Point(293, 164)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(41, 19)
        Me.Label161.TabIndex = 1824
        Me.Label161.Text = "- - - -"
        '
        'POx13
        '
        Me.POx13.BackColor = System.Drawing.Color.DimGray
        Me.POx13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx13.ForeColor = System.Drawing.Color.Black
        Me.POx13.Location = New System.Drawing.Point(219, 109)
        Me.POx13.MaxLength = 4
        Me.POx13.Name = "POx13"
        Me.POx13.Size = New System.Drawing.Size(37, 18)
        Me.POx13.TabIndex = 2054
        Me.POx13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx13, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx13.Visible = False
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Black
        Me.Label160.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label160.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Location = New System.Drawing.Point(177, 164)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(41, 19)
        Me.Label160.TabIndex = 1823
        Me.Label160.Text = "- - - -"
        '
        'POx12
        '
        Me.POx12.BackColor = System.Drawing.Color.DimGray
        Me.POx12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx12.ForeColor = System.Drawing.Color.Black
        Me.POx12.Location = New System.Drawing.Point(219, 90)
        Me.POx12.MaxLength = 4
        Me.POx12.Name = "POx12"
        Me.POx12.Size = New System.Drawing.Size(37, 18)
        Me.POx12.TabIndex = 2053
        Me.POx12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx12, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx12.Visible = False
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label159.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label159.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.White
        Me.Label159.Location = New System.Drawing.Point(157, 166)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(17, 15)
        Me.Label159.TabIndex = 1825
        Me.Label159.Text = "x:"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POx11
        '
        Me.POx11.BackColor = System.Drawing.Color.DimGray
        Me.POx11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx11.ForeColor = System.Drawing.Color.Black
        Me.POx11.Location = New System.Drawing.Point(219, 71)
        Me.POx11.MaxLength = 4
        Me.POx11.Name = "POx11"
        Me.POx11.Size = New System.Drawing.Size(37, 18)
        Me.POx11.TabIndex = 2052
        Me.POx11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx11, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx11.Visible = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label158.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label158.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.White
        Me.Label158.Location = New System.Drawing.Point(274, 166)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(17, 15)
        Me.Label158.TabIndex = 1826
        Me.Label158.Text = "y:"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'POx10
        '
        Me.POx10.BackColor = System.Drawing.Color.DimGray
        Me.POx10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx10.ForeColor = System.Drawing.Color.Black
        Me.POx10.Location = New System.Drawing.Point(219, 52)
        Me.POx10.MaxLength = 4
        Me.POx10.Name = "POx10"
        Me.POx10.Size = New System.Drawing.Size(37, 18)
        Me.POx10.TabIndex = 2051
        Me.POx10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx10, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx10.Visible = False
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Black
        Me.Label157.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label157.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.White
        Me.Label157.Location = New System.Drawing.Point(558, 31)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(41, 19)
        Me.Label157.TabIndex = 1828
        Me.Label157.Text = "- - - -"
        '
        'POx9
        '
        Me.POx9.BackColor = System.Drawing.Color.DimGray
        Me.POx9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POx9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POx9.ForeColor = System.Drawing.Color.Black
        Me.POx9.Location = New System.Drawing.Point(219, 33)
        Me.POx9.MaxLength = 4
        Me.POx9.Name = "POx9"
        Me.POx9.Size = New System.Drawing.Size(37, 18)
        Me.POx9.TabIndex = 2050
        Me.POx9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.POx9, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de Tiempo " & _
                "que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.POx9.Visible = False
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Black
        Me.Label156.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label156.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.White
        Me.Label156.Location = New System.Drawing.Point(442, 31)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(41, 19)
        Me.Label156.TabIndex = 1827
        Me.Label156.Text = "- - - -"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label201.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.White
        Me.Label201.Location = New System.Drawing.Point(392, 166)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(21, 15)
        Me.Label201.TabIndex = 2031
        Me.Label201.Text = "16"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label155.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label155.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(422, 33)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(18, 15)
        Me.Label155.TabIndex = 1829
        Me.Label155.Text = "X:"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.White
        Me.Label202.Location = New System.Drawing.Point(392, 147)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(21, 15)
        Me.Label202.TabIndex = 2030
        Me.Label202.Text = "15"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label154.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label154.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.White
        Me.Label154.Location = New System.Drawing.Point(539, 33)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(17, 15)
        Me.Label154.TabIndex = 1830
        Me.Label154.Text = "y:"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.White
        Me.Label203.Location = New System.Drawing.Point(392, 128)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(21, 15)
        Me.Label203.TabIndex = 2029
        Me.Label203.Text = "14"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Black
        Me.Label153.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label153.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(558, 50)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(41, 19)
        Me.Label153.TabIndex = 1832
        Me.Label153.Text = "- - - -"
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.White
        Me.Label204.Location = New System.Drawing.Point(392, 109)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(21, 15)
        Me.Label204.TabIndex = 2028
        Me.Label204.Text = "13"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Black
        Me.Label152.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label152.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.White
        Me.Label152.Location = New System.Drawing.Point(442, 50)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(41, 19)
        Me.Label152.TabIndex = 1831
        Me.Label152.Text = "- - - -"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.BackColor = System.Drawing.Color.Transparent
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label205.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.White
        Me.Label205.Location = New System.Drawing.Point(392, 90)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(21, 15)
        Me.Label205.TabIndex = 2027
        Me.Label205.Text = "12"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label151.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label151.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.White
        Me.Label151.Location = New System.Drawing.Point(422, 52)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(18, 15)
        Me.Label151.TabIndex = 1833
        Me.Label151.Text = "X:"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.BackColor = System.Drawing.Color.Transparent
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label206.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.White
        Me.Label206.Location = New System.Drawing.Point(392, 71)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(21, 15)
        Me.Label206.TabIndex = 2026
        Me.Label206.Text = "11"
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label150.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label150.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Location = New System.Drawing.Point(539, 52)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(17, 15)
        Me.Label150.TabIndex = 1834
        Me.Label150.Text = "y:"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.BackColor = System.Drawing.Color.Transparent
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label207.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.White
        Me.Label207.Location = New System.Drawing.Point(392, 52)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(21, 15)
        Me.Label207.TabIndex = 2025
        Me.Label207.Text = "10"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Black
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label149.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Location = New System.Drawing.Point(558, 69)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(41, 19)
        Me.Label149.TabIndex = 1836
        Me.Label149.Text = "- - - -"
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Transparent
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label208.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.White
        Me.Label208.Location = New System.Drawing.Point(392, 33)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(15, 15)
        Me.Label208.TabIndex = 2024
        Me.Label208.Text = "9"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Black
        Me.Label148.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label148.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Location = New System.Drawing.Point(442, 69)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(41, 19)
        Me.Label148.TabIndex = 1835
        Me.Label148.Text = "- - - -"
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.BackColor = System.Drawing.Color.Transparent
        Me.Label219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label219.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.White
        Me.Label219.Location = New System.Drawing.Point(127, 166)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(15, 15)
        Me.Label219.TabIndex = 2006
        Me.Label219.Text = "8"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label147.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label147.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Location = New System.Drawing.Point(422, 71)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(18, 15)
        Me.Label147.TabIndex = 1837
        Me.Label147.Text = "X:"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label220.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.White
        Me.Label220.Location = New System.Drawing.Point(127, 147)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(15, 15)
        Me.Label220.TabIndex = 2005
        Me.Label220.Text = "7"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label146.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label146.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(539, 71)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(17, 15)
        Me.Label146.TabIndex = 1838
        Me.Label146.Text = "y:"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label221.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.White
    End Sub

End Class
