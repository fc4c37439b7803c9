''' <summary>
''' The collage sender (PlayerControl), the text links (CreateText1-8), the frames readout
''' (coordinates) and the e-mail form (LinkSender), through the program's own handlers.
''' </summary>
Public Class CollageSenderTests
    Private Shared ReadOnly Property Forms As DordaRix.My.MyProject.MyForms
        Get
            Return DordaRix.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>"Links / Texts Options" opens the sender; a typed page and a dropped file join its list, reach the text links and are saved to a .txt.</summary>
    <Fact>
    Public Sub SenderOpensFromTheMainMenuAndItsTypedAndDroppedListIsSavedToTxt()
        Dim dropped = Path.GetFullPath("sender-song.mp3")
        Dim saved = Path.Combine(Path.GetTempPath(), "dordarix-list1.txt")
        File.Delete(saved)
        Ui.Run(Sub()
                   Forms.CreatePic5.WebAddressColorToolStripMenuItem.PerformClick()
                   Dim pc = Forms.PlayerControl
                   Assert.True(pc.Visible)
                   pc.ClearSelecFiles.PerformClick()
                   pc.LoadPage.Text = "typed.example.net"
                   pc.addtoSenderList.PerformClick()
                   Dim data As New DataObject(DataFormats.FileDrop, New String() {dropped})
                   Raise(pc.SenderListBox, "OnDragDrop", New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
                   Assert.Equal("2", pc.PiclistboxLbQty1.Text)
                   Assert.Equal(dropped, pc.SenderGroupBoxG.SelectedItem)
               End Sub)
        ' clic() writes the selection of a randomly picked list into one of CreateText1-8; lists
        ' 1 to 10 hold the dropped file, the others are empty.
        Dim texts = Function() {Forms.CreateText1.Text1.Text, Forms.CreateText2.Text1.Text, Forms.CreateText3.Text1.Text,
                                Forms.CreateText4.Text1.Text, Forms.CreateText5.Text1.Text, Forms.CreateText6.Text1.Text,
                                Forms.CreateText7.Text1.Text, Forms.CreateText8.Text1.Text}
        Assert.True(Ui.WaitFor(Function()
                                   Forms.PlayerControl.clic()
                                   Return texts().Contains(dropped)
                               End Function, 5000))

        Dim boxes = Dialogs.Answer(Sub()
                                           Dim dialog = Forms.PlayerControl.SaveFileDialog1
                                           dialog.FileName = saved
                                           Raise(dialog, "OnFileOk", New ComponentModel.CancelEventArgs())
                                       End Sub, DialogResult.OK)
        Assert.Equal({"typed.example.net", dropped}, File.ReadAllLines(saved))
        Assert.Single(boxes)
        Ui.Run(Sub() Forms.PlayerControl.Hide())
    End Sub

    ''' <summary>The right-click Google and Bing searches hand on the text alone.</summary>
    <Fact>
    Public Sub GoogleAndBingHandTheSearchUrlToTheBrowser()
        Dim urls = {"http://www.google.com/search?h1=en&q=dorda%20rix&aq=f&oq=", "http://www.bing.com/search?q=dorda%20rix&qs=ds&form=QBLH"}
        Browser.Expect(urls)
        Ui.Run(Sub()
                   Forms.CreateText1.Text1.Text = "dorda rix"
                   Forms.CreateText1.GoogleSearchToolStripMenuItem.PerformClick()
                   Forms.CreateText1.BingToolStripMenuItem.PerformClick()
               End Sub)
        ' The two recorders run side by side, so they may write in either order.
        Assert.Equal(urls.OrderBy(Function(u) u), Browser.Opened(2).OrderBy(Function(u) u))
    End Sub

    ''' <summary>The readout's "16" opens CreateText16, whose countdown starts and counts down.</summary>
    <Fact>
    Public Sub SixteenOfTheReadoutOpensACountdownThatCounts()
        Ui.Run(Sub()
                   Forms.CreatePic5.FrameToolStripMenuItem.PerformClick()
                   Raise(Forms.coordinates.Label201, "OnClick", EventArgs.Empty)
                   Assert.True(Forms.CreateText16.Visible)
               End Sub)
        Assert.True(Ui.WaitFor(Function() Forms.CreateText16.Text1.Text = "34", 5000))
        Ui.Run(Sub() Forms.CreateText16.Close())
    End Sub

    <Fact>
    Public Sub ScenarioOptionsOpensFramesReadoutWhosePlayButtonWritesPlacesAndSizes()
        Ui.Run(Sub()
                   Forms.CreatePic5.FrameToolStripMenuItem.PerformClick()
                   Dim co = Forms.coordinates
                   Assert.True(co.Visible)
                   Forms.CreateText1.Location = New Drawing.Point(123, 45)
                   Forms.CreateText16.Location = New Drawing.Point(321, 77)
                   co.srtMfuncTimer.PerformClick()
               End Sub)
        Dim pic = Forms.CreatePic5
        Assert.True(Ui.WaitFor(Function() Forms.coordinates.MfuncXLb.Text = CStr(pic.Width), 3000))
        Ui.Run(Sub()
                   Dim co = Forms.coordinates
                   Assert.Equal(CStr(pic.Height), co.MfuncYlb.Text)
                   Assert.Equal(CStr(pic.Location.X), co.Label7.Text)
                   ' Row 5 of the picture frames is CreatePic5 too.
                   Assert.Equal(CStr(pic.Location.X), co.Label15.Text)
                   Assert.Equal("123", co.Label188.Text)
                   Assert.Equal("45", co.Label189.Text)
                   co.stopMfuctimer.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub EmailFormAddsAndResetsNewsLinksAndTriesTheMailServer()
        Dim boxes = Dialogs.Answer(Sub()
                                           Raise(Forms.CreatePic5.CategoryLbl, "OnClick", EventArgs.Empty)
                                           Dim ls = Forms.LinkSender
                                           Assert.True(ls.Visible)
                                           ' The news link controls are hidden by the designer: their clicks are raised.
                                           ls.anadirUnEnlace.Text = "news.example/today"
                                           Raise(ls.anadirEnlace, "OnClick", EventArgs.Empty)
                                           Dim news = Forms.PlayerControl.SenderGroupBoxF
                                           Assert.Equal("news.example/today", news.Items(news.Items.Count - 1))
                                           Assert.Equal(CStr(news.Items.Count), Forms.PlayerControl.PiclistboxLbQtyf.Text)
                                           Raise(ls.ClearAddedLinks, "OnClick", EventArgs.Empty)
                                           Assert.Equal(19, news.Items.Count)
                                           Assert.Equal("news.yahoo.com", news.Items(0))
                                           ' Without message and attachment nothing is sent.
                                           ls.Button2.PerformClick()
                                           ls.txtMsg.Text = "Link: news.example/today"
                                           ls.Button2.PerformClick()
                                       End Sub, DialogResult.OK)
        Assert.Contains("Add a Message or Attachment", boxes(2))
        ' The send reaches SmtpClient.Send: with no mail server here it ends in the busy message,
        ' with the mail stand-in running the progress timer starts.
        Assert.True((boxes.Count = 4 AndAlso boxes(3).Contains("Server is Busy")) OrElse Ui.Get(Function() Forms.LinkSender.Timer1.Enabled))
    End Sub
End Class
