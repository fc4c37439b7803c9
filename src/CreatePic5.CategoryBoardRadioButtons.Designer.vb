Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'RadioButton53
        '
        Me.RadioButton53.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton53.TabIndex = 22
        Me.RadioButton53.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton53, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton54.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton54.ForeColor = System.Drawing.Color.White
        Me.RadioButton54.Location = New System.Drawing.Point(216, 55)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton54.TabIndex = 23
        Me.RadioButton54.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton54, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        Me.RadioButton55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton55.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton55.ForeColor = System.Drawing.Color.White
        Me.RadioButton55.Location = New System.Drawing.Point(216, 72)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton55.TabIndex = 24
        Me.RadioButton55.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton55, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton56.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton56.ForeColor = System.Drawing.Color.White
        Me.RadioButton56.Location = New System.Drawing.Point(216, 89)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton56.TabIndex = 25
        Me.RadioButton56.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton56, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton57.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton57.ForeColor = System.Drawing.Color.White
        Me.RadioButton57.Location = New System.Drawing.Point(216, 106)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton57.TabIndex = 26
        Me.RadioButton57.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton57, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton58.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton58.ForeColor = System.Drawing.Color.White
        Me.RadioButton58.Location = New System.Drawing.Point(216, 123)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton58.TabIndex = 27
        Me.RadioButton58.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton58, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton59.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton59.ForeColor = System.Drawing.Color.White
        Me.RadioButton59.Location = New System.Drawing.Point(216, 140)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(13, 10)
        Me.RadioButton59.TabIndex = 28
        Me.RadioButton59.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton59, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton60.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton60.ForeColor = System.Drawing.Color.White
        Me.RadioButton60.Location = New System.Drawing.Point(216, 160)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton60.TabIndex = 29
        Me.RadioButton60.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton60, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'RadioButton61
        '
        Me.RadioButton61.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton61.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton61.ForeColor = System.Drawing.Color.White
        Me.RadioButton61.Location = New System.Drawing.Point(4, 4)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton61.TabIndex = 0
        Me.RadioButton61.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton61, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton62.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton62.ForeColor = System.Drawing.Color.White
        Me.RadioButton62.Location = New System.Drawing.Point(4, 7)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton62.TabIndex = 1
        Me.RadioButton62.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton62, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'RadioButton63
        '
        Me.RadioButton63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton63.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton63.ForeColor = System.Drawing.Color.White
        Me.RadioButton63.Location = New System.Drawing.Point(4, 10)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton63.TabIndex = 2
        Me.RadioButton63.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton63, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton64.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton64.ForeColor = System.Drawing.Color.White
        Me.RadioButton64.Location = New System.Drawing.Point(4, 13)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton64.TabIndex = 3
        Me.RadioButton64.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton64, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'RadioButton65
        '
        Me.RadioButton65.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton65.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton65.ForeColor = System.Drawing.Color.White
        Me.RadioButton65.Location = New System.Drawing.Point(4, 16)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton65.TabIndex = 4
        Me.RadioButton65.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton65, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'RadioButton66
        '
        Me.RadioButton66.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton66.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton66.ForeColor = System.Drawing.Color.White
        Me.RadioButton66.Location = New System.Drawing.Point(4, 19)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton66.TabIndex = 5
        Me.RadioButton66.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton66, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'RadioButton67
        '
        Me.RadioButton67.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton67.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton67.ForeColor = System.Drawing.Color.White
        Me.RadioButton67.Location = New System.Drawing.Point(4, 22)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton67.TabIndex = 6
        Me.RadioButton67.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton67, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton68.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton68.ForeColor = System.Drawing.Color.White
        Me.RadioButton68.Location = New System.Drawing.Point(4, 25)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton68.TabIndex = 7
        Me.RadioButton68.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton68, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton69.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton69.ForeColor = System.Drawing.Color.White
        Me.RadioButton69.Location = New System.Drawing.Point(4, 28)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton69.TabIndex = 8
        Me.RadioButton69.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton69, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'RadioButton70
        '
        Me.RadioButton70.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton70.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton70.ForeColor = System.Drawing.Color.White
        Me.RadioButton70.Location = New System.Drawing.Point(4, 31)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(8, 4)
        Me.RadioButton70.TabIndex = 9
        Me.RadioButton70.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton70, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'RadioButton71
        '
        Me.RadioButton71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton71.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton71.ForeColor = System.Drawing.Color.White
        Me.RadioButton71.Location = New System.Drawing.Point(19, 4)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton71.TabIndex = 10
        Me.RadioButton71.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton71, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'RadioButton72
        '
        Me.RadioButton72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton72.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton72.ForeColor = System.Drawing.Color.White
        Me.RadioButton72.Location = New System.Drawing.Point(19, 7)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton72.TabIndex = 11
        Me.RadioButton72.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton72, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'RadioButton73
        '
        Me.RadioButton73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton73.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton73.ForeColor = System.Drawing.Color.White
        Me.RadioButton73.Location = New System.Drawing.Point(19, 10)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton73.TabIndex = 12
        Me.RadioButton73.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton73, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'RadioButton74
        '
        Me.RadioButton74.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton74.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton74.ForeColor = System.Drawing.Color.White
        Me.RadioButton74.Location = New System.Drawing.Point(19, 13)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton74.TabIndex = 13
        Me.RadioButton74.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton74, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton75.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton75.ForeColor = System.Drawing.Color.White
        Me.RadioButton75.Location = New System.Drawing.Point(19, 16)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton75.TabIndex = 14
        Me.RadioButton75.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton75, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'RadioButton76
        '
        Me.RadioButton76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton76.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton76.ForeColor = System.Drawing.Color.White
        Me.RadioButton76.Location = New System.Drawing.Point(19, 19)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton76.TabIndex = 15
        Me.RadioButton76.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton76, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'RadioButton77
        '
        Me.RadioButton77.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton77.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton77.ForeColor = System.Drawing.Color.White
        Me.RadioButton77.Location = New System.Drawing.Point(19, 22)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton77.TabIndex = 16
        Me.RadioButton77.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton77, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'RadioButton78
        '
        Me.RadioButton78.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton78.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton78.ForeColor = System.Drawing.Color.White
        Me.RadioButton78.Location = New System.Drawing.Point(19, 25)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton78.TabIndex = 17
        Me.RadioButton78.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton78, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'RadioButton79
        '
        Me.RadioButton79.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton79.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton79.ForeColor = System.Drawing.Color.White
        Me.RadioButton79.Location = New System.Drawing.Point(19, 28)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(8, 1)
        Me.RadioButton79.TabIndex = 18
        Me.RadioButton79.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton79, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'RadioButton80
        '
        Me.RadioButton80.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton80.AutoSize = True
        Me.RadioButton80.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton80.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton80.ForeColor = System.Drawing.Color.White
        Me.RadioButton80.Location = New System.Drawing.Point(19, 31)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(8, 4)
        Me.RadioButton80.TabIndex = 19
        Me.RadioButton80.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton80, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton80.UseVisualStyleBackColor = True
        '
        'RadioButton81
        '
        Me.RadioButton81.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton81.AutoSize = True
        Me.RadioButton81.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton81.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton81.ForeColor = System.Drawing.Color.White
        Me.RadioButton81.Location = New System.Drawing.Point(34, 4)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(9, 1)
        Me.RadioButton81.TabIndex = 20
        Me.RadioButton81.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton81, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton81.UseVisualStyleBackColor = True
        '
        'RadioButton82
        '
        Me.RadioButton82.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton82.AutoSize = True
        Me.RadioButton82.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton82.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton82.ForeColor = System.Drawing.Color.White
        Me.RadioButton82.Location = New System.Drawing.Point(34, 7)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(9, 1)
        Me.RadioButton82.TabIndex = 21
        Me.RadioButton82.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton82, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton82.UseVisualStyleBackColor = True
        '
        'RadioButton83
        '
        Me.RadioButton83.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton83.AutoSize = True
        Me.RadioButton83.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton83.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton83.ForeColor = System.Drawing.Color.White
        Me.RadioButton83.Location = New System.Drawing.Point(34, 10)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(9, 1)
        Me.RadioButton83.TabIndex = 22
        Me.RadioButton83.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton83, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton83.UseVisualStyleBackColor = True
        '
        'RadioButton84
        '
        Me.RadioButton84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton84.AutoSize = True
        Me.RadioButton84.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton84.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton84.ForeColor = System.Drawing.Color.White
        Me.RadioButton84.Location = New System.Drawing.Point(34, 13)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(9, 1)
        Me.RadioButton84.TabIndex = 23
        Me.RadioButton84.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton84, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton84.UseVisualStyleBackColor = True
        '
        'RadioButton85
        '
        Me.RadioButton85.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton85.AutoSize = True
        Me.RadioButton85.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton85.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton85.ForeColor = System.Drawing.Color.White
        Me.RadioButton85.Location = New System.Drawing.Point(34, 16)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(9, 1)
        Me.RadioButton85.TabIndex = 24
        Me.RadioButton85.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton85, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton85.UseVisualStyleBackColor = True
        '
        'RadioButton86
        '
        Me.RadioButton86.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton86.AutoSize = True
        Me.RadioButton86.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton86.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton86.ForeColor = System.Drawing.Color.White
        Me.RadioButton86.Location = New System.Drawing.Point(34, 19)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(9, 1)
        Me.RadioButton86.TabIndex = 25
        Me.RadioButton86.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton86, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton86.UseVisualStyleBackColor = True
        '
        'RadioButton87
        '
        Me.RadioButton87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton87.AutoSize = True
        Me.RadioButton87.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton87.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton87.ForeColor = System.Drawing.Color.White
        Me.RadioButton87.Location = New System.Drawing.Point(34, 22)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(9, 1)
        Me.RadioButton87.TabIndex = 26
        Me.RadioButton87.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton87, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton87.UseVisualStyleBackColor = True
        '
        'RadioButton88
        '
        Me.RadioButton88.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton88.AutoSize = True
        Me.RadioButton88.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton88.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton88.ForeColor = System.Drawing.Color.White
        Me.RadioButton88.Location = New System.Drawing.Point(34, 25)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(9, 1)
        Me.RadioButton88.TabIndex = 27
        Me.RadioButton88.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton88, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton88.UseVisualStyleBackColor = True
        '
        'RadioButton89
        '
        Me.RadioButton89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton89.AutoSize = True
        Me.RadioButton89.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton89.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton89.ForeColor = System.Drawing.Color.White
        Me.RadioButton89.Location = New System.Drawing.Point(34, 28)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(9, 1)
        Me.RadioButton89.TabIndex = 28
        Me.RadioButton89.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton89, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton89.UseVisualStyleBackColor = True
        '
        'RadioButton90
        '
        Me.RadioButton90.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton90.AutoSize = True
        Me.RadioButton90.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton90.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton90.ForeColor = System.Drawing.Color.White
        Me.RadioButton90.Location = New System.Drawing.Point(34, 31)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(9, 4)
        Me.RadioButton90.TabIndex = 29
        Me.RadioButton90.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton90, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton90.UseVisualStyleBackColor = True
        '
        'RadioButton91
        '
        Me.RadioButton91.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton91.AutoSize = True
        Me.RadioButton91.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton91.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton91.ForeColor = System.Drawing.Color.White
        Me.RadioButton91.Location = New System.Drawing.Point(8, 4)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton91.TabIndex = 0
        Me.RadioButton91.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton91, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton91.UseVisualStyleBackColor = True
        '
        'RadioButton92
        '
        Me.RadioButton92.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton92.AutoSize = True
        Me.RadioButton92.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton92.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton92.ForeColor = System.Drawing.Color.White
        Me.RadioButton92.Location = New System.Drawing.Point(8, 7)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton92.TabIndex = 1
        Me.RadioButton92.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton92, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton92.UseVisualStyleBackColor = True
        '
        'RadioButton93
        '
        Me.RadioButton93.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton93.AutoSize = True
        Me.RadioButton93.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton93.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton93.ForeColor = System.Drawing.Color.White
        Me.RadioButton93.Location = New System.Drawing.Point(8, 10)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton93.TabIndex = 2
        Me.RadioButton93.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton93, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton93.UseVisualStyleBackColor = True
        '
        'RadioButton94
        '
        Me.RadioButton94.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton94.AutoSize = True
        Me.RadioButton94.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton94.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton94.ForeColor = System.Drawing.Color.White
        Me.RadioButton94.Location = New System.Drawing.Point(8, 13)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton94.TabIndex = 3
        Me.RadioButton94.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton94, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton94.UseVisualStyleBackColor = True
        '
        'RadioButton95
        '
        Me.RadioButton95.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton95.AutoSize = True
        Me.RadioButton95.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton95.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton95.ForeColor = System.Drawing.Color.White
        Me.RadioButton95.Location = New System.Drawing.Point(8, 16)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton95.TabIndex = 4
        Me.RadioButton95.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton95, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton95.UseVisualStyleBackColor = True
        '
        'RadioButton96
        '
        Me.RadioButton96.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton96.AutoSize = True
        Me.RadioButton96.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton96.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton96.ForeColor = System.Drawing.Color.White
        Me.RadioButton96.Location = New System.Drawing.Point(8, 19)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton96.TabIndex = 5
        Me.RadioButton96.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton96, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton96.UseVisualStyleBackColor = True
        '
        'RadioButton97
        '
        Me.RadioButton97.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton97.AutoSize = True
        Me.RadioButton97.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton97.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton97.ForeColor = System.Drawing.Color.White
        Me.RadioButton97.Location = New System.Drawing.Point(8, 22)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton97.TabIndex = 6
        Me.RadioButton97.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton97, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton97.UseVisualStyleBackColor = True
        '
        'RadioButton98
        '
        Me.RadioButton98.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton98.AutoSize = True
        Me.RadioButton98.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton98.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton98.ForeColor = System.Drawing.Color.White
        Me.RadioButton98.Location = New System.Drawing.Point(8, 25)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton98.TabIndex = 7
        Me.RadioButton98.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton98, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton98.UseVisualStyleBackColor = True
        '
        'RadioButton99
        '
        Me.RadioButton99.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton99.AutoSize = True
        Me.RadioButton99.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton99.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton99.ForeColor = System.Drawing.Color.White
        Me.RadioButton99.Location = New System.Drawing.Point(8, 28)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton99.TabIndex = 8
        Me.RadioButton99.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton99, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton99.UseVisualStyleBackColor = True
        '
        'RadioButton100
        '
        Me.RadioButton100.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton100.AutoSize = True
        Me.RadioButton100.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton100.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton100.ForeColor = System.Drawing.Color.White
        Me.RadioButton100.Location = New System.Drawing.Point(8, 31)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(13, 2)
        Me.RadioButton100.TabIndex = 9
        Me.RadioButton100.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton100, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton100.UseVisualStyleBackColor = True
        '
        'RadioButton101
        '
        Me.RadioButton101.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton101.AutoSize = True
        Me.RadioButton101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton101.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton101.ForeColor = System.Drawing.Color.White
        Me.RadioButton101.Location = New System.Drawing.Point(36, 4)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton101.TabIndex = 10
        Me.RadioButton101.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton101, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton101.UseVisualStyleBackColor = True
        '
        'RadioButton102
        '
        Me.RadioButton102.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton102.AutoSize = True
        Me.RadioButton102.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton102.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton102.ForeColor = System.Drawing.Color.White
        Me.RadioButton102.Location = New System.Drawing.Point(36, 7)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton102.TabIndex = 11
        Me.RadioButton102.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton102, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton102.UseVisualStyleBackColor = True
        '
        'RadioButton103
        '
        Me.RadioButton103.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton103.AutoSize = True
        Me.RadioButton103.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton103.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton103.ForeColor = System.Drawing.Color.White
        Me.RadioButton103.Location = New System.Drawing.Point(36, 10)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton103.TabIndex = 12
        Me.RadioButton103.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton103, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton103.UseVisualStyleBackColor = True
        '
        'RadioButton104
        '
        Me.RadioButton104.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton104.AutoSize = True
        Me.RadioButton104.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton104.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton104.ForeColor = System.Drawing.Color.White
        Me.RadioButton104.Location = New System.Drawing.Point(36, 13)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton104.TabIndex = 13
        Me.RadioButton104.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton104, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton104.UseVisualStyleBackColor = True
        '
        'RadioButton105
        '
        Me.RadioButton105.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton105.AutoSize = True
        Me.RadioButton105.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton105.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton105.ForeColor = System.Drawing.Color.White
        Me.RadioButton105.Location = New System.Drawing.Point(36, 16)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton105.TabIndex = 14
        Me.RadioButton105.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton105, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton105.UseVisualStyleBackColor = True
        '
        'RadioButton106
        '
        Me.RadioButton106.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton106.AutoSize = True
        Me.RadioButton106.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton106.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton106.ForeColor = System.Drawing.Color.White
        Me.RadioButton106.Location = New System.Drawing.Point(36, 19)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton106.TabIndex = 15
        Me.RadioButton106.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton106, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton106.UseVisualStyleBackColor = True
        '
        'RadioButton107
        '
        Me.RadioButton107.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton107.AutoSize = True
        Me.RadioButton107.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton107.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton107.ForeColor = System.Drawing.Color.White
        Me.RadioButton107.Location = New System.Drawing.Point(36, 22)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton107.TabIndex = 16
        Me.RadioButton107.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton107, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton107.UseVisualStyleBackColor = True
        '
        'RadioButton108
        '
        Me.RadioButton108.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton108.AutoSize = True
        Me.RadioButton108.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton108.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton108.ForeColor = System.Drawing.Color.White
        Me.RadioButton108.Location = New System.Drawing.Point(36, 25)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton108.TabIndex = 17
        Me.RadioButton108.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton108, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton108.UseVisualStyleBackColor = True
        '
        'RadioButton109
        '
        Me.RadioButton109.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton109.AutoSize = True
        Me.RadioButton109.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton109.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton109.ForeColor = System.Drawing.Color.White
        Me.RadioButton109.Location = New System.Drawing.Point(36, 28)
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton109.TabIndex = 18
        Me.RadioButton109.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton109, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton109.UseVisualStyleBackColor = True
        '
        'RadioButton110
        '
        Me.RadioButton110.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton110.AutoSize = True
        Me.RadioButton110.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton110.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton110.ForeColor = System.Drawing.Color.White
        Me.RadioButton110.Location = New System.Drawing.Point(36, 31)
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.Size = New System.Drawing.Size(13, 2)
        Me.RadioButton110.TabIndex = 19
        Me.RadioButton110.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton110, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton110.UseVisualStyleBackColor = True
        '
        'RadioButton111
        '
        Me.RadioButton111.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton111.AutoSize = True
        Me.RadioButton111.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton111.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton111.ForeColor = System.Drawing.Color.White
        Me.RadioButton111.Location = New System.Drawing.Point(64, 4)
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton111.TabIndex = 20
        Me.RadioButton111.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton111, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton111.UseVisualStyleBackColor = True
        '
        'RadioButton112
        '
        Me.RadioButton112.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton112.AutoSize = True
        Me.RadioButton112.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton112.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton112.ForeColor = System.Drawing.Color.White
        Me.RadioButton112.Location = New System.Drawing.Point(64, 7)
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton112.TabIndex = 21
        Me.RadioButton112.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton112, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton112.UseVisualStyleBackColor = True
        '
        'RadioButton113
        '
        Me.RadioButton113.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton113.AutoSize = True
        Me.RadioButton113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton113.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton113.ForeColor = System.Drawing.Color.White
        Me.RadioButton113.Location = New System.Drawing.Point(64, 10)
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.Size = New System.Drawing.Size(13, 1)
        Me.RadioButton113.TabIndex = 22
        Me.RadioButton113.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton113, "Clic to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para Escoger esta Opci" & _
                "ón.")
        Me.RadioButton113.UseVisualStyleBackColor = True
        '
        'RadioButton114
        '
        Me.RadioButton114.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton114.AutoSize = True
        Me.RadioButton114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton114.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton114.ForeColor = System.Drawing.Color.White

    End Sub
End Class
