''' <summary>
''' The uMix panel (frmMain) and its caption windows. frmMain is opened directly, as a
''' try begun behind the subscription check; every control a test uses must sit on the panel.
''' </summary>
Public Class FrmMainTests
    ''' <summary>The default instances of the calling thread (the UI thread inside Ui.Run).</summary>
    Private Shared ReadOnly Property Forms As DordaRix.My.MyProject.MyForms
        Get
            Return DordaRix.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs the action while a user answers each modal dialog it opens: a question with the given
    ''' button, any other message with OK, an input box with the typed text, a file dialog with Open on
    ''' the file it names, a colour or font dialog (typed Nothing) with OK on what it holds.
    ''' </summary>
    Friend Shared Sub Answering(button As DialogResult, typed As String, action As Action)
        Dim user As New System.Windows.Forms.Timer() With {.Interval = 200}
        Dim ticks As New Dictionary(Of Form, Integer)
        AddHandler user.Tick, Sub()
                                  For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                      If Not dialog.Modal Then Continue For
                                      ticks(dialog) = If(ticks.ContainsKey(dialog), ticks(dialog), 0) + 1
                                      Dim buttons = dialog.Controls.OfType(Of Button)()
                                      ' A box whose buttons are not made yet is answered on a later tick.
                                      If Not buttons.Any() Then Continue For
                                      If buttons.Any(Function(b) b.Text = "Yes") Then
                                          dialog.DialogResult = button
                                      ElseIf buttons.Any(Function(b) b.Text = "Open") Then
                                          ' Mono's file dialog makes thumbnails of the pictures in its folder on
                                          ' another thread; Open while that runs deadlocks, so wait 3 s first.
                                          If ticks(dialog) >= 15 Then buttons.First(Function(b) b.Text = "Open").PerformClick()
                                      Else
                                          If typed IsNot Nothing Then
                                              For Each box In dialog.Controls.OfType(Of TextBox)()
                                                  box.Text = typed
                                              Next
                                          End If
                                          dialog.DialogResult = DialogResult.OK
                                      End If
                                  Next
                              End Sub
        user.Start()
        Try
            action()
        Finally
            user.Dispose()
        End Try
    End Sub


    Private Shared Function OnPanel(ParamArray controls As Control()) As Boolean
        Return controls.All(Function(c) c.FindForm() Is Forms.frmMain AndAlso c.Parent IsNot Forms.frmMain)
    End Function

    <Fact>
    Public Sub TemplateSavedToSlotThreeAndAppliedGivesBackThePlacesAndSizes()
        Ui.Run(Sub()
                   Dim f = Forms.frmMain
                   f.Show()
                   Dim pic5 = Forms.CreatePic5
                   Assert.True(OnPanel(f.SaveCreationRbtn3, f.CreationRbtn3, f.TemplateName3))
                   pic5.WebPreviewDisplay.Dock = DockStyle.None
                   pic5.WebPreviewDisplay.Bounds = New Rectangle(10, 20, 300, 200)
                   pic5.cmplayer2.Dock = DockStyle.None
                   pic5.cmplayer2.Bounds = New Rectangle(30, 40, 250, 150)
                   ' Saved without a name: the slot's own label shows "[.]".
                   Answering(DialogResult.No, "", Sub() Raise(f.SaveCreationRbtn3, "OnClick", EventArgs.Empty))
                   Assert.Equal("[.]", f.TemplateName3.Text)
                   Assert.Equal("", f.TemplateName2.Text)
                   pic5.WebPreviewDisplay.Bounds = New Rectangle(0, 0, 50, 50)
                   pic5.cmplayer2.Bounds = New Rectangle(5, 5, 60, 60)
                   f.CreationRbtn3.PerformClick()
                   Assert.Equal(New Rectangle(10, 20, 300, 200), pic5.WebPreviewDisplay.Bounds)
                   Assert.Equal(New Rectangle(30, 40, 250, 150), pic5.cmplayer2.Bounds)
                   Assert.False(f.CreationRbtn3.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub LinkFileLinesReachTheListsTheTextLinksAndTheTickerThenClear()
        ' 31 links: the category captions that uConnect refreshes (PlayerControl.webing) read up to
        ' the 31st entry of each list.
        Dim lines = Enumerable.Range(1, 31).Select(Function(i) "https://site" & i & ".example").ToArray()
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllLines(file, {"", "  " & lines(0) & "  "}.Concat(lines.Skip(1)))
        Ui.Run(Sub()
                   Dim f = Forms.frmMain
                   f.Show()
                   Dim player = Forms.PlayerControl
                   Assert.True(OnPanel(f.AddBodyTexts, f.ClearAlTexts))
                   ' The category list that the start loads from the lists server.
                   player.SenderListBox.Items.AddRange({"news.example", "media.example"})
                   f.OpenFileDialog10.FileName = file
                   Answering(DialogResult.Yes, "", Sub() f.AddBodyTexts.PerformClick())
                   Assert.Equal(lines, player.TransferGroupBox.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
                   Assert.Contains(lines(30), player.ListBox15.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
                   Assert.Contains(Forms.CreateText1.Text1.Text, lines)
                   Assert.Contains(Forms.CreateText8.Text1.Text, lines)
                   Assert.Equal(Forms.CreateText8.Text1.Text, Forms.CreatePic5.RollingText8.Text)
                   Assert.True(player.Timer11.Enabled)
                   ' A second file's load leaves none of the first file's links in the category lists.
                   Dim others = lines.Select(Function(l) l.Replace("site", "other")).ToArray()
                   IO.File.WriteAllLines(file, others)
                   Answering(DialogResult.Yes, "", Sub() f.AddBodyTexts.PerformClick())
                   Assert.Contains(others(30), player.ListBox15.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
                   Assert.DoesNotContain(lines(30), player.ListBox15.Items.Cast(Of Object)().Select(Function(i) i.ToString()))
                   f.ClearAlTexts.PerformClick()
                   Assert.Equal(0, player.TransferGroupBox.Items.Count)
                   Assert.Equal(0, player.SenderGroupBoxs.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub CaptionSetFromThePanelShowsOnItsWindowWithColourFontAndFrameAndCloses()
        Ui.Run(Sub()
                   Dim f = Forms.frmMain
                   f.Show()
                   Assert.True(OnPanel(f.AddText2, f.ColorText2, f.FontSize2, f.StyleText2, f.TextNone2))
                   Answering(DialogResult.Yes, "Hello uMix", Sub() f.AddText2.PerformClick())
                   Dim caption = Forms.CreateText10
                   Assert.True(caption.Visible)
                   Assert.Equal("Hello uMix", caption.ScenarioText1.Text)
                   f.ColorDialog1.Color = Color.Red
                   Answering(DialogResult.OK, "", Sub() f.ColorText2.PerformClick())
                   Assert.Equal(Color.Red.ToArgb(), caption.ScenarioText1.ForeColor.ToArgb())
                   f.FontDialog1.Font = New Font(FontFamily.GenericSerif, 20)
                   Answering(DialogResult.OK, "", Sub() f.FontSize2.PerformClick())
                   Assert.Equal(20, caption.ScenarioText1.Font.Size)
                   f.StyleText2.PerformClick()
                   Assert.Equal(BorderStyle.FixedSingle, caption.ScenarioText1.BorderStyle)
                   f.TextNone2.PerformClick()
                   Assert.True(caption.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub PaneButtonsHoldToResizeAndVolumeSliderWorkOnThePlayers()
        Ui.Run(Sub()
                   Dim f = Forms.frmMain
                   f.Show()
                   Dim pic5 = Forms.CreatePic5
                   Assert.True(OnPanel(f.RestoreAll, f.ChngVideoSz4, f.PlayerTrackBar2, f.PlayerVolume2))
                   f.RestoreAll.PerformClick()
                   Assert.Equal(DockStyle.Top, pic5.cmplayer2.Dock)
                   Assert.Equal(DockStyle.Left, pic5.cmplayer4.Dock)
                   pic5.cmplayer4.Dock = DockStyle.None
                   pic5.cmplayer4.Size = New Size(400, 300)
                   Raise(f.ChngVideoSz4, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
               End Sub)
        Ui.Wait(700)
        Ui.Run(Sub()
                   Dim f = Forms.frmMain
                   Raise(f.ChngVideoSz4, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Dim shrunk = Forms.CreatePic5.cmplayer4.Width
                   Assert.True(shrunk < 400 AndAlso shrunk Mod 5 = 0)
                   Assert.False(f.Timer7.Enabled)
                   f.PlayerTrackBar2.Value = 40
                   Raise(f.PlayerTrackBar2, "OnScroll", EventArgs.Empty)
                   Assert.Equal("41%", f.PlayerVolume2.Text)
                   Assert.Equal(40, Forms.CreatePic5.cmplayer2.settings.volume)
               End Sub)
    End Sub

    <Fact>
    Public Sub LoadAndClearTheMainMediaList()
        Dim file = Path.Combine(Path.GetTempPath(), "dordarix-load.wav")
        Program.Wav(file, 1)
        Ui.Run(Sub()
                   Dim f = Forms.frmMain
                   f.Show()
                   Dim web = Forms.PlayerControl.ChordsDJWeb
                   Assert.True(OnPanel(f.LoadMainSelections, f.MiddleSideSelections, f.MainSelQty))
                   web.Items.Add("earlier.wav")
                   f.OpenFileDialog1.FileName = file
                   Answering(DialogResult.OK, "", Sub() f.LoadMainSelections.PerformClick())
                   Assert.Equal({file}, web.Items.Cast(Of String))
                   Assert.Equal(0, web.SelectedIndex)
                   Assert.Equal("1", f.MainSelQty.Text)
                   ' Next plays the one web item.
                   Raise(f.NextSelection, "OnClick", EventArgs.Empty)
                   Assert.Equal(file, Forms.CreatePic12.cmplayer12.URL)
                   f.MiddleSideSelections.PerformClick()
                   Assert.Equal(0, web.Items.Count)
                   Assert.Equal("0", f.MainSelQty.Text)
               End Sub)
    End Sub

    ''' <summary>The border frame from the panel: one colour for all four borders, their pictures hidden so it shows.</summary>
    <Fact>
    Public Sub OneColourForAllBorders()
        Ui.Run(Sub()
                   Dim f = Forms.frmMain
                   f.Show()
                   Dim frame = Forms.CreateText13
                   Assert.True(OnPanel(f.ManualColor, f.TurnBordersOn))
                   f.TurnBordersOn.PerformClick()
                   frame.BorderPictureBox2.Visible = True
                   f.ColorDialog1.Color = Color.Blue
                   Answering(DialogResult.OK, Nothing, Sub() f.ManualColor.PerformClick())
                   Assert.All({frame.Panel1, frame.Panel2, frame.Panel3, frame.Panel4}, Sub(p) Assert.Equal(Color.Blue.ToArgb(), p.BackColor.ToArgb()))
                   Assert.False(frame.BorderPictureBox2.Visible)
                   frame.Hide()
               End Sub)
    End Sub
    <Fact>
    Public Sub DragHandleCollageTimerAndOpacitySlider()
        Ui.Run(Sub()
                   Dim f = Forms.frmMain
                   f.Show()
                   Dim pic5 = Forms.CreatePic5
                   Assert.True(OnPanel(f.MoveVideoScr1, f.ActivateCollaging2, f.CText13OpaTrackBar, f.LabelOpacity3))
                   ' Drag handle: the preview pane follows the pointer's moves.
                   pic5.WebPreviewDisplay.Dock = DockStyle.Fill
                   Raise(f.MoveVideoScr1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                   Dim place = pic5.WebPreviewDisplay.Location
                   Raise(f.MoveVideoScr1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 5, 5, 0))
                   Raise(f.MoveVideoScr1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 25, 15, 0))
                   Assert.Equal(DockStyle.None, pic5.WebPreviewDisplay.Dock)
                   Assert.Equal(place + New Size(20, 10), pic5.WebPreviewDisplay.Location)
                   ' Collage timer: each tick takes one of the four players out of its dock to a random place.
                   Dim players = {pic5.cmplayer1, pic5.cmplayer2, pic5.cmplayer3, pic5.cmplayer4}
                   For Each player In players
                       player.Dock = DockStyle.Fill
                   Next
                   Raise(f.ActivateCollaging2, "OnClick", EventArgs.Empty)
                   Assert.True(f.Timer9.Enabled)
                   Raise(f.Timer9, "OnTick", EventArgs.Empty)
                   Raise(f.DisactivateCollaging2, "OnClick", EventArgs.Empty)
                   Assert.Equal(1, players.Count(Function(p) p.Dock = DockStyle.None))
                   ' Opacity slider: the bar runs inverted, 30 of 100 gives 71 %.
                   f.CText13OpaTrackBar.Value = 30
                   Raise(f.CText13OpaTrackBar, "OnScroll", EventArgs.Empty)
                   Assert.Equal("71%", f.LabelOpacity3.Text)
                   Assert.Equal(0.71, Forms.CreateText13.Opacity, 2)
                   ' Activate puts the bar at 100 %; after transparency off, Deactivate brings the screen back at the bar's level with black see-through.
                   ' The update check's timer is not this case's: stopped, so it does not come due during the fades.
                   Forms.CreatePic5.Timer251.Stop()
                   Raise(f.ActivateCollaging4, "OnClick", EventArgs.Empty)
                   Raise(f.PicTransparencyOff, "OnClick", EventArgs.Empty)
                   Raise(f.DeactivateCollaging4, "OnClick", EventArgs.Empty)
                   Forms.CreatePic5.Timer21.Stop()
                   Forms.CreateText13.Hide()
                   Assert.Equal(1.0, Forms.CreateText13.Opacity, 2)
                   Assert.Equal(Color.Black.ToArgb(), Forms.CreateText13.TransparencyKey.ToArgb())
               End Sub)
    End Sub
End Class

''' <summary>
''' The panel's media and timed close, with the main window shown from the program's start (Program.Start),
''' apart from FrmMainTests, whose input and file boxes need the main window not shown.
''' </summary>
Public Class UMixMediaTests
    <Fact>
    Public Sub ScanPlayNextAndStopAll()
        Program.Start()
        Ui.Run(Sub()
                   Dim f = DordaRix.My.MyProject.Forms.frmMain
                   Dim main = Program.Main
                   f.Show()
                   main.ChordsDJList1.Items.Add("gone.wav")
                   Raise(f.ScanSelectionsComputer, "OnClick", EventArgs.Empty)
                   Dim scanned = main.ChordsDJList1.Items.Cast(Of String).ToList()
                   Assert.DoesNotContain("gone.wav", scanned)
                   Assert.Contains(scanned, Function(file) file.EndsWith("two.wav"))
                   main.cmplayer1.URL = ""
                   Raise(f.PlayVideos, "OnClick", EventArgs.Empty)
                   Assert.Contains(main.cmplayer1.URL, scanned)
                   main.cmplayer1.URL = ""
                   Raise(f.NextSelection, "OnClick", EventArgs.Empty)
                   Assert.Contains(main.cmplayer1.URL, scanned)
                   Assert.Equal(main.cmplayer1.URL, DordaRix.My.MyProject.Forms.CreatePic12.cmplayer12.URL)
                   Raise(f.StopVideoPlayers, "OnClick", EventArgs.Empty)
                   Assert.Equal("", main.cmplayer1.URL & DordaRix.My.MyProject.Forms.CreatePic12.cmplayer12.URL)
                   main.Timer8.Stop()
               End Sub)
    End Sub

    ''' <summary>The close set for the date and time that the panel's clock shows ends the main window, as its close does.</summary>
    <Fact>
    Public Sub TimedCloseEndsTheMainWindow()
        Program.Start()
        Ui.Run(Sub()
                   Dim f = DordaRix.My.MyProject.Forms.frmMain
                   Program.Main.Show()
                   f.Show()
                   DordaRix.My.MySettings.Default.SignStatus = "Active"
                   f.TaTmeChckBox1.Checked = True
                   Assert.True(f.Timer99.Enabled)
                   Raise(f.Timer98, "OnTick", EventArgs.Empty)
                   Raise(f.TAinstdatePutter1, "OnClick", EventArgs.Empty)
                   f.TAtimeBox1.Text = "never"
                   Raise(f.Timer99, "OnTick", EventArgs.Empty)
                   Assert.True(Program.Main.Visible)
                   Raise(f.TAinstTimePutter1, "OnClick", EventArgs.Empty)
                   Raise(f.Timer99, "OnTick", EventArgs.Empty)
                   f.TaTmeChckBox1.Checked = False
                   Assert.False(Program.Main.Visible)
                   Assert.Equal("", DordaRix.My.MySettings.Default.SignStatus)
               End Sub)
    End Sub
End Class
