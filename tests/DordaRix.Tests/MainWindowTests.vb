''' <summary>
''' The main window's jobs, from the program's start (Program.Start), which scans the
''' short WAV files it made in C:\CmMusic.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub ScanFillsTheListsAndAPlayerPlaysAScannedFile()
        Program.Start()
        Ui.Run(Sub()
                   Dim list = Program.Main.ChordsDJList1.Items.Cast(Of String).ToList()
                   Assert.Contains(list, Function(f) f.EndsWith("one.wav"))
                   Assert.Contains(list, Function(f) f.EndsWith("two.wav"))
                   Assert.Contains(Program.Main.cmplayer1.URL, list)
                   Assert.True(Program.Main.cmplayer1.currentMedia.duration > 0)
               End Sub)
    End Sub

    <Fact>
    Public Sub NextCanPickEveryFileAndAStoppedPlayerGetsAnother()
        Program.Start()
        Dim played As New HashSet(Of String)
        Ui.Run(Sub()
                   For i = 1 To 40
                       Raise(Program.Main.NextSelection, "OnClick", EventArgs.Empty)
                       played.Add(Program.Main.cmplayer1.URL)
                   Next
               End Sub)
        ' Two files in the list: a pick that leaves out the last entry plays only the first.
        Assert.Equal(2, played.Count)
        Ui.Run(Sub()
                   Program.Main.cmplayer1.URL = Program.Main.ChordsDJList1.Items.Cast(Of String).First(Function(f) f.EndsWith("one.wav"))
                   Program.Main.Timer8.Start()
               End Sub)
        Assert.True(Ui.WaitFor(Function() Program.Main.cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped, 3000))
        Assert.True(Ui.WaitFor(Function() Program.Main.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPlaying, 3000))
        Ui.Run(Sub() Program.Main.Timer8.Stop())
    End Sub

    <Fact>
    Public Sub VideoScenarioDocksThePlayersThenTheTrialEndsAndEscRestoresTheMenu()
        Program.Start()
        Ui.Run(Sub()
                   Raise(Program.Main.ActivateMultipleVideos, "OnClick", EventArgs.Empty)
                   Assert.True(Program.Main.cmplayer2.Visible)
                   Assert.Equal(DockStyle.Fill, Program.Main.cmplayer2.Dock)
                   Assert.False(Program.Main.MainMenuLayout.Visible)
                   ' Not signed in: the 30 ticks of the trial run, sped up here.
                   Assert.True(Program.Main.Timer27.Enabled)
                   Program.Main.Timer27.Interval = 10
               End Sub)
        Assert.True(Ui.WaitFor(Function() DordaRix.My.MyProject.Forms.UserMessage2.ExtWebTimingMsg2.Text.StartsWith("Please Subscribe"), 10000))
        Ui.Run(Sub()
                   Assert.False(Program.Main.cmplayer2.Visible)
                   Raise(Program.Main.ActivateMultipleVideos, "OnClick", EventArgs.Empty)
                   Raise(Program.Main, "OnKeyDown", New KeyEventArgs(Keys.Escape))
                   Assert.False(Program.Main.Timer27.Enabled)
                   Assert.True(Program.Main.MainMenuLayout.Visible)
                   Assert.False(Program.Main.cmplayer1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub SlideshowShowsAScannedPictureAndTickerRotationShowsTheTextLinks()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main
                   Raise(m.Timer9, "OnTick", EventArgs.Empty)
                   Assert.Contains(m.CreatePictureBox1.ImageLocation, m.TransitionList.Items.Cast(Of String).Where(Function(f) f.EndsWith(".png")))
                   ' The rotation copies a text link (CreateText1-8, picked from the lists) into its ticker line.
                   DordaRix.My.MyProject.Forms.CreateText1.Text1.Text = "linkone.example"
                   DordaRix.My.MyProject.Forms.CreateText2.Text1.Text = "linktwo.example"
                   For i = 1 To 300
                       Raise(m.Timer247, "OnTick", EventArgs.Empty)
                       If m.RollingText1.Text = "linkone.example" OrElse m.RollingText2.Text = "linktwo.example" Then Exit For
                   Next
                   Assert.True(m.RollingText1.Text = "linkone.example" OrElse m.RollingText2.Text = "linktwo.example")
               End Sub)
    End Sub

    ''' <summary>The four search URLs doIt may hand on for the address box's text, one per engine.</summary>
    Private Shared Function Searches(text As String) As String()
        Return {"http://www.google.com/search?h1=en&q=" & text & "&aq=f&oq=", "http://www.bing.com/search?q=" & text & "&qs=ds&form=QBLH",
                "http://www.dogpile.com/search/web?fcoid=417&fcop=topnav&fpid=27&q=" & text & "&ql=", "https://duckduckgo.com/?q=" & text & "&ia="}
    End Function

    ''' <summary>Checks that the site was opened and the word searched with one of the four engines.</summary>
    Private Shared Sub OpenedSiteAndSearch(site As String, word As String)
        Dim opened = Browser.Opened(2)
        Assert.Equal(2, opened.Length)
        ' The recorders run side by side, so the two URLs may be written in either order.
        Assert.Contains(site, opened)
        Assert.Contains(opened.Single(Function(u) u <> site), Searches(word))
    End Sub

    ''' <summary>Enter in the address box opens a site address and searches any other text with one of the four engines.</summary>
    <Fact>
    Public Sub AddressBoxOpensASiteAndSearchesOtherText()
        Program.Start()
        Browser.Expect({"http://dordarix.net"}.Concat(Searches("dordarix")).ToArray())
        For Each typed In {"dordarix.net", "dordarix"}
            Ui.Run(Sub()
                       Program.Main.CurrentWebPageDisp.Text = typed
                       Raise(Program.Main.CurrentWebPageDisp, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                   End Sub)
        Next
        OpenedSiteAndSearch("http://dordarix.net", "dordarix")
        ' An ampersand in the text stays part of the search.
        Browser.Expect(Searches("rock%26roll"))
        Ui.Run(Sub()
                   Program.Main.CurrentWebPageDisp.Text = "rock&roll"
                   Raise(Program.Main.CurrentWebPageDisp, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
               End Sub)
        Assert.Contains(Assert.Single(Browser.Opened(1)), Searches("rock%26roll"))
    End Sub

    ''' <summary>The picture scan's random pick can reach every picture it found.</summary>
    <Fact>
    Public Sub PictureScanCanPickEveryPicture()
        Program.Start()
        Dim picked As New HashSet(Of String)
        Ui.Run(Sub()
                   Dim m = Program.Main
                   For i = 1 To 40
                       For Each list In {m.TransitionList, m.ListBox31, m.ListBox32, m.ListBox33, m.ListBox34}
                           list.Items.Clear()
                       Next
                       m.GetPictures()
                       picked.Add(CStr(m.ListBox31.SelectedItem))
                   Next
               End Sub)
        ' Two pictures made in C:\CmPictures: a pick that leaves out the last entry finds only the first.
        Assert.Equal(2, picked.Count)
    End Sub

    ''' <summary>The pictures scenario asks for pictures while the scan found none, and frames a scanned one once it has.</summary>
    <Fact>
    Public Sub PicturesScenarioAsksForPicturesUntilTheScanFindsSome()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main
                   Dim frame = DordaRix.My.MyProject.Forms.CreateText13
                   For Each list In {m.ListBox31, m.ListBox32, m.ListBox33}
                       list.Items.Clear()
                   Next
                   frame.Hide()
                   m.PicturesPanoramaToolStripMenuItem.PerformClick()
                   Assert.StartsWith("Add Pictures", DordaRix.My.MyProject.Forms.UserMessage2.ExtWebTimingMsg2.Text)
                   Assert.False(frame.Visible)
                   m.GetPictures()
                   m.PicturesPanoramaToolStripMenuItem.PerformClick()
                   Assert.True(frame.Visible)
                   Assert.Contains(frame.CreatePictureBox1.ImageLocation, m.ListBox31.Items.Cast(Of String))
                   frame.Hide()
               End Sub)
    End Sub

    ''' <summary>The news timer puts a message from the news server in the main window's scroller.</summary>
    <Fact>
    Public Sub NewsTimerShowsAServedMessage()
        Program.Start()
        Ui.Run(Sub()
                   Program.Main.RollingText.Text = ""
                   Raise(Program.Main.Timer7, "OnTick", EventArgs.Empty)
                   Assert.EndsWith("from the stand-in server.", Program.Main.RollingText.Text)
               End Sub)
    End Sub

    ''' <summary>The sender's "Set Text Pop Out Frames in Line Up Mode" shows the eight text links lined up, each with a link picked from the lists the start read from the servers.</summary>
    <Fact>
    Public Sub SetTextFramesShowsTheTextLinksLinedUpWithServedPicks()
        Program.Start()
        Dim served = {"content.example/ULink/Body/FaceWorld.txt", "lists.example/body/FaceWorldWideWeb.txt", "lists.example/body/FaceWorldTexts.txt"}.SelectMany(Function(file) IO.File.ReadAllLines(ServerJobsTests.Served(file))).ToList()
        ' The default instances belong to the UI thread: asked for there.
        Dim f = Function() DordaRix.My.MyProject.Forms
        Dim forms = Ui.Get(Function() New Form() {f().CreateText1, f().CreateText2, f().CreateText3, f().CreateText4, f().CreateText5, f().CreateText6, f().CreateText7, f().CreateText8})
        Dim texts = Function() {f().CreateText1.Text1.Text, f().CreateText2.Text1.Text, f().CreateText3.Text1.Text, f().CreateText4.Text1.Text,
                                f().CreateText5.Text1.Text, f().CreateText6.Text1.Text, f().CreateText7.Text1.Text, f().CreateText8.Text1.Text}
        Ui.Run(Sub()
                   Dim sender = DordaRix.My.MyProject.Forms.PlayerControl
                   ' The start added the served texts and web lists to the sender's lists.
                   Assert.Contains("sunsets", sender.SenderGroupBoxs.Items.Cast(Of String))
                   Assert.Contains("web1.example.net", sender.SenderGroupBoxr.Items.Cast(Of String))
                   Raise(sender.SetTextFrames, "OnClick", EventArgs.Empty)
                   Assert.All(forms, Sub(form) Assert.True(form.Visible))
                   Assert.Equal({15, 60, 105, 150, 195, 240, 285, 330}.Select(Function(y) New Drawing.Point(10, y)), forms.Select(Function(form) form.Location))
               End Sub)
        ' Timer365 re-picks every 10 s; each pick goes to one of the eight.
        Assert.True(Ui.WaitFor(Function()
                                   Raise(DordaRix.My.MyProject.Forms.PlayerControl.Timer365, "OnTick", EventArgs.Empty)
                                   Return texts().All(Function(text) served.Contains(text))
                               End Function, 20000))
        Ui.Run(Sub()
                   For Each form In forms
                       form.Hide()
                   Next
               End Sub)
        ' A refresh while the link list and the transfer lists are empty still makes the later lists' picks, and the eight texts are the picks.
        ServerJobsTests.ServingOwn("content.example/ULink/Body/FaceWorld.txt", "",
            Sub() Ui.Run(Sub()
                       Dim sender = DordaRix.My.MyProject.Forms.PlayerControl
                       Dim emptied = {sender.SenderListBox, sender.TransferGroupBox, sender.TransferGroupBox2, sender.TransferGroupBox3}
                       Dim kept = emptied.Select(Function(list) list.Items.Cast(Of Object).ToArray()).ToArray()
                       For Each list In emptied
                           list.Items.Clear()
                       Next
                       sender.ListBox15.SelectedIndex = -1
                       Try
                           Program.Main.Connect()
                           Assert.NotEqual(-1, sender.ListBox15.SelectedIndex)
                           Dim lists = {sender.SenderListBox, sender.SenderGroupBoxA, sender.SenderGroupBoxb, sender.SenderGroupBoxc, sender.SenderGroupBoxd, sender.SenderGroupBoxE, sender.SenderGroupBoxF, sender.SenderGroupBoxG}
                           Assert.Equal(lists.Select(Function(list) If(CStr(list.SelectedItem), "")), texts())
                       Finally
                           For i = 0 To 3
                               emptied(i).Items.AddRange(kept(i))
                           Next
                       End Try
                   End Sub))
    End Sub

    ''' <summary>The category board's captions come from the lists server; one that is a site address opens the site, any other is searched.</summary>
    <Fact>
    Public Sub CategoryBoardCaptionOpensItsSiteOrIsSearched()
        Program.Start()
        ' The start's captions come from the link list of the lists server, one row per button.
        Assert.Equal("site2.example.net", Ui.Get(Function() Program.Main.RadioButton1.Text))
        Assert.Equal("site31.example.net", Ui.Get(Function() Program.Main.RadioButton30.Text))
        Browser.Expect({"http://news.dordarix.net"}.Concat(Searches("dordanews")).ToArray())
        For Each caption In {"news.dordarix.net", "dordanews"}
            Ui.Run(Sub()
                       Dim m = Program.Main
                       m.RBTextSearch.Checked = False
                       m.RadioButton2.Text = caption
                       Raise(m.RadioButton2, "OnClick", EventArgs.Empty)
                   End Sub)
        Next
        OpenedSiteAndSearch("http://news.dordarix.net", "dordanews")
        ' "Refresh the Links" gives the category board and the juke box the served category captions.
        Ui.Run(Sub()
                   Dim m = Program.Main
                   Raise(m.SiteRefreshCat, "OnClick", EventArgs.Empty)
                   Assert.Equal("Music Mix", m.RadioButton1.Text)
                   Assert.Equal("kids.example.net", m.RadioButton30.Text)
                   Assert.Equal("Morning Light", m.RadioButton31.Text)
                   Assert.Equal("Last Dance", m.RadioButton60.Text)
                   Raise(m, "OnKeyDown", New KeyEventArgs(Keys.Escape))
               End Sub)
    End Sub

    ''' <summary>Behind its subscription check, a juke box button plays its own list's entry and starts the fade.</summary>
    <Fact>
    Public Sub JukeBoxButtonPlaysItsListsEntry()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main
                   ' The two scanned files are enough for the juke box captions.
                   m.RadioButton32.Text = "x"
                   m.MusicSelectionsCollage()
                   Assert.Equal(CStr(m.ListBox2.SelectedItem), m.RadioButton32.Text)
                   m.ListBox2.SelectedIndex = m.ListBox2.Items.Count - 1
                   m.ListBox1.SelectedIndex = 0
                   m.TrackBar1.Value = 50
                   Raise(m.RadioButton32, "OnClick", EventArgs.Empty)
                   Assert.Equal(m.ListBox2.SelectedItem, m.cmplayer1.URL)
                   Assert.NotEqual(m.ListBox1.SelectedItem, m.cmplayer1.URL)
                   Assert.Equal(m.cmplayer1.URL, DordaRix.My.MyProject.Forms.CreatePic12.cmplayer12.URL)
                   Assert.True(m.Timer25.Enabled)
                   Raise(m.Timer25, "OnTick", EventArgs.Empty)
                   Assert.Equal(49, m.TrackBar1.Value)
                   m.Timer25.Stop()
               End Sub)
        ' A scan that finds no media at all still shows its count, 0.
        IO.Directory.Move("C:\CmMusic", "C:\CmMusic.away")
        Try
            Ui.Run(Sub()
                       Dim m = Program.Main
                       Dim lists = {m.ChordsDJList1, m.ChordsDJList2, m.ChordsDJList3, m.ChordsDJList4, m.ChordsDJList5}
                       Dim kept = lists.Select(Function(list) list.Items.Cast(Of Object).ToArray()).ToArray()
                       For Each list In lists
                           list.Items.Clear()
                       Next
                       m.PiclistboxLbQty1.Text = "x"
                       Try
                           m.MusicSelectionsCollage()
                           Assert.Equal("0", m.PiclistboxLbQty1.Text)
                       Finally
                           ' The other tests' scanned files.
                           For i = 0 To 4
                               lists(i).Items.AddRange(kept(i))
                           Next
                       End Try
                   End Sub)
        Finally
            IO.Directory.Move("C:\CmMusic.away", "C:\CmMusic")
        End Try
    End Sub

    ''' <summary>The Web Digest, behind its subscription check: ten ticks after it starts, the current page is opened.</summary>
    <Fact>
    Public Sub WebDigestOpensTheCurrentPageAfterTenTicks()
        Program.Start()
        Browser.Expect("http://digest.dordarix.net")
        Ui.Run(Sub()
                   Dim m = Program.Main
                   m.Timer28.Start()
                   For i = 1 To 10
                       Raise(m.Timer28, "OnTick", EventArgs.Empty)
                   Next
                   m.CurrentWebPageDisp.Text = "digest.dordarix.net"
                   Assert.True(m.Timer28.Enabled)
                   Raise(m.Timer28, "OnTick", EventArgs.Empty)
                   Assert.False(m.Timer28.Enabled)
               End Sub)
        Assert.Equal({"http://digest.dordarix.net"}, Browser.Opened(1))
    End Sub

    ''' <summary>Behind its subscription check, a game picture comes from the content server; the last one dragged off the top is saved.</summary>
    <Fact>
    Public Sub GamePictureComesFromTheServerAndTheLastOneIsSaved()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main
                   Dim games = {m.GamePictureBox1, m.GamePictureBox2, m.GamePictureBox3, m.GamePictureBox4, m.GamePictureBox5, m.GamePictureBox6, m.GamePictureBox7, m.GamePictureBox8}
                   ' What the Games menu does for a listed user.
                   m.MainMenuLayout.Visible = False
                   m.GamePictureBox1.Visible = True
                   m.GamePicSelect()
                   ' Served pictures are 48 x 48; the mascot that stands for a failed download is not.
                   Assert.Contains(games, Function(g) g.Image IsNot Nothing AndAlso g.Image.Size = New Size(48, 48))
                   ' With the first slot hidden, the next visible one gets the picture.
                   m.GamePictureBox1.Visible = False
                   m.GamePictureBox2.Visible = True
                   m.GamePictureBox2.Image = Nothing
                   m.GamePicSelect()
                   Assert.Equal(New Size(48, 48), m.GamePictureBox2.Image.Size)
                   ' Draws 9 and 10 show pictures 9 and 10: served here in sizes of their own, with every other marker empty.
                   Dim files = Enumerable.Range(1, 10).Select(Function(n) ServerJobsTests.Served("content.example/gamepics/GamePic" & n)).ToArray()
                   Dim originals = files.Select(Function(f) {IO.File.ReadAllBytes(f & ".txt"), IO.File.ReadAllBytes(f & ".png")}).ToArray()
                   Try
                       For n = 0 To 7
                           IO.File.WriteAllText(files(n) & ".txt", "")
                       Next
                       For Each side In {30, 20}
                           Using own As New Bitmap(side, side)
                               own.Save(files(If(side = 30, 8, 9)) & ".png", Imaging.ImageFormat.Png)
                           End Using
                       Next
                       Dim seen As New HashSet(Of Size)
                       For draw = 1 To 400
                           m.GamePicSelect()
                           seen.Add(m.GamePictureBox2.Image.Size)
                           If seen.Contains(New Size(30, 30)) AndAlso seen.Contains(New Size(20, 20)) Then Exit For
                       Next
                       Assert.Contains(New Size(30, 30), seen)
                       Assert.Contains(New Size(20, 20), seen)
                   Finally
                       For n = 0 To 9
                           IO.File.WriteAllBytes(files(n) & ".txt", originals(n)(0))
                           IO.File.WriteAllBytes(files(n) & ".png", originals(n)(1))
                       Next
                   End Try
                   m.GamePictureBox8.Visible = True
                   m.GamePictureBox8.Location = New Point(40, 100)
                   Raise(m.GamePictureBox8, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                   Raise(m.GamePictureBox8, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 5, -200, 0))
                   Assert.False(m.GamePictureBox8.Visible)
                   Assert.StartsWith("You saved me!", DordaRix.My.MyProject.Forms.UserMessage2.ExtWebTimingMsg2.Text)
                   m.Timer28.Stop()
                   m.GamesOff.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub SoundOnGivesThePlayerFullVolumeAndSilencesTheSecondOne()
        Program.Start()
        Ui.Run(Sub()
                   Dim m = Program.Main
                   m.cmplayer1.settings.volume = 5
                   m.OnToolStripMenuItem6.PerformClick()
                   Assert.Equal(100, m.cmplayer1.settings.volume)
                   Assert.Equal(0, DordaRix.My.MyProject.Forms.CreatePic12.cmplayer12.settings.volume)
                   Assert.Equal("", DordaRix.My.MySettings.Default.SoundOff)
               End Sub)
    End Sub
End Class

''' <summary>Closing the main window resets the session's settings and stops the players.</summary>
Public Class CloseTests
    <Fact>
    Public Sub ExitButtonResetsTheSettingsAndClosesTheMainWindow()
        Program.Start()
        Ui.Run(Sub()
                   DordaRix.My.MySettings.Default.SignStatus = "Active"
                   DordaRix.My.MySettings.Default.Paused = "Yes"
                   Program.Main.ProgramExit.PerformClick()
                   Assert.Equal("", DordaRix.My.MySettings.Default.SignStatus)
                   Assert.Equal("", DordaRix.My.MySettings.Default.Paused)
                   Assert.Equal(0, DordaRix.My.MyProject.Forms.CreatePic12.cmplayer12.settings.volume)
                   Assert.False(Program.Main.Visible)
               End Sub)
    End Sub
End Class

''' <summary>
''' The main window's dialog menus: the colour and font dialogs restyle the scrolling text.
''' </summary>
Public Class AppearanceDialogTests
    <Fact>
    Public Sub MessageBoardColourAndFontMenusChangeTheScrollingText()
        Ui.Run(Sub()
                   Dim m = DordaRix.My.MyProject.Forms.CreatePic5
                   m.ColorDialog1.Color = Color.Red
                   FrmMainTests.Answering(DialogResult.OK, "", Sub() m.MessageBoardToolStripMenuItem1.PerformClick())
                   Assert.Equal(Color.Red.ToArgb(), m.RollingText.ForeColor.ToArgb())
                   m.FontDialog1.Font = New Font(FontFamily.GenericSerif, 20)
                   FrmMainTests.Answering(DialogResult.OK, Nothing, Sub() m.MessageBoardToolStripMenuItem.PerformClick())
                   Assert.Equal(20.0F, m.RollingText.Font.Size)
               End Sub)
    End Sub
End Class
