<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The program's start, through My.Application as the program itself joins it.</summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsSplashThenMainWindowWhichShowsFrontPage()
        ' Program.Start runs only once per test run, so this sees the splash and the FrontPage
        ' visibility that were recorded when the main form first showed.
        Program.Start()
        Assert.IsType(Of DordaRix.Splash)(Program.Splash)
        Assert.True(Program.FrontPageShownAtStart)
        Ui.Run(Sub()
                   Assert.NotNull(DordaRix.My.MyProject.Forms.FrontPage.CreatePictureBox1)
                   Assert.True(Program.Main.Controls.Count > 0)
                   Assert.True(Directory.Exists("C:\CmMusic"))
                   Assert.True(Directory.Exists("C:\CmPictures"))
                   ' Program.Start makes C:\CmMusic and C:\CmPictures itself, but not C:\CmFiles.
                   Assert.True(Directory.Exists("C:\CmFiles"))
               End Sub)
    End Sub
End Class
