<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMessage2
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMessage2))
        Me.ExtWebTimingMsg2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ExtWebTimingMsg2
        '
        Me.ExtWebTimingMsg2.AutoSize = True
        Me.ExtWebTimingMsg2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ExtWebTimingMsg2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtWebTimingMsg2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtWebTimingMsg2.Font = New System.Drawing.Font("Futura Bk BT", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtWebTimingMsg2.ForeColor = System.Drawing.Color.Gold
        Me.ExtWebTimingMsg2.Location = New System.Drawing.Point(7, 369)
        Me.ExtWebTimingMsg2.Name = "ExtWebTimingMsg2"
        Me.ExtWebTimingMsg2.Size = New System.Drawing.Size(370, 34)
        Me.ExtWebTimingMsg2.TabIndex = 0
        Me.ExtWebTimingMsg2.Text = "Register and add your links."
        Me.ToolTip1.SetToolTip(Me.ExtWebTimingMsg2, "Clic on the Home Icon to resume playing mode..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic al Icon de la Casa para continuar co" & _
                "n el programa...")
        '
        'CreatePictureBox1
        '
        Me.CreatePictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreatePictureBox1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.CreatePictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreatePictureBox1.ErrorImage = Nothing
        Me.CreatePictureBox1.Image = My.Resources.Resources._5
        Me.CreatePictureBox1.InitialImage = Nothing
        Me.CreatePictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.CreatePictureBox1.Name = "CreatePictureBox1"
        Me.CreatePictureBox1.Size = New System.Drawing.Size(382, 444)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 5
        Me.CreatePictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox1, "Drag and Drop a Picture here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre y Coloque una Fotografía aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Double" & _
                " Clic to register or sign in." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic 2 veces para registrarse o entrar a su cuenta.")
        '
        'Timer2
        '
        Me.Timer2.Interval = 10000
        '
        'UserMessage2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(382, 444)
        Me.Controls.Add(Me.ExtWebTimingMsg2)
        Me.Controls.Add(Me.CreatePictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UserMessage2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "dordaRix Special Message"
        Me.ToolTip1.SetToolTip(Me, "Special Message." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mensaje Especial.")
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ExtWebTimingMsg2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents CreatePictureBox1 As System.Windows.Forms.PictureBox
End Class
