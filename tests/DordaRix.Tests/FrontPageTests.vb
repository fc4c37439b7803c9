''' <summary>The front page, reached from the program's start.</summary>
Public Class FrontPageTests
    ''' <summary>Starts the program (Program.Start) and hands back FrontPage, shown again if an earlier test left it.</summary>
    Friend Shared Function StartFront() As DordaRix.FrontPage
        Program.Start()
        Ui.Run(Sub()
                   If Not DordaRix.My.MyProject.Forms.FrontPage.Visible Then DordaRix.My.MyProject.Forms.FrontPage.Show()
               End Sub)
        Return Ui.Get(Function() DordaRix.My.MyProject.Forms.FrontPage)
    End Function


    ''' <summary>Drops a file on a control: DragEnter, then DragDrop if the enter accepted it; hands back the accepted effect.</summary>
    Friend Shared Function Drop(target As Control, file As String) As DragDropEffects
        Dim data As New DataObject(DataFormats.FileDrop, New String() {file})
        Dim enter As New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        Raise(target, "OnDragEnter", enter)
        If enter.Effect <> DragDropEffects.None Then Raise(target, "OnDragDrop", New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, enter.Effect))
        Return enter.Effect
    End Function

    Friend Shared Function Picture(colour As Drawing.Color) As String
        Dim file = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "dordarix-pictures")).FullName, colour.Name & ".png")
        Using b As New Drawing.Bitmap(40, 30)
            Using g = Drawing.Graphics.FromImage(b)
                g.Clear(colour)
            End Using
            b.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return file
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

    ''' <summary>The scroller runs from load, PauseMsg stops it with the promo timer, StartMsg starts both again.</summary>
    <Fact>
    Public Sub PauseAndStartTheScroller()
        Dim front = StartFront()
        Ui.Run(Sub()
                   Assert.True(front.Timer5.Enabled)
                   Assert.Equal(1800000, front.Timer6.Interval)
                   Dim left = front.RollingText.Left
                   Raise(front.Timer5, "OnTick", EventArgs.Empty)
                   Assert.Equal(left - 5, front.RollingText.Left)
                   Raise(front.PauseMsg, "OnClick", EventArgs.Empty)
                   Assert.False(front.Timer5.Enabled Or front.Timer6.Enabled)
                   front.StartMsg.PerformClick()
                   Assert.True(front.Timer5.Enabled And front.Timer6.Enabled)
               End Sub)
    End Sub

    ''' <summary>The promo timer shows a message from the content server in the front page's scroller.</summary>
    <Fact>
    Public Sub PromoTimerShowsAServedMessage()
        Dim front = StartFront()
        Ui.Run(Sub()
                   front.RollingText.Text = ""
                   Raise(front.Timer6, "OnTick", EventArgs.Empty)
                   Assert.Matches("^Front page news \d+ from the stand-in server\.$", front.RollingText.Text)
               End Sub)
    End Sub

    ''' <summary>A dropped picture shows on the pane it was dropped on; the promo menu hands its label to the search.</summary>
    <Fact>
    Public Sub DropAndPromoSearch()
        Dim front = StartFront()
        Dim shows = Function(box As PictureBox, colour As Drawing.Color) box.Image IsNot Nothing AndAlso DirectCast(box.Image, Drawing.Bitmap).GetPixel(5, 5).ToArgb() = colour.ToArgb()
        Dim panes = {front.CreatePictureBox1, front.FrontLeftPic, front.FrontRightPic}
        Dim colours = {Drawing.Color.Blue, Drawing.Color.Red, Drawing.Color.Green}
        ' Each pane comes to its own picture, never showing the pane before's on the way.
        For i = 0 To 2
            Dim n = i
            Ui.Run(Sub()
                       Assert.NotEqual(DragDropEffects.None, Drop(panes(n), Picture(colours(n))))
                       If n > 0 Then Assert.False(shows(panes(n), colours(n - 1)))
                   End Sub)
            Assert.True(Ui.WaitFor(Function() shows(panes(n), colours(n)), 5000))
        Next
        Ui.Run(Sub()
                   front.FrontPageTxt1.Text = "music news"
                   front.ToolStripMenuItem1.PerformClick()
                   Assert.Equal("music news", DordaRix.My.MyProject.Forms.CreatePic5.CurrentWebPageDisp.Text)
                   Assert.True(DordaRix.My.MyProject.Forms.CreatePic5.RBTextSearch.Checked)
               End Sub)
    End Sub
End Class

''' <summary>
''' The front page's Help and colour, with FrontPage alone shown: Mono's WebBrowser throws from Refresh when a
''' message box or dialog disables a form whose browser has a window, as the main window's have once
''' the start shows it.
''' </summary>
Public Class FrontPageDialogTests
    <Fact>
    Public Sub HelpWritesTheUserGuide()
        Dim front = Ui.Get(Function() DordaRix.My.MyProject.Forms.FrontPage)
        Ui.Run(Sub() front.Show())
        File.Delete("C:\CmFiles\ClicUsersGuide.pdf")
        Dialogs.Answer(Sub() Ui.Raise(front.Help, "OnClick", EventArgs.Empty), DialogResult.OK)
        Assert.Equal(DordaRix.My.Resources.ClicUsersGuide, File.ReadAllBytes("C:\CmFiles\ClicUsersGuide.pdf"))
        ' A second Help replaces the guide rather than appending to it.
        Dialogs.Answer(Sub() Ui.Raise(front.Help, "OnClick", EventArgs.Empty), DialogResult.OK)
        Assert.Equal(DordaRix.My.Resources.ClicUsersGuide, File.ReadAllBytes("C:\CmFiles\ClicUsersGuide.pdf"))
    End Sub

    ''' <summary>Double-clicking Panel4 gives all four panels the colour picked; double-clicking the picture opens the site.</summary>
    <Fact>
    Public Sub Panel4PicksTheColourAndThePictureOpensTheSite()
        Dim front = Ui.Get(Function() DordaRix.My.MyProject.Forms.FrontPage)
        Browser.Expect("http://www.photoboard.example")
        Ui.Run(Sub()
                   front.Show()
                   front.ColorDialog1.Color = Drawing.Color.Green
                   FrmMainTests.Answering(DialogResult.OK, Nothing, Sub() Raise(front.Panel4, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)))
                   Assert.All({front.Panel1, front.Panel2, front.Panel3, front.Panel4}, Sub(p) Assert.Equal(Drawing.Color.Green.ToArgb(), p.BackColor.ToArgb()))
                   Raise(front.CreatePictureBox1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
               End Sub)
        Assert.Equal({"http://www.photoboard.example"}, Browser.Opened(1))
    End Sub
End Class
