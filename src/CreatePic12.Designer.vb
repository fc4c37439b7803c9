<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreatePic12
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic12))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BorderPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BorderPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BorderPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BorderPictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer15 = New System.Windows.Forms.Timer(Me.components)
        Me.cmplayer12 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.BorderPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.BorderPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.BorderPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.BorderPictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.BorderPictureBox1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(895, 0)
        Me.Panel1.MinimumSize = New System.Drawing.Size(5, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 487)
        Me.Panel1.TabIndex = 3
        Me.Panel1.Visible = False
        '
        'BorderPictureBox1
        '
        Me.BorderPictureBox1.BackColor = System.Drawing.Color.White
        Me.BorderPictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.BorderPictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox1.Name = "BorderPictureBox1"
        Me.BorderPictureBox1.Size = New System.Drawing.Size(3, 485)
        Me.BorderPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox1.TabIndex = 0
        Me.BorderPictureBox1.TabStop = False
        Me.BorderPictureBox1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.AllowDrop = True
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.BorderPictureBox2)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 482)
        Me.Panel2.MinimumSize = New System.Drawing.Size(263, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(895, 5)
        Me.Panel2.TabIndex = 4
        Me.Panel2.Visible = False
        '
        'BorderPictureBox2
        '
        Me.BorderPictureBox2.BackColor = System.Drawing.Color.White
        Me.BorderPictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderPictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox2.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox2.Name = "BorderPictureBox2"
        Me.BorderPictureBox2.Size = New System.Drawing.Size(893, 3)
        Me.BorderPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox2.TabIndex = 1675
        Me.BorderPictureBox2.TabStop = False
        Me.BorderPictureBox2.Visible = False
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.Color.DimGray
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.BorderPictureBox3)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.MinimumSize = New System.Drawing.Size(5, 183)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(5, 482)
        Me.Panel3.TabIndex = 5
        Me.Panel3.Visible = False
        '
        'BorderPictureBox3
        '
        Me.BorderPictureBox3.BackColor = System.Drawing.Color.White
        Me.BorderPictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox3.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.BorderPictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox3.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox3.Name = "BorderPictureBox3"
        Me.BorderPictureBox3.Size = New System.Drawing.Size(3, 480)
        Me.BorderPictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox3.TabIndex = 1675
        Me.BorderPictureBox3.TabStop = False
        Me.BorderPictureBox3.Visible = False
        '
        'Panel4
        '
        Me.Panel4.AllowDrop = True
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Controls.Add(Me.BorderPictureBox4)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(5, 0)
        Me.Panel4.MinimumSize = New System.Drawing.Size(256, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(890, 5)
        Me.Panel4.TabIndex = 6
        Me.Panel4.Visible = False
        '
        'BorderPictureBox4
        '
        Me.BorderPictureBox4.BackColor = System.Drawing.Color.White
        Me.BorderPictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderPictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox4.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox4.Name = "BorderPictureBox4"
        Me.BorderPictureBox4.Size = New System.Drawing.Size(890, 5)
        Me.BorderPictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox4.TabIndex = 1675
        Me.BorderPictureBox4.TabStop = False
        Me.BorderPictureBox4.Visible = False
        '
        'Timer15
        '
        Me.Timer15.Interval = 1000
        '
        'cmplayer12
        '
        Me.cmplayer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmplayer12.Enabled = True
        Me.cmplayer12.Location = New System.Drawing.Point(5, 5)
        Me.cmplayer12.Name = "cmplayer12"
        Me.cmplayer12.OcxState = CType(resources.GetObject("cmplayer12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer12.Size = New System.Drawing.Size(890, 477)
        Me.cmplayer12.TabIndex = 1675
        Me.cmplayer12.Visible = False
        '
        'Timer8
        '
        Me.Timer8.Interval = 1000
        '
        'CreatePic12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.ClientSize = New System.Drawing.Size(900, 487)
        Me.Controls.Add(Me.cmplayer12)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "CreatePic12"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main Selection"
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Panel1.ResumeLayout(False)
        CType(Me.BorderPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.BorderPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.BorderPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.BorderPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents BorderPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BorderPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents BorderPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents BorderPictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents cmplayer12 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
End Class
