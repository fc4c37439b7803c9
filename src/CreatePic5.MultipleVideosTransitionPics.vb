Option Compare Text
Imports System.Net
Imports System.Threading
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

    Private Sub FontStyleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles FontStyleToolStripMenuItem.Click
        ' Cancelling resets the dialog to its defaults and leaves the display font as it was; only
        ' an OK result copies the chosen font to CurrentWebPageDisp.
        Try
            If (FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel) Then
                FontDialog1.Reset()
            Else
                CurrentWebPageDisp.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OnToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles OnToolStripMenuItem4.Click
        Try
            CurrentWebPageDisp.BorderStyle = BorderStyle.FixedSingle
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OffToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles OffToolStripMenuItem4.Click
        Try
            CurrentWebPageDisp.BorderStyle = BorderStyle.None
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies one inset look to both table layouts and a 3D border to the main picture box;
    ''' exceptions are swallowed like every other handler here.
    ''' </summary>
    Private Sub InsetDoubleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InsetDoubleToolStripMenuItem.Click
        Try
            WebPreviewDisplay.CellBorderStyle = TableLayoutPanelCellBorderStyle.InsetDouble
            SpareTableLayout.CellBorderStyle = TableLayoutPanelCellBorderStyle.InsetDouble
            CreatePictureBox1.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Switches the form into multiple-video mode. It has two paths. When there are web items but
    ''' no local items, it uses CreatePic12's player. Otherwise, if both lists are empty, it shows a
    ''' bilingual prompt. With local items, it docks all four local players. Both playing paths fade
    ''' out, swap layouts, fade in, start Timer13, and record AllVideosActive as "Yes" in saved
    ''' settings.
    ''' </summary>
    Private Sub CreatePictureBox3_Click(sender As Object, e As EventArgs) Handles ActivateMultipleVideos.Click
        Try
            TabControl1.SelectedIndex = 0
            Dim MultiPosition As Drawing.Point = New Drawing.Point(10, 10)
            ' Moves the mouse pointer to screen point (10,10).
            Cursor.Position = MultiPosition
            frmMain.Timer9.Enabled = False
            frmMain.Timer26.Enabled = False
            ' Web mode needs PlayerControl.ChordsDJWeb to have items while ChordsDJList1 is empty.
            ' For example, 3 web items and 0 local items take this branch, while 3 and 2 take the
            ' local branch below.
            If PlayerControl.ChordsDJWeb.Items.Count > 0 And ChordsDJList1.Items.Count <= 0 Then
                ' Fades out in nine steps, from opacity 0.9 down to 0.1, sleeping 100 ms each
                ' step. Refresh repaints before each sleep because Sleep blocks the UI thread; the
                ' whole fade lasts about 0.9 s.
                For i = 90 To 10 Step -10
                    Me.Opacity = i / 100
                    Me.Refresh()
                    Threading.Thread.Sleep(100)
                Next
                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                ' In web mode cmplayer1 is hidden and undocked, so CreatePic12's player takes the
                ' main video role while players 2–4 fill their cells.
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer2.Dock = DockStyle.Fill
                cmplayer2.Visible = True
                cmplayer3.Dock = DockStyle.Fill
                cmplayer3.Visible = True
                cmplayer4.Dock = DockStyle.Fill
                cmplayer4.Visible = True
                ' Hides and undocks the menu, spare and web preview layouts so the players get the
                ' form's space.
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = False
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                ' Fades back in by steps of 0.1, sleeping 50 ms each. The lines after it then set
                ' opacity to 100, which WinForms clamps to fully opaque.
                For i = 0 To 1.1 Step 0.1
                    Me.Opacity = i
                    Me.Refresh()
                    Threading.Thread.Sleep(50)
                Next
                Me.Opacity = 100
                CreatePic12.Opacity = 100
                Timer9.Enabled = False
                Timer13.Enabled = True
                Timer2.Enabled = False
                Timer18.Enabled = False
                Timer11.Enabled = False
                ' If the user chose to include a picture and comment, they go to UserMessage2 and
                ' it is shown as the videos start. Timer8 uses the same check near the end of a
                ' track.
                If CreateText15.Include.CheckState = CheckState.Checked Then
                    UserMessage2.CreatePictureBox1.ImageLocation = CreateText15.PictureAdd.Text
                    UserMessage2.ExtWebTimingMsg2.Text = CreateText15.CommentAdd.Text
                    UserMessage2.Show()
                End If
                My.Settings.AllVideosActive = ("Yes")
                My.Settings.Save()
                ' When FrontPage is visible, the method returns without taking focus, so the front
                ' page keeps it.
                If FrontPage.Visible Then
                    Exit Sub
                End If
                Me.Focus()
                If CreateText13.Panel1.Visible Then
                    CreateText13.Focus()
                End If
            Else
                ' Both lists empty: EscapeRoutine runs first, then the user is asked in English
                ' and Spanish to add media.
                If ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count <= 0 Then
                    EscapeRoutine()
                    UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." & vbCr & "Añadir Selecciones de Música o Videos a su carpeta de Música."
                    UserMessage2.Show()
                Else
                    For i = 90 To 10 Step -10
                        Me.Opacity = i / 100
                        Me.Refresh()
                        Threading.Thread.Sleep(100)
                    Next
                    cmplayer1.Dock = DockStyle.Fill
                    cmplayer1.Visible = True
                    cmplayer2.Dock = DockStyle.Fill
                    cmplayer2.Visible = True
                    cmplayer3.Dock = DockStyle.Fill
                    cmplayer3.Visible = True
                    cmplayer4.Dock = DockStyle.Fill
                    cmplayer4.Visible = True
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = False
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.None
                    WebPreviewDisplay.Visible = False
                    ' If the user name, password or SignStatus is blank, Timer27 is enabled.
                    ' Otherwise the "user:password" pair is searched for as a substring of a
                    ' downloaded text file, and Timer27 is enabled only when it is absent. If the
                    ' download throws, the outer Catch ends the method before the fade-in and
                    ' timer changes.
                    If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                        Timer27.Enabled = True
                    Else
                        Dim web As New WebClient()
                        Dim nw As String = progressload.User.Text & ":" & progressload.Password.Text
                        Dim response As String = web.DownloadString("https://downloads.example/body/usersPermit.txt")
                        If response.Contains(nw) Then
                        Else
                            Timer27.Enabled = True
                        End If
                    End If
                    For i = 0 To 1.1 Step 0.1
                        Me.Opacity = i
                        Me.Refresh()
                        Threading.Thread.Sleep(50)
                    Next
                    Me.Opacity = 100
                    Timer9.Enabled = False
                    Timer13.Enabled = True
                    Timer2.Enabled = False
                    Timer18.Enabled = False
                    Timer11.Enabled = False
                    If CreateText15.Include.CheckState = CheckState.Checked Then
                        UserMessage2.CreatePictureBox1.ImageLocation = CreateText15.PictureAdd.Text
                        UserMessage2.ExtWebTimingMsg2.Text = CreateText15.CommentAdd.Text
                        UserMessage2.Show()
                    End If
                    My.Settings.AllVideosActive = ("Yes")
                    My.Settings.Save()
                    ' Same focus rule as the web branch: focus is taken only when FrontPage is not
                    ' visible, and it goes to CreateText13 if its panel is showing.
                    If FrontPage.Visible Then
                    Else
                        Me.Focus()
                        If CreateText13.Panel1.Visible Then
                            CreateText13.Focus()
                        End If
                    End If
                End If
            End If
        Catch ab As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hovering over the activate button stops Timer6. The picture-box MouseLeave handler below is
    ''' what restarts it.
    ''' </summary>
    Private Sub CreatePictureBox3_MouseHover(sender As Object, e As EventArgs) Handles ActivateMultipleVideos.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Polls cmplayer1. Near the end of a track it shows the optional message once. When playback
    ''' has stopped, it picks a random local item and loads it into the players.
    ''' </summary>
    Private Sub Timer8_Tick(sender As Object, e As EventArgs) Handles Timer8.Tick
        Try
            Dim LeftOverTime As Integer
            ' Duration and position are Doubles rounded into Integers. For example, 245.6 and
            ' 236.2 become 246 and 236, leaving 10, which triggers the message.
            Dim FullLength As Integer = cmplayer1.currentMedia.duration
            Dim CurrentPoint As Integer = cmplayer1.Ctlcontrols.currentPosition
            LeftOverTime = FullLength - CurrentPoint
            If CreateText15.Include.CheckState = CheckState.Checked Then
                If LeftOverTime <= 10 Then
                    UserMessage2.CreatePictureBox1.ImageLocation = CreateText15.PictureAdd.Text
                    UserMessage2.ExtWebTimingMsg2.Text = CreateText15.CommentAdd.Text
                    UserMessage2.Show()
                    ' Unchecking Include makes the message appear only once per check, not on
                    ' every tick in the last ten seconds.
                    CreateText15.Include.CheckState = CheckState.Unchecked
                End If
            End If
            Try
                Dim Predict2limit2 As Integer = ChordsDJList1.SelectedIndex
                If (cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped) Then

                    EndOfPlaying()

                    Panel5.Dock = DockStyle.Fill

                    Dim Predict2limit As Integer = ChordsDJList1.SelectedIndex
                    Dim Rand As New Random
                    Try
                        Dim two As Integer
                        two = CInt(CStr(ChordsDJList1.Items.Count))
                        ' Rand.Next(1, count + 1) returns 1..count, and subtracting 1 gives a
                        ' valid index. With 5 items it yields 1..5, so the index is 0..4. With 0
                        ' items, Next(1, 1) returns 1, so the index is 0. Setting index 0 on an
                        ' empty list throws, and the inner Catch swallows it.
                        randomnum.Text = CStr(Rand.Next(1, two + 1))
                        ChordsDJList1.SelectedIndex = CInt(randomnum.Text) - 1
                    Catch ex As Exception
                    End Try

                    ' The random selection becomes cmplayer1's new source. Opacity is then forced
                    ' back to full, and players 2–4 are made visible again.
                    cmplayer1.URL = ChordsDJList1.SelectedItem
                    cmplayer1.Update()
                    Me.Opacity = 100
                    CreatePic12.Opacity = 100
                    cmplayer2.Visible = True
                    cmplayer3.Visible = True
                    cmplayer4.Visible = True

                    ' When WebJukeOn is "Yes", CreatePic12's player keeps its own source.
                    ' Otherwise it mirrors the local selection.
                    If My.Settings.WebJukeOn = "Yes" Then
                    Else
                        CreatePic12.cmplayer12.URL = ChordsDJList1.SelectedItem
                    End If

                    SceneNextSelection()

                    ' With collaging checked, all three extra players get the same item as
                    ' cmplayer1. Otherwise MusicSelectionReset decides what they show.
                    If frmMain.ActivateCollaging3.Checked = True Then
                        cmplayer2.URL = ChordsDJList1.SelectedItem
                        cmplayer2.Update()
                        cmplayer3.URL = ChordsDJList1.SelectedItem
                        cmplayer3.Update()
                        cmplayer4.URL = ChordsDJList1.SelectedItem
                        cmplayer4.Update()
                    Else
                        MusicSelectionReset()
                    End If
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The two Try blocks are separate, so a failure hiding SpareTableLayout does not stop Timer6
    ''' from being disabled.
    ''' </summary>
    Private Sub CreatePictureBox2_MouseHover(sender As Object, e As EventArgs) Handles CreatePictureBox2.MouseHover
        Try
            SpareTableLayout.Visible = False
        Catch ex As Exception
        End Try
        Try
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmplayer1_PlayStateChange(sender As Object, e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles cmplayer1.PlayStateChange
    End Sub

    ''' <summary>
    ''' Each tick picks a random entry from TransitionList and shows it in both CreatePictureBox1
    ''' and CreatePictureBox4. The index is chosen the same way as in Timer8: count N gives an index
    ''' from 0 to N−1.
    ''' </summary>
    Private Sub Timer9_Tick(sender As Object, e As EventArgs) Handles Timer9.Tick
        Try
            If TransitionList.Items.Count > 0 Then
                Dim PredictLimit As Integer = TransitionList.SelectedIndex
                Dim Rand As New Random
                Dim two As Integer
                Try
                    two = CInt(CStr(TransitionList.Items.Count))
                    randomnum.Text = CStr(Rand.Next(1, two + 1))
                    TransitionList.SelectedIndex = CInt(randomnum.Text) - 1
                Catch ex As Exception
                End Try

                Dim linkname As Integer

                Dim ran As New Random
                ' Random.Next(1, 2) has an exclusive upper bound, so it yields only 1. Both
                ' branches set the same two images anyway.
                linkname = ran.Next(1, 2)
                If linkname = 1 Then
                    CreatePictureBox1.Visible = True
                    CreatePictureBox1.ImageLocation = TransitionList.SelectedItem
                    CreatePictureBox4.Visible = True
                    CreatePictureBox4.ImageLocation = TransitionList.SelectedItem
                ElseIf linkname = 2 Then
                    CreatePictureBox1.Visible = True
                    CreatePictureBox1.ImageLocation = TransitionList.SelectedItem
                    CreatePictureBox4.Visible = True
                    CreatePictureBox4.ImageLocation = TransitionList.SelectedItem
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseHover(sender As Object, e As EventArgs) Handles CreatePictureBox1.MouseHover

    End Sub

    Private Sub CreatePictureBox1_MouseLeave(sender As Object, e As EventArgs) Handles CreatePictureBox1.MouseLeave
    End Sub

    ''' <summary>
    ''' A double-click rotates the main picture 90° clockwise in place, but only when at least one
    ''' of the three picture lists has items. If all three are empty, a bilingual prompt is shown
    ''' instead.
    ''' </summary>
    Private Sub CreatePictureBox4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles CreatePictureBox4.MouseDoubleClick
        Try
            If ListBox31.Items.Count <= 0 And ListBox32.Items.Count <= 0 And ListBox33.Items.Count <= 0 Then
                UserMessage2.ExtWebTimingMsg2.Text = "Add Pictures to your Pictures Library Folder." & vbCr & "Añadir Fotografías a la Carpeta de su Librería de Fotografías."
                UserMessage2.Show()
                Exit Sub
            End If
            ' Undocking and re-docking makes the box lay out again around the rotated bitmap. If
            ' no image is loaded, RotateFlip throws and the Catch absorbs it.
            CreatePictureBox1.Dock = DockStyle.None
            CreatePictureBox1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            CreatePictureBox1.Dock = DockStyle.Fill
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox4_MouseDown(sender As Object, e As MouseEventArgs) Handles CreatePictureBox4.MouseDown
        Try
            ' Sets the _mouseDown flag and shows the HSplit cursor on both the panel and the
            ' picture box.
            _mouseDown = True
            RollingPicturePanel.Cursor = Cursors.HSplit
            CreatePictureBox4.Cursor = Cursors.HSplit
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox4_MouseHover(sender As Object, e As EventArgs) Handles CreatePictureBox4.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the picture restarts Timer6, pairing with the hover handlers that stop it.
    ''' </summary>
    Private Sub CreatePictureBox4_MouseLeave(sender As Object, e As EventArgs) Handles CreatePictureBox4.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox4_Click(sender As Object, e As EventArgs) Handles CreatePictureBox4.Click
        Try
            ' Opens the selected transition file with its associated program. With no selection,
            ' CStr gives an empty string, Process.Start throws, and nothing happens.
            System.Diagnostics.Process.Start(CStr(TransitionList.SelectedItem))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same random pick as Timer9, but only CreatePictureBox1 is updated, so CreatePictureBox4
    ''' keeps its previous image.
    ''' </summary>
    Private Sub Timer10_Tick(sender As Object, e As EventArgs) Handles Timer10.Tick
        Try
            If TransitionList.Items.Count > 0 Then
                Dim PredictLimit As Integer = TransitionList.SelectedIndex
                Dim Rand As New Random
                Try
                    Dim two As Integer
                    two = CInt(CStr(TransitionList.Items.Count))
                    randomnum.Text = CStr(Rand.Next(1, two + 1))
                    TransitionList.SelectedIndex = CInt(randomnum.Text) - 1
                Catch ex As Exception
                End Try
                CreatePictureBox1.Visible = True
                CreatePictureBox1.ImageLocation = TransitionList.SelectedItem
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
