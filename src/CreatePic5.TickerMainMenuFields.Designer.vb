Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    Friend WithEvents RollingText4 As System.Windows.Forms.Label
    Friend WithEvents RollingText5 As System.Windows.Forms.Label
    Friend WithEvents RollingText6 As System.Windows.Forms.Label
    Friend WithEvents RollingText7 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RollingText1 As System.Windows.Forms.Label
    Friend WithEvents RollingText3 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents RollingText8 As System.Windows.Forms.Label
    Friend WithEvents RollingText2 As System.Windows.Forms.Label
    Friend WithEvents WebGoBackWard As System.Windows.Forms.Button
    Friend WithEvents ExitClic As System.Windows.Forms.Button
    Friend WithEvents Mini As System.Windows.Forms.Button
    Friend WithEvents Maxi As System.Windows.Forms.Button
    Friend WithEvents MainMenuOptionsStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SignInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessageBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinksBoardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MessageBoardToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinksBoardToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Link1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Textlink2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Textlink3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Textlink4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Textlink5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Textlink6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Textlink7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Textlink8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RollingText1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RollingText2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RollingText3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RollingText4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RollingText5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RollingText6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RollingText7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RollingText8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Facelnk As System.Windows.Forms.TextBox
    Friend WithEvents CreatePictureBox2 As System.Windows.Forms.PictureBox
End Class
