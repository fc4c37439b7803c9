<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateText15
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreateText15))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.addPicture = New System.Windows.Forms.Button()
        Me.minimizeFrame = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Include = New System.Windows.Forms.CheckBox()
        Me.CommentAdd = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureAdd = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'addPicture
        '
        Me.addPicture.Cursor = System.Windows.Forms.Cursors.Hand
        Me.addPicture.FlatAppearance.BorderSize = 0
        Me.addPicture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addPicture.Image = Global.DordaRix.My.Resources.Resources.photo_album
        Me.addPicture.Location = New System.Drawing.Point(457, 20)
        Me.addPicture.Name = "addPicture"
        Me.addPicture.Size = New System.Drawing.Size(24, 24)
        Me.addPicture.TabIndex = 1259
        Me.ToolTip1.SetToolTip(Me.addPicture, "Add a Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir una Fotografía.")
        Me.addPicture.UseVisualStyleBackColor = True
        '
        'minimizeFrame
        '
        Me.minimizeFrame.Cursor = System.Windows.Forms.Cursors.Hand
        Me.minimizeFrame.FlatAppearance.BorderSize = 0
        Me.minimizeFrame.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.minimizeFrame.Image = Global.DordaRix.My.Resources.Resources.minus
        Me.minimizeFrame.Location = New System.Drawing.Point(457, 45)
        Me.minimizeFrame.Name = "minimizeFrame"
        Me.minimizeFrame.Size = New System.Drawing.Size(24, 24)
        Me.minimizeFrame.TabIndex = 1261
        Me.ToolTip1.SetToolTip(Me.minimizeFrame, "Add a Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir una Fotografía.")
        Me.minimizeFrame.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.GroupBox1.Controls.Add(Me.minimizeFrame)
        Me.GroupBox1.Controls.Add(Me.Include)
        Me.GroupBox1.Controls.Add(Me.addPicture)
        Me.GroupBox1.Controls.Add(Me.CommentAdd)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.PictureAdd)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(5, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 96)
        Me.GroupBox1.TabIndex = 1261
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Display Annotation. | "
        '
        'Include
        '
        Me.Include.AutoSize = True
        Me.Include.Location = New System.Drawing.Point(61, 72)
        Me.Include.Name = "Include"
        Me.Include.Size = New System.Drawing.Size(276, 17)
        Me.Include.TabIndex = 1260
        Me.Include.Text = "Include this before and after video or audio selection."
        Me.Include.UseVisualStyleBackColor = True
        '
        'CommentAdd
        '
        Me.CommentAdd.BackColor = System.Drawing.SystemColors.MenuBar
        Me.CommentAdd.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommentAdd.ForeColor = System.Drawing.Color.DarkRed
        Me.CommentAdd.Location = New System.Drawing.Point(61, 48)
        Me.CommentAdd.Name = "CommentAdd"
        Me.CommentAdd.Size = New System.Drawing.Size(391, 21)
        Me.CommentAdd.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Picture:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Comment:"
        '
        'PictureAdd
        '
        Me.PictureAdd.BackColor = System.Drawing.SystemColors.MenuBar
        Me.PictureAdd.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureAdd.ForeColor = System.Drawing.Color.DarkRed
        Me.PictureAdd.Location = New System.Drawing.Point(61, 23)
        Me.PictureAdd.Name = "PictureAdd"
        Me.PictureAdd.Size = New System.Drawing.Size(391, 21)
        Me.PictureAdd.TabIndex = 0
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "add a Picture."
        '
        'CreateText15
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(511, 119)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "CreateText15"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Annotation"
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents addPicture As System.Windows.Forms.Button
    Friend WithEvents CommentAdd As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureAdd As System.Windows.Forms.TextBox
    Friend WithEvents Include As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents minimizeFrame As System.Windows.Forms.Button
End Class
