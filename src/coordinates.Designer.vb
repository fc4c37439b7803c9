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

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Creates every control of the form, runs the designer parts that set them up, and sets up
    ''' and places the controls that no part places: the text frames group GroupBox4 and its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CoordClosing = New System.Windows.Forms.Button()
        Me.CoodMinim = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.POy16 = New System.Windows.Forms.TextBox()
        Me.POy15 = New System.Windows.Forms.TextBox()
        Me.POy14 = New System.Windows.Forms.TextBox()
        Me.POy13 = New System.Windows.Forms.TextBox()
        Me.POy12 = New System.Windows.Forms.TextBox()
        Me.POy11 = New System.Windows.Forms.TextBox()
        Me.POy10 = New System.Windows.Forms.TextBox()
        Me.POy9 = New System.Windows.Forms.TextBox()
        Me.POy8 = New System.Windows.Forms.TextBox()
        Me.POy7 = New System.Windows.Forms.TextBox()
        Me.POy6 = New System.Windows.Forms.TextBox()
        Me.POy5 = New System.Windows.Forms.TextBox()
        Me.POy4 = New System.Windows.Forms.TextBox()
        Me.POy3 = New System.Windows.Forms.TextBox()
        Me.POy2 = New System.Windows.Forms.TextBox()
        Me.POy1 = New System.Windows.Forms.TextBox()
        Me.FPy8 = New System.Windows.Forms.TextBox()
        Me.FPy7 = New System.Windows.Forms.TextBox()
        Me.FPy6 = New System.Windows.Forms.TextBox()
        Me.FPy5 = New System.Windows.Forms.TextBox()
        Me.FPy4 = New System.Windows.Forms.TextBox()
        Me.FPy3 = New System.Windows.Forms.TextBox()
        Me.FPy2 = New System.Windows.Forms.TextBox()
        Me.FPy1 = New System.Windows.Forms.TextBox()
        Me.POx16 = New System.Windows.Forms.TextBox()
        Me.POx15 = New System.Windows.Forms.TextBox()
        Me.POx14 = New System.Windows.Forms.TextBox()
        Me.POx13 = New System.Windows.Forms.TextBox()
        Me.POx12 = New System.Windows.Forms.TextBox()
        Me.POx11 = New System.Windows.Forms.TextBox()
        Me.POx10 = New System.Windows.Forms.TextBox()
        Me.POx9 = New System.Windows.Forms.TextBox()
        Me.POx8 = New System.Windows.Forms.TextBox()
        Me.POx7 = New System.Windows.Forms.TextBox()
        Me.POx6 = New System.Windows.Forms.TextBox()
        Me.POx5 = New System.Windows.Forms.TextBox()
        Me.POx4 = New System.Windows.Forms.TextBox()
        Me.POx3 = New System.Windows.Forms.TextBox()
        Me.POx2 = New System.Windows.Forms.TextBox()
        Me.POx1 = New System.Windows.Forms.TextBox()
        Me.FPx8 = New System.Windows.Forms.TextBox()
        Me.FPx7 = New System.Windows.Forms.TextBox()
        Me.FPx6 = New System.Windows.Forms.TextBox()
        Me.FPx5 = New System.Windows.Forms.TextBox()
        Me.FPx4 = New System.Windows.Forms.TextBox()
        Me.FPx3 = New System.Windows.Forms.TextBox()
        Me.FPx2 = New System.Windows.Forms.TextBox()
        Me.FPx1 = New System.Windows.Forms.TextBox()
        Me.POsy16 = New System.Windows.Forms.TextBox()
        Me.POsy15 = New System.Windows.Forms.TextBox()
        Me.POsy14 = New System.Windows.Forms.TextBox()
        Me.POsy13 = New System.Windows.Forms.TextBox()
        Me.POsy12 = New System.Windows.Forms.TextBox()
        Me.POsy11 = New System.Windows.Forms.TextBox()
        Me.POsy10 = New System.Windows.Forms.TextBox()
        Me.POsy9 = New System.Windows.Forms.TextBox()
        Me.POsy8 = New System.Windows.Forms.TextBox()
        Me.POsy7 = New System.Windows.Forms.TextBox()
        Me.POsy6 = New System.Windows.Forms.TextBox()
        Me.POsy5 = New System.Windows.Forms.TextBox()
        Me.POsy4 = New System.Windows.Forms.TextBox()
        Me.POsy3 = New System.Windows.Forms.TextBox()
        Me.POsy2 = New System.Windows.Forms.TextBox()
        Me.POsy1 = New System.Windows.Forms.TextBox()
        Me.FPsy8 = New System.Windows.Forms.TextBox()
        Me.FPsy7 = New System.Windows.Forms.TextBox()
        Me.FPsy6 = New System.Windows.Forms.TextBox()
        Me.FPsy5 = New System.Windows.Forms.TextBox()
        Me.FPsy4 = New System.Windows.Forms.TextBox()
        Me.FPsy3 = New System.Windows.Forms.TextBox()
        Me.FPsy2 = New System.Windows.Forms.TextBox()
        Me.FPsy1 = New System.Windows.Forms.TextBox()
        Me.POsx16 = New System.Windows.Forms.TextBox()
        Me.POsx15 = New System.Windows.Forms.TextBox()
        Me.POsx14 = New System.Windows.Forms.TextBox()
        Me.POsx13 = New System.Windows.Forms.TextBox()
        Me.POsx12 = New System.Windows.Forms.TextBox()
        Me.POsx11 = New System.Windows.Forms.TextBox()
        Me.POsx10 = New System.Windows.Forms.TextBox()
        Me.POsx9 = New System.Windows.Forms.TextBox()
        Me.POsx8 = New System.Windows.Forms.TextBox()
        Me.POsx7 = New System.Windows.Forms.TextBox()
        Me.POsx6 = New System.Windows.Forms.TextBox()
        Me.POsx5 = New System.Windows.Forms.TextBox()
        Me.POsx4 = New System.Windows.Forms.TextBox()
        Me.POsx3 = New System.Windows.Forms.TextBox()
        Me.POsx2 = New System.Windows.Forms.TextBox()
        Me.POsx1 = New System.Windows.Forms.TextBox()
        Me.FPsx8 = New System.Windows.Forms.TextBox()
        Me.FPsx7 = New System.Windows.Forms.TextBox()
        Me.FPsx6 = New System.Windows.Forms.TextBox()
        Me.FPsx5 = New System.Windows.Forms.TextBox()
        Me.FPsx4 = New System.Windows.Forms.TextBox()
        Me.FPsx3 = New System.Windows.Forms.TextBox()
        Me.FPsx2 = New System.Windows.Forms.TextBox()
        Me.FPsx1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Test = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label297 = New System.Windows.Forms.Label()
        Me.Label298 = New System.Windows.Forms.Label()
        Me.SearchPGroupbox = New System.Windows.Forms.GroupBox()
        Me.TabControl6 = New System.Windows.Forms.TabControl()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.GotoNextPage = New System.Windows.Forms.Label()
        Me.Label559 = New System.Windows.Forms.Label()
        Me.MsFSingleGoEjec = New System.Windows.Forms.Button()
        Me.MFuntSingSearch2 = New System.Windows.Forms.TextBox()
        Me.doMsearch2 = New System.Windows.Forms.CheckBox()
        Me.MFuntSingSearch = New System.Windows.Forms.TextBox()
        Me.mouseSingActnOpt1 = New System.Windows.Forms.TextBox()
        Me.mouseSinglePosY = New System.Windows.Forms.TextBox()
        Me.mouseSinglePosX = New System.Windows.Forms.TextBox()
        Me.Label561 = New System.Windows.Forms.Label()
        Me.Label562 = New System.Windows.Forms.Label()
        Me.Label515 = New System.Windows.Forms.Label()
        Me.Label522 = New System.Windows.Forms.Label()
        Me.Label521 = New System.Windows.Forms.Label()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Label520 = New System.Windows.Forms.Label()
        Me.MFuntSearch2 = New System.Windows.Forms.TextBox()
        Me.mouseOutGo = New System.Windows.Forms.Button()
        Me.mouseGo = New System.Windows.Forms.Button()
        Me.Label519 = New System.Windows.Forms.Label()
        Me.mousePosY = New System.Windows.Forms.TextBox()
        Me.Label518 = New System.Windows.Forms.Label()
        Me.mousePosX = New System.Windows.Forms.TextBox()
        Me.mouseOutGo2 = New System.Windows.Forms.Button()
        Me.Label508 = New System.Windows.Forms.Label()
        Me.doMsearch = New System.Windows.Forms.CheckBox()
        Me.Label510 = New System.Windows.Forms.Label()
        Me.Label517 = New System.Windows.Forms.Label()
        Me.Label516 = New System.Windows.Forms.Label()
        Me.MFuntSearch = New System.Windows.Forms.TextBox()
        Me.mseSingleProChk = New System.Windows.Forms.CheckBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.Label686 = New System.Windows.Forms.Label()
        Me.Label685 = New System.Windows.Forms.Label()
        Me.Label558 = New System.Windows.Forms.Label()
        Me.mseSelectAllActive1 = New System.Windows.Forms.Button()
        Me.mseSelectIT1 = New System.Windows.Forms.Button()
        Me.MsFmultiGoEjec1 = New System.Windows.Forms.Button()
        Me.Label541 = New System.Windows.Forms.Label()
        Me.Label560 = New System.Windows.Forms.Label()
        Me.mseMultiProChk5 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk4 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk3 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk2 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk1 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch5b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch5 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch5a = New System.Windows.Forms.TextBox()
        Me.Label538 = New System.Windows.Forms.Label()
        Me.mouseActionOpt5 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult5 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult5 = New System.Windows.Forms.TextBox()
        Me.Label539 = New System.Windows.Forms.Label()
        Me.Label540 = New System.Windows.Forms.Label()
        Me.MmultFSearch4b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch4 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch4a = New System.Windows.Forms.TextBox()
        Me.Label535 = New System.Windows.Forms.Label()
        Me.mouseActionOpt4 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult4 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult4 = New System.Windows.Forms.TextBox()
        Me.Label536 = New System.Windows.Forms.Label()
        Me.Label537 = New System.Windows.Forms.Label()
        Me.MmultFSearch3b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch3 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch3a = New System.Windows.Forms.TextBox()
        Me.Label532 = New System.Windows.Forms.Label()
        Me.mouseActionOpt3 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult3 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult3 = New System.Windows.Forms.TextBox()
        Me.Label533 = New System.Windows.Forms.Label()
        Me.Label534 = New System.Windows.Forms.Label()
        Me.MmultFSearch2b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch2 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch2a = New System.Windows.Forms.TextBox()
        Me.Label529 = New System.Windows.Forms.Label()
        Me.mouseActionOpt2 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult2 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult2 = New System.Windows.Forms.TextBox()
        Me.Label530 = New System.Windows.Forms.Label()
        Me.Label531 = New System.Windows.Forms.Label()
        Me.MmultFSearch1b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch1 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch1a = New System.Windows.Forms.TextBox()
        Me.Label523 = New System.Windows.Forms.Label()
        Me.mouseActionOpt1 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult1 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult1 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label512 = New System.Windows.Forms.Label()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Label689 = New System.Windows.Forms.Label()
        Me.Label688 = New System.Windows.Forms.Label()
        Me.Label687 = New System.Windows.Forms.Label()
        Me.mseSelectIT2 = New System.Windows.Forms.Button()
        Me.mseMultiProChk10 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk9 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk8 = New System.Windows.Forms.CheckBox()
        Me.mseMultiProChk7 = New System.Windows.Forms.CheckBox()
        Me.MsFmultiGoEjec2 = New System.Windows.Forms.Button()
        Me.Label299 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.Label184 = New System.Windows.Forms.Label()
        Me.Label185 = New System.Windows.Forms.Label()
        Me.Label188 = New System.Windows.Forms.Label()
        Me.Label189 = New System.Windows.Forms.Label()
        Me.mseSelectAllActive2 = New System.Windows.Forms.Button()
        Me.mseMultiProChk6 = New System.Windows.Forms.CheckBox()
        Me.Label542 = New System.Windows.Forms.Label()
        Me.MmultFSearch10b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch10 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch10a = New System.Windows.Forms.TextBox()
        Me.Label543 = New System.Windows.Forms.Label()
        Me.mouseActionOpt10 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult10 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult10 = New System.Windows.Forms.TextBox()
        Me.Label544 = New System.Windows.Forms.Label()
        Me.Label545 = New System.Windows.Forms.Label()
        Me.MmultFSearch9b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch9 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch9a = New System.Windows.Forms.TextBox()
        Me.Label546 = New System.Windows.Forms.Label()
        Me.mouseActionOpt9 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult9 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult9 = New System.Windows.Forms.TextBox()
        Me.Label547 = New System.Windows.Forms.Label()
        Me.Label548 = New System.Windows.Forms.Label()
        Me.MmultFSearch8b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch8 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch8a = New System.Windows.Forms.TextBox()
        Me.Label549 = New System.Windows.Forms.Label()
        Me.mouseActionOpt8 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult8 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult8 = New System.Windows.Forms.TextBox()
        Me.Label550 = New System.Windows.Forms.Label()
        Me.Label551 = New System.Windows.Forms.Label()
        Me.MmultFSearch7b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch7 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch7a = New System.Windows.Forms.TextBox()
        Me.Label552 = New System.Windows.Forms.Label()
        Me.mouseActionOpt7 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult7 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult7 = New System.Windows.Forms.TextBox()
        Me.Label553 = New System.Windows.Forms.Label()
        Me.Label554 = New System.Windows.Forms.Label()
        Me.MmultFSearch6b = New System.Windows.Forms.TextBox()
        Me.doMmultiSearch6 = New System.Windows.Forms.CheckBox()
        Me.MmultFSearch6a = New System.Windows.Forms.TextBox()
        Me.Label555 = New System.Windows.Forms.Label()
        Me.mouseActionOpt6 = New System.Windows.Forms.TextBox()
        Me.mousePosYMult6 = New System.Windows.Forms.TextBox()
        Me.mousePosXMult6 = New System.Windows.Forms.TextBox()
        Me.Label556 = New System.Windows.Forms.Label()
        Me.Label557 = New System.Windows.Forms.Label()
        Me.Label511 = New System.Windows.Forms.Label()
        Me.Label509 = New System.Windows.Forms.Label()
        Me.MfuncXLb = New System.Windows.Forms.Label()
        Me.MfuncYlb = New System.Windows.Forms.Label()
        Me.srtMfuncTimer = New System.Windows.Forms.Button()
        Me.stopMfuctimer = New System.Windows.Forms.Button()
        Me.Timer142 = New System.Windows.Forms.Timer(Me.components)
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label174 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label182 = New System.Windows.Forms.Label()
        Me.Label190 = New System.Windows.Forms.Label()
        Me.Label191 = New System.Windows.Forms.Label()
        Me.Label193 = New System.Windows.Forms.Label()
        Me.Label194 = New System.Windows.Forms.Label()
        Me.Label195 = New System.Windows.Forms.Label()
        Me.Label196 = New System.Windows.Forms.Label()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.Label230 = New System.Windows.Forms.Label()
        Me.Label231 = New System.Windows.Forms.Label()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Label243 = New System.Windows.Forms.Label()
        Me.Label244 = New System.Windows.Forms.Label()
        Me.Label245 = New System.Windows.Forms.Label()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.Label251 = New System.Windows.Forms.Label()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.Label254 = New System.Windows.Forms.Label()
        Me.Label255 = New System.Windows.Forms.Label()
        Me.Label256 = New System.Windows.Forms.Label()
        Me.Label257 = New System.Windows.Forms.Label()
        Me.Label258 = New System.Windows.Forms.Label()
        Me.Label259 = New System.Windows.Forms.Label()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label261 = New System.Windows.Forms.Label()
        Me.Label262 = New System.Windows.Forms.Label()
        Me.Label263 = New System.Windows.Forms.Label()
        Me.Label264 = New System.Windows.Forms.Label()
        Me.Label265 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.Label267 = New System.Windows.Forms.Label()
        Me.Label268 = New System.Windows.Forms.Label()
        Me.Label269 = New System.Windows.Forms.Label()
        Me.Label270 = New System.Windows.Forms.Label()
        Me.Label271 = New System.Windows.Forms.Label()
        Me.Label272 = New System.Windows.Forms.Label()
        Me.Label273 = New System.Windows.Forms.Label()
        Me.Label274 = New System.Windows.Forms.Label()
        Me.Label275 = New System.Windows.Forms.Label()
        Me.Label276 = New System.Windows.Forms.Label()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Label278 = New System.Windows.Forms.Label()
        Me.Label279 = New System.Windows.Forms.Label()
        Me.Label280 = New System.Windows.Forms.Label()
        Me.Label281 = New System.Windows.Forms.Label()
        Me.Label282 = New System.Windows.Forms.Label()
        Me.Label283 = New System.Windows.Forms.Label()
        Me.Label284 = New System.Windows.Forms.Label()
        Me.Label285 = New System.Windows.Forms.Label()
        Me.Label286 = New System.Windows.Forms.Label()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Label288 = New System.Windows.Forms.Label()
        Me.Label289 = New System.Windows.Forms.Label()
        Me.Label290 = New System.Windows.Forms.Label()
        Me.Label291 = New System.Windows.Forms.Label()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Label293 = New System.Windows.Forms.Label()
        Me.Label294 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.POy16)
        Me.GroupBox4.Controls.Add(Me.POy15)
        Me.GroupBox4.Controls.Add(Me.POy14)
        Me.GroupBox4.Controls.Add(Me.POy13)
        Me.GroupBox4.Controls.Add(Me.POy12)
        Me.GroupBox4.Controls.Add(Me.POy11)
        Me.GroupBox4.Controls.Add(Me.POy10)
        Me.GroupBox4.Controls.Add(Me.POy9)
        Me.GroupBox4.Controls.Add(Me.POx16)
        Me.GroupBox4.Controls.Add(Me.POx15)
        Me.GroupBox4.Controls.Add(Me.POx14)
        Me.GroupBox4.Controls.Add(Me.POx13)
        Me.GroupBox4.Controls.Add(Me.POx12)
        Me.GroupBox4.Controls.Add(Me.POx11)
        Me.GroupBox4.Controls.Add(Me.POx10)
        Me.GroupBox4.Controls.Add(Me.POx9)
        Me.GroupBox4.Controls.Add(Me.POsy16)
        Me.GroupBox4.Controls.Add(Me.POsy15)
        Me.GroupBox4.Controls.Add(Me.POsy14)
        Me.GroupBox4.Controls.Add(Me.POsy13)
        Me.GroupBox4.Controls.Add(Me.POsy12)
        Me.GroupBox4.Controls.Add(Me.POsy11)
        Me.GroupBox4.Controls.Add(Me.POsy10)
        Me.GroupBox4.Controls.Add(Me.POsy9)
        Me.GroupBox4.Controls.Add(Me.POsx16)
        Me.GroupBox4.Controls.Add(Me.POsx15)
        Me.GroupBox4.Controls.Add(Me.POsx14)
        Me.GroupBox4.Controls.Add(Me.POsx13)
        Me.GroupBox4.Controls.Add(Me.POsx12)
        Me.GroupBox4.Controls.Add(Me.POsx11)
        Me.GroupBox4.Controls.Add(Me.POsx10)
        Me.GroupBox4.Controls.Add(Me.POsx9)
        Me.GroupBox4.Controls.Add(Me.Label297)
        Me.GroupBox4.Controls.Add(Me.Label128)
        Me.GroupBox4.Controls.Add(Me.Label129)
        Me.GroupBox4.Controls.Add(Me.Label132)
        Me.GroupBox4.Controls.Add(Me.Label133)
        Me.GroupBox4.Controls.Add(Me.Label136)
        Me.GroupBox4.Controls.Add(Me.Label137)
        Me.GroupBox4.Controls.Add(Me.Label140)
        Me.GroupBox4.Controls.Add(Me.Label141)
        Me.GroupBox4.Controls.Add(Me.Label144)
        Me.GroupBox4.Controls.Add(Me.Label145)
        Me.GroupBox4.Controls.Add(Me.Label148)
        Me.GroupBox4.Controls.Add(Me.Label149)
        Me.GroupBox4.Controls.Add(Me.Label152)
        Me.GroupBox4.Controls.Add(Me.Label153)
        Me.GroupBox4.Controls.Add(Me.Label156)
        Me.GroupBox4.Controls.Add(Me.Label157)
        Me.GroupBox4.Controls.Add(Me.Label160)
        Me.GroupBox4.Controls.Add(Me.Label161)
        Me.GroupBox4.Controls.Add(Me.Label164)
        Me.GroupBox4.Controls.Add(Me.Label165)
        Me.GroupBox4.Controls.Add(Me.Label168)
        Me.GroupBox4.Controls.Add(Me.Label169)
        Me.GroupBox4.Controls.Add(Me.Label172)
        Me.GroupBox4.Controls.Add(Me.Label173)
        Me.GroupBox4.Controls.Add(Me.Label176)
        Me.GroupBox4.Controls.Add(Me.Label177)
        Me.GroupBox4.Controls.Add(Me.Label180)
        Me.GroupBox4.Controls.Add(Me.Label181)
        Me.GroupBox4.Controls.Add(Me.Label184)
        Me.GroupBox4.Controls.Add(Me.Label185)
        Me.GroupBox4.Controls.Add(Me.Label188)
        Me.GroupBox4.Controls.Add(Me.Label189)
        Me.GroupBox4.Controls.Add(Me.Label126)
        Me.GroupBox4.Controls.Add(Me.Label127)
        Me.GroupBox4.Controls.Add(Me.Label130)
        Me.GroupBox4.Controls.Add(Me.Label131)
        Me.GroupBox4.Controls.Add(Me.Label134)
        Me.GroupBox4.Controls.Add(Me.Label135)
        Me.GroupBox4.Controls.Add(Me.Label138)
        Me.GroupBox4.Controls.Add(Me.Label139)
        Me.GroupBox4.Controls.Add(Me.Label142)
        Me.GroupBox4.Controls.Add(Me.Label143)
        Me.GroupBox4.Controls.Add(Me.Label146)
        Me.GroupBox4.Controls.Add(Me.Label147)
        Me.GroupBox4.Controls.Add(Me.Label150)
        Me.GroupBox4.Controls.Add(Me.Label151)
        Me.GroupBox4.Controls.Add(Me.Label154)
        Me.GroupBox4.Controls.Add(Me.Label155)
        Me.GroupBox4.Controls.Add(Me.Label158)
        Me.GroupBox4.Controls.Add(Me.Label159)
        Me.GroupBox4.Controls.Add(Me.Label162)
        Me.GroupBox4.Controls.Add(Me.Label163)
        Me.GroupBox4.Controls.Add(Me.Label166)
        Me.GroupBox4.Controls.Add(Me.Label167)
        Me.GroupBox4.Controls.Add(Me.Label170)
        Me.GroupBox4.Controls.Add(Me.Label171)
        Me.GroupBox4.Controls.Add(Me.Label174)
        Me.GroupBox4.Controls.Add(Me.Label175)
        Me.GroupBox4.Controls.Add(Me.Label178)
        Me.GroupBox4.Controls.Add(Me.Label179)
        Me.GroupBox4.Controls.Add(Me.Label182)
        Me.GroupBox4.Controls.Add(Me.Label201)
        Me.GroupBox4.Controls.Add(Me.Label202)
        Me.GroupBox4.Controls.Add(Me.Label203)
        Me.GroupBox4.Controls.Add(Me.Label204)
        Me.GroupBox4.Controls.Add(Me.Label205)
        Me.GroupBox4.Controls.Add(Me.Label206)
        Me.GroupBox4.Controls.Add(Me.Label207)
        Me.GroupBox4.Controls.Add(Me.Label208)
        Me.GroupBox4.Controls.Add(Me.Label219)
        Me.GroupBox4.Controls.Add(Me.Label220)
        Me.GroupBox4.Controls.Add(Me.Label221)
        Me.GroupBox4.Controls.Add(Me.Label222)
        Me.GroupBox4.Controls.Add(Me.Label223)
        Me.GroupBox4.Controls.Add(Me.Label224)
        Me.GroupBox4.Controls.Add(Me.Label225)
        Me.GroupBox4.Controls.Add(Me.Label226)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 399)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(649, 193)
        Me.GroupBox4.TabIndex = 2084
        Me.GroupBox4.TabStop = False
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.BackColor = System.Drawing.Color.Transparent
        Me.Label297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label297.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.White
        Me.Label297.Location = New System.Drawing.Point(6, 77)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(101, 41)
        Me.Label297.TabIndex = 1972
        Me.Label297.Text = "Pop Out " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Text Frames 1 - 16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Locations"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label182.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label182.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.White
        Me.Label182.Location = New System.Drawing.Point(274, 52)
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Black
        Me.Label184.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label184.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.White
        Me.Label184.Location = New System.Drawing.Point(177, 50)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(41, 19)
        Me.Label184.TabIndex = 1807
        Me.Label184.Text = "- - - -"
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Black
        Me.Label185.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label185.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.White
        Me.Label185.Location = New System.Drawing.Point(293, 50)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(41, 19)
        Me.Label185.TabIndex = 1808
        Me.Label185.Text = "- - - -"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.BackColor = System.Drawing.Color.Black
        Me.Label188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label188.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.White
        Me.Label188.Location = New System.Drawing.Point(177, 31)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(41, 19)
        Me.Label188.TabIndex = 1809
        Me.Label188.Text = "- - - -"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Black
        Me.Label189.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label189.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(293, 31)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(41, 19)
        Me.Label189.TabIndex = 1810
        Me.Label189.Text = "- - - -"
        '
        'POsy10
        '
        Me.POsy10.BackColor = System.Drawing.Color.DimGray
        Me.POsy10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy10.ForeColor = System.Drawing.Color.Black
        Me.POsy10.Location = New System.Drawing.Point(602, 52)
        Me.POsy10.MaxLength = 4
        Me.POsy10.Name = "POsy10"
        Me.POsy10.Size = New System.Drawing.Size(37, 18)
        Me.POsy10.TabIndex = 2124
        Me.POsy10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.POsy10.Visible = False
        '
        'POsy11
        '
        Me.POsy11.BackColor = System.Drawing.Color.DimGray
        Me.POsy11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy11.ForeColor = System.Drawing.Color.Black
        Me.POsy11.Location = New System.Drawing.Point(602, 71)
        Me.POsy11.MaxLength = 4
        Me.POsy11.Name = "POsy11"
        Me.POsy11.Size = New System.Drawing.Size(37, 18)
        Me.POsy11.TabIndex = 2125
        Me.POsy11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.POsy11.Visible = False
        '
        'POsy12
        '
        Me.POsy12.BackColor = System.Drawing.Color.DimGray
        Me.POsy12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy12.ForeColor = System.Drawing.Color.Black
        Me.POsy12.Location = New System.Drawing.Point(602, 90)
        Me.POsy12.MaxLength = 4
        Me.POsy12.Name = "POsy12"
        Me.POsy12.Size = New System.Drawing.Size(37, 18)
        Me.POsy12.TabIndex = 2126
        Me.POsy12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.POsy12.Visible = False
        '
        'POsy13
        '
        Me.POsy13.BackColor = System.Drawing.Color.DimGray
        Me.POsy13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy13.ForeColor = System.Drawing.Color.Black
        Me.POsy13.Location = New System.Drawing.Point(602, 109)
        Me.POsy13.MaxLength = 4
        Me.POsy13.Name = "POsy13"
        Me.POsy13.Size = New System.Drawing.Size(37, 18)
        Me.POsy13.TabIndex = 2127
        Me.POsy13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.POsy13.Visible = False
        '
        'POsy14
        '
        Me.POsy14.BackColor = System.Drawing.Color.DimGray
        Me.POsy14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy14.ForeColor = System.Drawing.Color.Black
        Me.POsy14.Location = New System.Drawing.Point(602, 128)
        Me.POsy14.MaxLength = 4
        Me.POsy14.Name = "POsy14"
        Me.POsy14.Size = New System.Drawing.Size(37, 18)
        Me.POsy14.TabIndex = 2128
        Me.POsy14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.POsy14.Visible = False
        '
        'POsy15
        '
        Me.POsy15.BackColor = System.Drawing.Color.DimGray
        Me.POsy15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy15.ForeColor = System.Drawing.Color.Black
        Me.POsy15.Location = New System.Drawing.Point(602, 147)
        Me.POsy15.MaxLength = 4
        Me.POsy15.Name = "POsy15"
        Me.POsy15.Size = New System.Drawing.Size(37, 18)
        Me.POsy15.TabIndex = 2129
        Me.POsy15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.POsy15.Visible = False
        '
        'POsy16
        '
        Me.POsy16.BackColor = System.Drawing.Color.DimGray
        Me.POsy16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.POsy16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.POsy16.ForeColor = System.Drawing.Color.Black
        Me.POsy16.Location = New System.Drawing.Point(602, 166)
        Me.POsy16.MaxLength = 4
        Me.POsy16.Name = "POsy16"
        Me.POsy16.Size = New System.Drawing.Size(37, 18)
        Me.POsy16.TabIndex = 2130
        Me.POsy16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.POsy16.Visible = False
        '
        'SearchPGroupbox
        '
        Me.SearchPGroupbox.Name = "SearchPGroupbox"
        Me.SearchPGroupbox.Size = New System.Drawing.Size(0, 0)
        Me.SearchPGroupbox.TabStop = False
        Me.SearchPGroupbox.Visible = False
        '
        'coordinates
        '
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label253 As System.Windows.Forms.Label
    Friend WithEvents Label254 As System.Windows.Forms.Label
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label258 As System.Windows.Forms.Label
    Friend WithEvents Label259 As System.Windows.Forms.Label
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Label278 As System.Windows.Forms.Label
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
