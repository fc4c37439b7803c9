''' <summary>J2, J3, J4: the front page, reached from the program's start.</summary>
Public Class FrontPageTests
    ''' <summary>Starts the program as StartTests does and hands back FrontPage, shown again if an earlier test left it.</summary>
    Friend Shared Function StartFront() As DordaRix.FrontPage
        Ui.Run(Sub()
                   Dim app As New DordaRix.My.MyApplication()
                   Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
                   GetType(DordaRix.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   DordaRix.My.MyProject.Forms.CreatePic5.Show()
                   If Not DordaRix.My.MyProject.Forms.FrontPage.Visible Then DordaRix.My.MyProject.Forms.FrontPage.Show()
               End Sub)
        Return Ui.Get(Function() DordaRix.My.MyProject.Forms.FrontPage)
    End Function

    <Fact>
    Public Sub EntrarMenuFadesFrontPageOutAndShowsTheMainWindow()
        Dim front = StartFront()
        Ui.Run(Sub()
                   DordaRix.My.MyProject.Forms.CreatePic5.Timer11.Enabled = False
                   front.EntrarToolStripMenuItem.PerformClick()
                   Assert.False(front.Visible)
                   Assert.True(DordaRix.My.MyProject.Forms.CreatePic5.Visible)
                   Assert.True(DordaRix.My.MyProject.Forms.CreatePic5.Timer11.Enabled)
                   front.Show()
               End Sub)
    End Sub
End Class
