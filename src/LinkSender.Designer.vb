<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinkSender
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LinkSender))
        Me.txtServer = New System.Windows.Forms.TextBox()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtfile = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtMsg = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.anadirEnlace = New System.Windows.Forms.Button()
        Me.anadirUnEnlace = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ClearAddedLinks = New System.Windows.Forms.Button()
        Me.Exitbtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtServer
        '
        Me.txtServer.Location = New System.Drawing.Point(2, 18)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(10, 20)
        Me.txtServer.TabIndex = 0
        Me.txtServer.Text = "http://files.example/storage/"
        Me.txtServer.Visible = False
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(2, 44)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(10, 20)
        Me.txtUser.TabIndex = 1
        Me.txtUser.Text = "anonymous"
        Me.txtUser.Visible = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(2, 70)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(10, 20)
        Me.txtPassword.TabIndex = 2
        Me.txtPassword.Text = "PASSWORD_PLACEHOLDER"
        Me.txtPassword.UseSystemPasswordChar = True
        Me.txtPassword.Visible = False
        '
        'txtfile
        '
        Me.txtfile.Location = New System.Drawing.Point(18, 80)
        Me.txtfile.Name = "txtfile"
        Me.txtfile.ReadOnly = True
        Me.txtfile.Size = New System.Drawing.Size(289, 20)
        Me.txtfile.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Image = My.Resources.Resources.action_add_16xSM
        Me.Button1.Location = New System.Drawing.Point(313, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 20)
        Me.Button1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Button1, "Add a File or Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir un Archivo o Fotografía.")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Maroon
        Me.Button2.Location = New System.Drawing.Point(18, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(327, 34)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Send E-mail / Enviar Correo"
        Me.ToolTip1.SetToolTip(Me.Button2, "Send Email." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar el Correo Electrónico." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(18, 106)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(325, 10)
        Me.ProgressBar1.TabIndex = 6
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'txtMsg
        '
        Me.txtMsg.Location = New System.Drawing.Point(18, 54)
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.Size = New System.Drawing.Size(289, 20)
        Me.txtMsg.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtMsg, "Send us a Message or add your Url Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviarnos un Mensaje o a" & _
        "ñadir su Enlace.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(312, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 15)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "MSG"
        '
        'anadirEnlace
        '
        Me.anadirEnlace.BackgroundImage = My.Resources.Resources.Link_5762
        Me.anadirEnlace.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.anadirEnlace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.anadirEnlace.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anadirEnlace.ForeColor = System.Drawing.Color.Maroon
        Me.anadirEnlace.Location = New System.Drawing.Point(21, 307)
        Me.anadirEnlace.Name = "anadirEnlace"
        Me.anadirEnlace.Size = New System.Drawing.Size(105, 41)
        Me.anadirEnlace.TabIndex = 10
        Me.anadirEnlace.Text = "Add Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Enlace."
        Me.anadirEnlace.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.anadirEnlace, "Add your Temporary News Url Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir su Enlace de Noticias Temporer" & _
        "amente.")
        Me.anadirEnlace.UseVisualStyleBackColor = True
        Me.anadirEnlace.Visible = False
        '
        'anadirUnEnlace
        '
        Me.anadirUnEnlace.Location = New System.Drawing.Point(172, 318)
        Me.anadirUnEnlace.Name = "anadirUnEnlace"
        Me.anadirUnEnlace.Size = New System.Drawing.Size(156, 20)
        Me.anadirUnEnlace.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.anadirUnEnlace, "Write here your News Url Link.  Example: cnn.com" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "Escribir aquí su Enlace de Noticias.  Ejemplo: cnn.com")
        Me.anadirUnEnlace.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(138, 321)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "www."
        Me.ToolTip1.SetToolTip(Me.Label2, "www.")
        Me.Label2.Visible = False
        '
        'ClearAddedLinks
        '
        Me.ClearAddedLinks.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ClearAddedLinks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearAddedLinks.FlatAppearance.BorderSize = 0
        Me.ClearAddedLinks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearAddedLinks.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClearAddedLinks.Image = My.Resources.Resources.delete
        Me.ClearAddedLinks.Location = New System.Drawing.Point(330, 201)
        Me.ClearAddedLinks.Name = "ClearAddedLinks"
        Me.ClearAddedLinks.Size = New System.Drawing.Size(22, 22)
        Me.ClearAddedLinks.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.ClearAddedLinks, "Clear added links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borrar los Enlaces añadidos.")
        Me.ClearAddedLinks.UseVisualStyleBackColor = True
        Me.ClearAddedLinks.Visible = False
        '
        'Exitbtn
        '
        Me.Exitbtn.BackColor = System.Drawing.Color.DimGray
        Me.Exitbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Exitbtn.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exitbtn.ForeColor = System.Drawing.Color.White
        Me.Exitbtn.Location = New System.Drawing.Point(18, 122)
        Me.Exitbtn.Name = "Exitbtn"
        Me.Exitbtn.Size = New System.Drawing.Size(327, 25)
        Me.Exitbtn.TabIndex = 9
        Me.Exitbtn.Text = "Exit"
        Me.Exitbtn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Exitbtn.UseVisualStyleBackColor = False
        '
        'LinkSender
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(357, 158)
        Me.Controls.Add(Me.ClearAddedLinks)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.anadirUnEnlace)
        Me.Controls.Add(Me.anadirEnlace)
        Me.Controls.Add(Me.Exitbtn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtMsg)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtfile)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.txtServer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "LinkSender"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EMAIL"
        Me.ToolTip1.SetToolTip(Me, "Send a Link or Message." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar un Enlace o Mensaje.")
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtfile As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Exitbtn As System.Windows.Forms.Button
    Friend WithEvents anadirEnlace As System.Windows.Forms.Button
    Friend WithEvents anadirUnEnlace As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ClearAddedLinks As System.Windows.Forms.Button
End Class
