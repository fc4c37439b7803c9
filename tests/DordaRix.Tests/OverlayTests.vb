''' <summary>The start flow after the version check and the overlay windows, reached from the program's start.</summary>
Public Class OverlayTests
    Private Shared Function Down(x As Integer, y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
    End Function

    ''' <summary>Personal counts 10 s down, then shows the sign-in bar on top, starts CreatePic5.Timer17 and closes.</summary>
    <Fact>
    Public Sub PersonalCountdownHandsOverToTheSignInBar()
        FrontPageTests.StartFront()
        Ui.Run(Sub()
                   Dim personal = DordaRix.My.MyProject.Forms.Personal
                   personal.Show()
                   For i = 0 To 10
                       Ui.Raise(personal.Timer3, "OnTick", EventArgs.Empty)
                   Next
                   Assert.True(personal.Timer5.Enabled)
                   Ui.Raise(personal.Timer5, "OnTick", EventArgs.Empty)
                   Assert.True(personal.IsDisposed)
                   Assert.True(DordaRix.My.MyProject.Forms.progressload.Visible And DordaRix.My.MyProject.Forms.progressload.TopMost)
                   Assert.True(DordaRix.My.MyProject.Forms.CreatePic5.Timer17.Enabled)
                   DordaRix.My.MyProject.Forms.CreatePic5.Timer17.Enabled = False
               End Sub)
    End Sub

    ''' <summary>The annotation's picture and comment reach UserMessage2, which shows them and closes itself.</summary>
    <Fact>
    Public Sub AnnotationIsShownByUserMessage2WhichClosesItself()
        FrontPageTests.StartFront()
        Dim red = FrontPageTests.Picture(Drawing.Color.Red)
        Ui.Run(Sub()
                   Dim note = DordaRix.My.MyProject.Forms.CreateText15
                   note.Show()
                   note.PictureAdd.Text = red
                   note.CommentAdd.Text = "Before the song"
                   note.Include.Checked = True
                   Dim pop = DordaRix.My.MyProject.Forms.UserMessage2
                   pop.Show()
                   Assert.Equal(red, pop.CreatePictureBox1.ImageLocation)
                   Assert.Equal("Before the song", pop.ExtWebTimingMsg2.Text)
                   Assert.True(pop.Timer2.Enabled)
                   Assert.Equal(10000, pop.Timer2.Interval)
                   Ui.Raise(pop.Timer2, "OnTick", EventArgs.Empty)
                   Assert.True(pop.IsDisposed)
                   note.Include.Checked = False
                   note.Close()
               End Sub)
    End Sub

    ''' <summary>UserMessage closes itself on its timer's first tick, 10 s after it shows.</summary>
    <Fact>
    Public Sub UserMessageClosesAfterTenSeconds()
        FrontPageTests.StartFront()
        Ui.Run(Sub()
                   Dim banner = DordaRix.My.MyProject.Forms.UserMessage
                   banner.Show()
                   Assert.True(banner.Timer1.Enabled)
                   Assert.Equal(10000, banner.Timer1.Interval)
                   Ui.Raise(banner.Timer1, "OnTick", EventArgs.Empty)
                   Assert.True(banner.IsDisposed)
               End Sub)
    End Sub

    ''' <summary>Timer17 takes the served interval and, for a user on no subscription list, brings UserMessage or UserMessage2.</summary>
    <Fact>
    Public Sub TimedPopUpsTakeTheServedIntervalAndShowForANonSubscriber()
        FrontPageTests.StartFront()
        Dim shown = Function() DordaRix.My.MyProject.Forms.UserMessage.Visible Or DordaRix.My.MyProject.Forms.UserMessage2.Visible
        Ui.Run(Sub()
                   DordaRix.My.MyProject.Forms.UserMessage.Close()
                   DordaRix.My.MyProject.Forms.UserMessage2.Close()
                   DordaRix.My.MyProject.Forms.progressload.User.Text = ""
                   Program.Main.WebPreviewDisplay.Visible = False
                   Program.Main.Timer17.Interval = 500000
               End Sub)
        ' Each tick draws one of its routes at random; most of them bring a pop-up.
        Assert.True(Ui.WaitFor(Function()
                                   Ui.Raise(Program.Main.Timer17, "OnTick", EventArgs.Empty)
                                   Return shown()
                               End Function, 20000))
        Assert.Equal(60000, Ui.Get(Function() Program.Main.Timer17.Interval))
        Ui.Run(Sub()
                   DordaRix.My.MyProject.Forms.UserMessage.Close()
                   DordaRix.My.MyProject.Forms.UserMessage2.Close()
               End Sub)
    End Sub

    ''' <summary>Borders on from frmMain, hold to grow, drag to size, a picture dropped on a hidden border, auto colours.</summary>
    <Fact>
    Public Sub BorderFrame()
        FrontPageTests.StartFront()
        Dim red = FrontPageTests.Picture(Drawing.Color.Red)
        Ui.Run(Sub()
                   DordaRix.My.MyProject.Forms.frmMain.TurnBordersOn.PerformClick()
                   Dim frame = DordaRix.My.MyProject.Forms.CreateText13
                   Assert.True(frame.Visible And frame.Panel1.Visible And frame.Panel2.Visible And frame.Panel3.Visible And frame.Panel4.Visible)
                   Dim width = frame.Panel3.Width
                   Ui.Raise(frame.Panel3, "OnMouseDown", Down(1, 1))
                   Assert.True(frame.Timer19.Enabled)
                   Ui.Raise(frame.Timer19, "OnTick", EventArgs.Empty)
                   Ui.Raise(frame.Panel3, "OnMouseUp", Down(1, 1))
                   Assert.False(frame.Timer19.Enabled)
                   Assert.Equal(width + 5, frame.Panel3.Width)
                   DordaRix.My.MyProject.Forms.frmMain.BorderCreateOn.Checked = True
                   Ui.Raise(frame.Panel1, "OnMouseDown", Down(1, 1))
                   Ui.Raise(frame.Panel1, "OnMouseMove", Down(40, 220))
                   Ui.Raise(frame.Panel1, "OnMouseUp", Down(40, 220))
                   DordaRix.My.MyProject.Forms.frmMain.BorderCreateOn.Checked = False
                   Assert.Equal(New Drawing.Size(40, 220), frame.Panel1.Size)
                   For Each border In {frame.Panel3, frame.Panel4}
                       Dim picture = DirectCast(border.Controls(0), PictureBox)
                       picture.Visible = False
                       Assert.NotEqual(DragDropEffects.None, FrontPageTests.Drop(border, red))
                       Assert.True(picture.Visible)
                       Assert.Equal(red, picture.ImageLocation)
                   Next
                   Dim colours = {frame.Panel1.BackColor, frame.Panel2.BackColor, frame.Panel3.BackColor, frame.Panel4.BackColor}
                   Ui.Raise(frame.Timer26, "OnTick", EventArgs.Empty)
                   Assert.NotEqual(colours, {frame.Panel1.BackColor, frame.Panel2.BackColor, frame.Panel3.BackColor, frame.Panel4.BackColor})
                   frame.Hide()
               End Sub)
    End Sub

    ''' <summary>The frame's hotkeys: Esc ends a scenario, Ctrl+N can play every scanned file, Ctrl+A shows the scanned pictures.</summary>
    <Fact>
    Public Sub BorderFrameHotkeys()
        Program.Start()
        Ui.Run(Sub()
                   Dim frame = DordaRix.My.MyProject.Forms.CreateText13
                   Dim main = Program.Main
                   frame.Show()
                   Ui.Raise(main.ActivateMultipleVideos, "OnClick", EventArgs.Empty)
                   Assert.False(main.MainMenuLayout.Visible)
                   Ui.Raise(frame, "OnKeyDown", New KeyEventArgs(Keys.Escape))
                   Assert.True(main.MainMenuLayout.Visible)
                   Assert.False(main.Timer27.Enabled)
                   Dim played As New HashSet(Of String)
                   main.CreatePictureBox1.ImageLocation = Nothing
                   Ui.HoldCtrl(True)
                   Try
                       For i = 1 To 40
                           Ui.Raise(frame, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.N))
                           played.Add(main.cmplayer1.URL)
                       Next
                       Ui.Raise(frame, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.A))
                   Finally
                       Ui.HoldCtrl(False)
                   End Try
                   ' Two files scanned: a pick that leaves out the last entry plays only the first.
                   Assert.Equal(2, played.Count)
                   Assert.Contains(main.CreatePictureBox1.ImageLocation, main.ListBox31.Items.Cast(Of String))
                   frame.Hide()
               End Sub)
    End Sub
End Class

''' <summary>
''' Posting, without the main window shown: Mono's WebBrowser throws from Refresh when a message
''' box disables a form whose browser has a window, so no box could show once the start has shown it.
''' </summary>
Public Class PostingTests
    ''' <summary>Not signed in, the Post and Sell menus and the post box refuse and offer the sign-in.</summary>
    <Fact>
    Public Sub PostingNeedsTheSignIn()
        For Each item In Ui.Get(Function() {DordaRix.My.MyProject.Forms.CreatePic5.PostToDordaRixToolStripMenuItem, DordaRix.My.MyProject.Forms.CreatePic5.ClicToSellSomethingToolStripMenuItem})
            Dim texts = Dialogs.Answer(Sub() item.PerformClick(), DialogResult.No)
            Assert.Contains("you have to Sign in", Assert.Single(texts))
        Next
        Assert.False(Ui.Get(Function() DordaRix.My.MyProject.Forms.CreateText14.Visible))
        Dim post = Ui.Get(Function() DordaRix.My.MyProject.Forms.CreateText14.UserTexting)
        Assert.Contains("Register or Login to Post.", Assert.Single(Dialogs.Answer(Sub() Ui.Raise(post, "OnClick", EventArgs.Empty), DialogResult.OK)))
    End Sub

    ''' <summary>A post is mailed with its file; a second one within 30 s is refused until Timer3 ends the lock.</summary>
    <Fact>
    Public Sub PostIsMailedThenLockedForThirtySeconds()
        Dim post = Ui.Get(Function() DordaRix.My.MyProject.Forms.CreateText14)
        Ui.Run(Sub()
                   ' The state progressload's sign-in leaves.
                   DordaRix.My.MyProject.Forms.progressload.User.Text = "demo"
                   DordaRix.My.MyProject.Forms.progressload.User.ReadOnly = True
                   DordaRix.My.MyProject.Forms.progressload.Password.ReadOnly = True
                   post.Show()
                   post.UserTexting.ReadOnly = False
                   post.UserTexting.Text = "www.photoboard.example"
                   post.txtfile.Text = FrontPageTests.Picture(Drawing.Color.Red)
               End Sub)
        Assert.Empty(Dialogs.Answer(Sub() Ui.Raise(post.PostSomething, "OnClick", EventArgs.Empty), DialogResult.OK))
        Assert.True(Ui.Get(Function() post.Timer3.Enabled And post.UserTexting.ReadOnly))
        Assert.Contains("wait 30 seconds", Assert.Single(Dialogs.Answer(Sub() Ui.Raise(post.UserTexting, "OnClick", EventArgs.Empty), DialogResult.OK)))
        Ui.Run(Sub()
                   Ui.Raise(post.Timer3, "OnTick", EventArgs.Empty)
                   Assert.False(post.UserTexting.ReadOnly)
                   ' A click into a draft keeps it; a click on the prompt clears it.
                   post.UserTexting.Text = "draft"
                   Ui.Raise(post.UserTexting, "OnClick", EventArgs.Empty)
                   Assert.Equal("draft", post.UserTexting.Text)
                   post.UserTexting.Text = "Post something here. / Postear algo aquí."
                   Ui.Raise(post.UserTexting, "OnClick", EventArgs.Empty)
                   Assert.Equal("", post.UserTexting.Text)
               End Sub)
        ' An empty post is refused and leaves the box open for typing.
        Assert.Single(Dialogs.Answer(Sub() Ui.Raise(post.PostSomething, "OnClick", EventArgs.Empty), DialogResult.OK))
        Ui.Run(Sub()
                   Assert.False(post.UserTexting.ReadOnly)
                   post.Timer1.Enabled = False
                   DordaRix.My.MyProject.Forms.progressload.signout.PerformClick()
                   post.Hide()
               End Sub)
    End Sub
End Class
