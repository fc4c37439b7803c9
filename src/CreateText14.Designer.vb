<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateText14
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreateText14))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MinFram = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PostSomething = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.txtfile = New System.Windows.Forms.TextBox()
        Me.UserTexting = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'MinFram
        '
        Me.MinFram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinFram.FlatAppearance.BorderSize = 0
        Me.MinFram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinFram.Image = My.Resources.Resources.minus
        Me.MinFram.Location = New System.Drawing.Point(514, 62)
        Me.MinFram.Name = "MinFram"
        Me.MinFram.Size = New System.Drawing.Size(23, 20)
        Me.MinFram.TabIndex = 1276
        Me.ToolTip1.SetToolTip(Me.MinFram, "Send Post." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar Posteo.")
        Me.MinFram.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button2.Image = My.Resources.Resources.link
        Me.Button2.Location = New System.Drawing.Point(461, 50)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(30, 22)
        Me.Button2.TabIndex = 1274
        Me.ToolTip1.SetToolTip(Me.Button2, "Add a File or Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir un Archivo o Fotografía.")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PostSomething
        '
        Me.PostSomething.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PostSomething.Enabled = False
        Me.PostSomething.FlatAppearance.BorderSize = 0
        Me.PostSomething.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PostSomething.Image = My.Resources.Resources.DordaRix
        Me.PostSomething.Location = New System.Drawing.Point(491, 9)
        Me.PostSomething.Name = "PostSomething"
        Me.PostSomething.Size = New System.Drawing.Size(66, 60)
        Me.PostSomething.TabIndex = 1272
        Me.ToolTip1.SetToolTip(Me.PostSomething, "Send Post." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enviar Posteo.")
        Me.PostSomething.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer3
        '
        Me.Timer3.Interval = 30000
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 77)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(478, 5)
        Me.ProgressBar1.TabIndex = 1275
        '
        'txtfile
        '
        Me.txtfile.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtfile.Location = New System.Drawing.Point(12, 51)
        Me.txtfile.Name = "txtfile"
        Me.txtfile.ReadOnly = True
        Me.txtfile.Size = New System.Drawing.Size(445, 20)
        Me.txtfile.TabIndex = 1273
        '
        'UserTexting
        '
        Me.UserTexting.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.UserTexting.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserTexting.ForeColor = System.Drawing.Color.DarkRed
        Me.UserTexting.Location = New System.Drawing.Point(12, 12)
        Me.UserTexting.Name = "UserTexting"
        Me.UserTexting.ReadOnly = True
        Me.UserTexting.Size = New System.Drawing.Size(479, 33)
        Me.UserTexting.TabIndex = 1271
        Me.UserTexting.Text = "Post something here. / Postear algo aquí."
        Me.UserTexting.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CreateText14
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(564, 94)
        Me.Controls.Add(Me.MinFram)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtfile)
        Me.Controls.Add(Me.PostSomething)
        Me.Controls.Add(Me.UserTexting)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "CreateText14"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Post Something"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MinFram As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtfile As System.Windows.Forms.TextBox
    Friend WithEvents PostSomething As System.Windows.Forms.Button
    Friend WithEvents UserTexting As System.Windows.Forms.TextBox
End Class
