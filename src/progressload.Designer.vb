<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class progressload
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(progressload))
        Me.EstadoContenido = New System.Windows.Forms.Label()
        Me.EstadoCorrida = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Minimize = New System.Windows.Forms.Button()
        Me.signout = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MouseClicSIgnIn = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Minimi = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Password = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.User = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Register = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'EstadoContenido
        '
        Me.EstadoContenido.AutoSize = True
        Me.EstadoContenido.BackColor = System.Drawing.Color.Transparent
        Me.EstadoContenido.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstadoContenido.ForeColor = System.Drawing.Color.Ivory
        Me.EstadoContenido.Location = New System.Drawing.Point(12, 296)
        Me.EstadoContenido.Name = "EstadoContenido"
        Me.EstadoContenido.Size = New System.Drawing.Size(279, 13)
        Me.EstadoContenido.TabIndex = 7
        Me.EstadoContenido.Text = "File name and address / Nombre del archivo y su dirección"
        '
        'EstadoCorrida
        '
        Me.EstadoCorrida.AutoSize = True
        Me.EstadoCorrida.BackColor = System.Drawing.Color.Transparent
        Me.EstadoCorrida.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstadoCorrida.ForeColor = System.Drawing.Color.Ivory
        Me.EstadoCorrida.Location = New System.Drawing.Point(12, 325)
        Me.EstadoCorrida.Name = "EstadoCorrida"
        Me.EstadoCorrida.Size = New System.Drawing.Size(138, 13)
        Me.EstadoCorrida.TabIndex = 6
        Me.EstadoCorrida.Text = "Status / Estado de la corrida"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(15, 312)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(529, 10)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 4
        '
        'Minimize
        '
        Me.Minimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Minimize.FlatAppearance.BorderSize = 0
        Me.Minimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Minimize.Location = New System.Drawing.Point(12, 194)
        Me.Minimize.Name = "Minimize"
        Me.Minimize.Size = New System.Drawing.Size(21, 24)
        Me.Minimize.TabIndex = 1264
        Me.Minimize.UseVisualStyleBackColor = True
        '
        'signout
        '
        Me.signout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.signout.FlatAppearance.BorderSize = 0
        Me.signout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.signout.Location = New System.Drawing.Point(217, 194)
        Me.signout.Name = "signout"
        Me.signout.Size = New System.Drawing.Size(21, 24)
        Me.signout.TabIndex = 1263
        Me.signout.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'MouseClicSIgnIn
        '
        Me.MouseClicSIgnIn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MouseClicSIgnIn.FlatAppearance.BorderSize = 0
        Me.MouseClicSIgnIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MouseClicSIgnIn.Image = My.Resources.Resources.mouse
        Me.MouseClicSIgnIn.Location = New System.Drawing.Point(396, 17)
        Me.MouseClicSIgnIn.Name = "MouseClicSIgnIn"
        Me.MouseClicSIgnIn.Size = New System.Drawing.Size(24, 24)
        Me.MouseClicSIgnIn.TabIndex = 1259
        Me.ToolTip1.SetToolTip(Me.MouseClicSIgnIn, "Go." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar.")
        Me.MouseClicSIgnIn.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Minimi
        '
        Me.Minimi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Minimi.FlatAppearance.BorderSize = 0
        Me.Minimi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Minimi.Image = My.Resources.Resources.minus
        Me.Minimi.Location = New System.Drawing.Point(677, 31)
        Me.Minimi.Name = "Minimi"
        Me.Minimi.Size = New System.Drawing.Size(32, 22)
        Me.Minimi.TabIndex = 1265
        Me.Minimi.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.MouseClicSIgnIn)
        Me.GroupBox1.Controls.Add(Me.Password)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.User)
        Me.GroupBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 58)
        Me.GroupBox1.TabIndex = 1266
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Login"
        '
        'Password
        '
        Me.Password.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Password.ForeColor = System.Drawing.Color.DarkRed
        Me.Password.Location = New System.Drawing.Point(265, 21)
        Me.Password.Name = "Password"
        Me.Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password.Size = New System.Drawing.Size(119, 20)
        Me.Password.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(27, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "User:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(203, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Password:"
        '
        'User
        '
        Me.User.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.User.ForeColor = System.Drawing.Color.DarkRed
        Me.User.Location = New System.Drawing.Point(65, 21)
        Me.User.Name = "User"
        Me.User.Size = New System.Drawing.Size(119, 20)
        Me.User.TabIndex = 0
        Me.User.Text = "User name"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Black
        Me.GroupBox2.Controls.Add(Me.Register)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(456, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(217, 58)
        Me.GroupBox2.TabIndex = 1267
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Register / Subscribe"
        '
        'Register
        '
        Me.Register.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Register.FlatAppearance.BorderSize = 0
        Me.Register.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Register.Image = My.Resources.Resources.door_in
        Me.Register.Location = New System.Drawing.Point(165, 20)
        Me.Register.Name = "Register"
        Me.Register.Size = New System.Drawing.Size(32, 22)
        Me.Register.TabIndex = 1258
        Me.Register.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 15)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "www.mediastudio.example"
        '
        'progressload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(715, 83)
        Me.Controls.Add(Me.Minimi)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Minimize)
        Me.Controls.Add(Me.signout)
        Me.Controls.Add(Me.EstadoContenido)
        Me.Controls.Add(Me.EstadoCorrida)
        Me.Controls.Add(Me.ProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "progressload"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.ToolTip1.SetToolTip(Me, "Login Screen.")
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EstadoContenido As System.Windows.Forms.Label
    Friend WithEvents EstadoCorrida As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Minimize As System.Windows.Forms.Button
    Friend WithEvents signout As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Minimi As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents MouseClicSIgnIn As System.Windows.Forms.Button
    Friend WithEvents Password As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents User As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Register As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
