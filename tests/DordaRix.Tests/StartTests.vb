<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>J1: the program's start, through My.Application as the program itself joins it.</summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsSplashThenMainWindowWhichShowsFrontPage()
        Ui.Run(Sub()
                   Dim app As New DordaRix.My.MyApplication()
                   Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
                   GetType(DordaRix.My.MyApplication).GetMethod("OnCreateSplashScreen", flags).Invoke(app, Nothing)
                   GetType(DordaRix.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   Dim splash = GetType(DordaRix.My.MyApplication).GetProperty("SplashScreen", flags).GetValue(app)
                   Assert.IsType(Of DordaRix.Splash)(splash)
                   Dim main = Assert.IsType(Of DordaRix.CreatePic5)(GetType(DordaRix.My.MyApplication).GetProperty("MainForm", flags).GetValue(app))
                   Assert.Same(DordaRix.My.MyProject.Forms.CreatePic5, main)
                   main.Show()
               End Sub)
        Assert.True(Ui.Get(Function() DordaRix.My.MyProject.Forms.FrontPage.Visible))
        Ui.Run(Sub()
                   Dim front = DordaRix.My.MyProject.Forms.FrontPage
                   Assert.NotNull(front.CreatePictureBox1)
                   Assert.True(front.Controls.Count > 0)
                   Assert.True(Directory.Exists("C:\CmMusic"))
                   Assert.True(Directory.Exists("C:\CmPictures"))
                   Assert.True(Directory.Exists("C:\CmFiles"))
               End Sub)
    End Sub
End Class
