Option Compare Text

Imports WMPLib
Imports System.Media


Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ' Set the "Mouse is down" flag when the mouse is pressed in the Picture control.


    Private Sub VideoCollageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VideoCollageToolStripMenuItem.Click
        Try
            ' Switches to the first tab before the layout is rebuilt.
            TabControl1.SelectedIndex = 0

            Dim CP1 As New Point
            CP1.X = 10
            CP1.Y = 10
            ' Cursor.Position is in screen coordinates, so this moves the pointer near the
            ' top-left corner of the screen, not of the form.
            Cursor.Position = CP1

            ' All five players are hidden and undocked first, so each branch below starts from the
            ' same layout; only a branch that builds the collage shows players again.
            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False

            cmplayer2.Dock = DockStyle.None
            cmplayer2.Visible = False

            cmplayer3.Dock = DockStyle.None
            cmplayer3.Visible = False

            cmplayer4.Dock = DockStyle.None
            cmplayer4.Visible = False

            cmplayer5.Dock = DockStyle.None
            cmplayer5.Visible = False

            ' Three cases, chosen by list contents. If there are no local videos but
            ' PlayerControl.ChordsDJWeb holds web listings, the web-listing collage runs. If
            ' ChordsDJList1 holds local videos, the local collage runs after a permit check. If
            ' neither, EscapeRoutine runs and a message is shown. And does not short-circuit, so
            ' both counts are read every time.
            Try

                ''What to do if the user has already downloaded dordaRix but has not yet bought a plan

                If ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count > 0 Then
                    'Don't allow to search for sites it not subscribed
                    EffectSelect()  'Invoke Effectselect then EffectDJList and progress. Same box as Find and Load Chords
                    ' These three run before any fade or layout change, and the second branch
                    ' calls them in the same order.
                    EffectTable()
                    EffectWebDisplayer()

                    ' ''Fade Out one object and fade in the other object NEW CODE

                    Dim iFade As Integer = 90 '90% opaque

                    ' Fade out: iFade goes 90, 80, down to 10, giving opacity 0.9 down to 0.1 in
                    ' nine steps of 50 ms, about 450 ms in all; the loop ends when iFade reaches
                    ' 0. Sleep runs on the UI thread, so the form handles no other input
                    ' meanwhile, and Refresh is needed to paint each step.
                    Do 'Loop around until variable iFade is zero
                        Opacity = iFade / 100
                        Refresh()

                        Threading.Thread.Sleep(50)
                        iFade = iFade - 10

                    Loop While iFade >= 10

                    ' While the form is nearly transparent, the spare panel, TableLayoutPanel6,
                    ' the rolling text and the main menu are hidden, and the web preview is shown
                    ' in their place.
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.None
                    WebPreviewDisplay.Visible = True
                    TableLayoutPanel6.Visible = False
                    RollingText.Visible = False
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = False

                    ' Collage layout: player 2 is docked at the top, player 3 at the bottom and
                    ' player 4 on the left; players 1 and 5 stay hidden.
                    cmplayer1.Dock = DockStyle.None
                    cmplayer1.Visible = False
                    cmplayer2.Dock = DockStyle.Top
                    cmplayer2.Visible = True
                    cmplayer3.Dock = DockStyle.Bottom
                    cmplayer3.Visible = True
                    cmplayer4.Dock = DockStyle.Left
                    cmplayer4.Visible = True


                    ' Fade in: ix starts at 0 and rises by 0.1 every 50 ms until it passes 1.1,
                    ' which takes roughly a dozen steps. Sums of 0.1 in floating point land only
                    ' near the tenths, so the last steps ask for an opacity at or just above 1.
                    Dim ix As Double = 0 'Start with opacity at 0, or completely see-through
                    Do 'Loop around until ix reaches 110%
                        Me.Opacity = ix
                        Me.Refresh() 'Ensure the form is refreshed

                        Threading.Thread.Sleep(50) 'Wait 50 milliseconds before increasing opacity

                        ix = ix + 0.1
                    Loop While ix <= 1.1 'Loop until variable ix reaches 110%, then the variable can exit the loop
                    ' Form.Opacity is held in the 0 to 1 range, so setting it to 100 leaves both
                    ' forms fully opaque.
                    Me.Opacity = 100
                    CreatePic12.Opacity = 100


                    ' These timers are stopped before the collage starts; Timer11 is the one the
                    ' timed-scenario On and Off menu items switch.
                    Timer9.Enabled = False
                    Timer13.Enabled = False
                    Timer2.Enabled = False
                    Timer18.Enabled = False
                    Timer11.Enabled = False
                    ' RunningMan is hidden here, and Timer27 shows it again when its countdown
                    ' ends.
                    RunningMan.Visible = False

                    ''Allow 30 seconds for the purchased player web listings to run
                    If My.Settings.TempVideos = "Active" Then
                        ' In this branch the TempVideos setting is the only gate. When it equals
                        ' "Active" (case-insensitive under Option Compare Text), Timer27 starts
                        ' its countdown, which ends with the subscribe message and EscapeRoutine.
                        ' No sign-in check is made.
                        Timer27.Enabled = True
                    End If


                    ' CreatePic12 is shown maximized, with its player filling the form and taking
                    ' this form's location and size.
                    CreatePic12.Visible = True
                    CreatePic12.cmplayer12.Visible = True
                    CreatePic12.cmplayer12.Dock = DockStyle.Fill
                    CreatePic12.WindowState = FormWindowState.Maximized
                    CreatePic12.cmplayer12.Location = Me.Location
                    CreatePic12.cmplayer12.Size = Me.Size
                    ' The empty Then leaves focus alone while FrontPage is showing. Otherwise this
                    ' form takes focus, and CreateText13 takes it instead when its Panel1 is
                    ' visible.
                    If FrontPage.Visible = True Then

                    Else
                        Me.Focus()
                        If CreateText13.Panel1.Visible = True Then
                            CreateText13.Focus()
                        End If
                    End If
                Else
                    'What to do if the user has already bought an dordaRix plan

                    If ChordsDJList1.Items.Count > 0 Then


                        ' This follows the same sequence as the first branch, except that the form
                        ' is maximized before the fade in, and Timer27 depends on the sign-in
                        ' check rather than on the TempVideos setting.
                        EffectSelect()
                        EffectTable()
                        EffectWebDisplayer()  'Dont allow to search for sites it not subscribed

                        ' ''Fade Out one object and fade in the other object NEW CODE
                        Dim ixc As Integer = 90 '90% opaque
                        Do 'Loop around until variable ix is zero
                            Me.Opacity = ixc / 100
                            Me.Refresh()
                            Threading.Thread.Sleep(50)
                            ixc = ixc - 10
                        Loop While ixc >= 10

                        SpareTableLayout.Dock = DockStyle.None
                        SpareTableLayout.Visible = False
                        WebPreviewDisplay.Dock = DockStyle.None
                        WebPreviewDisplay.Visible = True
                        TableLayoutPanel6.Visible = False
                        RollingText.Visible = False
                        MainMenuLayout.Dock = DockStyle.None
                        MainMenuLayout.Visible = False

                        cmplayer1.Dock = DockStyle.None
                        cmplayer1.Visible = False
                        cmplayer2.Dock = DockStyle.Top
                        cmplayer2.Visible = True
                        cmplayer3.Dock = DockStyle.Bottom
                        cmplayer3.Visible = True
                        cmplayer4.Dock = DockStyle.Left
                        cmplayer4.Visible = True


                        CreatePic12.cmplayer12.Location = Me.Location
                        CreatePic12.cmplayer12.Size = Me.Size

                        RunningMan.Visible = False
                        Me.WindowState = FormWindowState.Maximized
                        CreatePic12.WindowState = FormWindowState.Maximized

                        Dim ix As Double = 0 'Start with opacity at 0, or completely see-through
                        Do 'Loop around until ix reaches 110%
                            Me.Opacity = ix
                            Me.Refresh() 'Ensure the form is refreshed

                            Threading.Thread.Sleep(50) 'Wait 50 milliseconds before increasing opacity

                            ix = ix + 0.1
                        Loop While ix <= 1.1 'Loop until variable ix reaches 110%, then the variable can exit the loop
                        Me.Opacity = 100
                        CreatePic12.Opacity = 100


                        Timer9.Enabled = False
                        Timer13.Enabled = False
                        Timer2.Enabled = False
                        Timer18.Enabled = False
                        Timer11.Enabled = False

                        ' If any of user name, password or sign-in status is empty, the user is
                        ' not signed in: Timer27 starts straight away and the server is not
                        ' contacted.
                        If (progressload.User.Text = "") Or (progressload.Password.Text = "") Or (My.Settings.SignStatus = "") Then
                            Timer27.Enabled = True
                        Else
                            Dim client As New System.Net.WebClient
                            Dim strPassword As String = progressload.User.Text & ":" & progressload.Password.Text
                            ' The match is a substring test for user:password anywhere in the
                            ' downloaded text, and no match starts Timer27. A failed download
                            ' throws into the inner catch, which skips everything after it,
                            ' including showing CreatePic12.
                            Dim s As String = client.DownloadString("https://downloads.example/permits/usersPermit.txt")
                            If s.Contains(strPassword) Then
                                'Go ahead blue team
                            Else
                                Timer27.Enabled = True
                            End If
                        End If


                        ' Repeats the CreatePic12 setup of the first branch, after the permit
                        ' check has decided whether Timer27 runs.
                        CreatePic12.Visible = True
                        CreatePic12.cmplayer12.Visible = True
                        CreatePic12.cmplayer12.Dock = DockStyle.Fill
                        CreatePic12.WindowState = FormWindowState.Maximized
                        CreatePic12.cmplayer12.Location = Me.Location
                        CreatePic12.cmplayer12.Size = Me.Size
                        If FrontPage.Visible = True Then

                        Else
                            Me.Focus()
                            If CreateText13.Panel1.Visible = True Then
                                CreateText13.Focus()
                            End If
                        End If
                    Else
                        ' With no local videos and no web listings, EscapeRoutine runs and the
                        ' user is asked to add media to the Music folder, which is one of the
                        ' folders the VIDEOS menu scan reads.
                        EscapeRoutine()
                        UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." & vbCr & "Añadir Selecciones de Música o Videos a su carpeta de Música."
                        UserMessage2.Show()
                    End If
                End If
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try


    End Sub
    Private Sub TabControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseMove
        Try
            ' Drag to move: sz is the cursor's offset from the anchor mPrevPos, in TabControl1's
            ' coordinates.
            Dim sz As New Size(e.X - mPrevPos.X,
            e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Cursor = Cursors.Cross
                ' This form and CreatePic12 move by the same offset, so they stay stacked; e.g.
                ' anchor (40,20) and cursor (45,18) move both by (5,-2).
                Me.Location += sz
                CreatePic12.Location += sz
                ' e.Location - sz gives back the old anchor, so the anchor holds still. Moving the
                ' form brings the cursor back to that same client point.
                mPrevPos = e.Location - sz
            Else
                ' When no button is down the anchor tracks the cursor, so a drag starts from the
                ' point where the button was pressed.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same drag-to-move logic as TabControl1_MouseMove, for the first split picture box. All of
    ''' these handlers share mPrevPos.
    ''' </summary>
    Private Sub SplitPictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SplitPictureBox1.MouseMove
        Try
            Dim sz As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Cursor = Cursors.Cross
                Me.Location += sz
                CreatePic12.Location += sz
                mPrevPos = e.Location - sz
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag-to-move logic, for the second split picture box.
    ''' </summary>
    Private Sub SplitPictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SplitPictureBox2.MouseMove
        Try
            Dim sz As New Size(e.X - mPrevPos.X,
            e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Cursor = Cursors.Cross
                Me.Location += sz
                CreatePic12.Location += sz
                mPrevPos = e.Location - sz
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same drag-to-move logic, for the third split picture box.
    ''' </summary>
    Private Sub SplitPictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SplitPictureBox3.MouseMove
        Try
            Dim sz As New Size(e.X - mPrevPos.X,
            e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Cursor = Cursors.Cross
                Me.Location += sz
                CreatePic12.Location += sz
                mPrevPos = e.Location - sz
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works like the video collage item, with these differences: web listings in
    ''' PlayerControl.ChordsDJWeb take priority whatever ChordsDJList1 holds, there is no fade out,
    ''' the form is maximized before the fade in, and Timer27 is never started.
    ''' </summary>
    Private Sub WebViewVToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebViewVToolStripMenuItem.Click
        Try


            Dim CP1 As New Point
            CP1.X = 10
            CP1.Y = 10
            Cursor.Position = CP1

            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False

            cmplayer2.Dock = DockStyle.None
            cmplayer2.Visible = False

            cmplayer3.Dock = DockStyle.None
            cmplayer3.Visible = False

            cmplayer4.Dock = DockStyle.None
            cmplayer4.Visible = False

            cmplayer5.Dock = DockStyle.None
            cmplayer5.Visible = False

            ' Any web listing is enough here, even if local videos were found as well.
            If PlayerControl.ChordsDJWeb.Items.Count > 0 Then

                'Dont allow to search for sites it not subscribed
                EffectSelect()  'Invoke Effectselect then EffectDJList and progress. Same box as Find and Load Chords
                EffectTable()
                EffectWebDisplayer()

                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = True
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = False

                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer2.Dock = DockStyle.Top
                cmplayer2.Visible = True
                cmplayer3.Dock = DockStyle.Bottom
                cmplayer3.Visible = True
                cmplayer4.Dock = DockStyle.Left
                cmplayer4.Visible = True

                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size

                ' Both forms are maximized before the fade in, so the fade runs at full size.
                Me.WindowState = FormWindowState.Maximized
                CreatePic12.WindowState = FormWindowState.Maximized

                Dim ix As Double = 0 'Start with opacity at 0, or completely see-through
                Do 'Loop around until ix reaches 110%
                    Me.Opacity = ix
                    Me.Refresh() 'Ensure the form is refreshed

                    Threading.Thread.Sleep(50) 'Wait 50 milliseconds before increasing opacity

                    ix = ix + 0.1
                Loop While ix <= 1.1 'Loop until variable ix reaches 110%, then the variable can exit the loop
                Me.Opacity = 100
                CreatePic12.Opacity = 100

                ' The same five timers are stopped as in the video collage item.
                Timer9.Enabled = False
                Timer13.Enabled = False
                Timer2.Enabled = False
                Timer18.Enabled = False
                Timer11.Enabled = False
                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = FormWindowState.Maximized
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                If FrontPage.Visible = True Then

                Else
                    Me.Focus()
                    If CreateText13.Panel1.Visible = True Then
                        CreateText13.Focus()
                    End If
                End If



            Else

                ' With no web listings, the players are hidden again and the local videos in
                ' ChordsDJList1 are used instead.
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False

                cmplayer2.Dock = DockStyle.None
                cmplayer2.Visible = False

                cmplayer3.Dock = DockStyle.None
                cmplayer3.Visible = False

                cmplayer4.Dock = DockStyle.None
                cmplayer4.Visible = False

                cmplayer5.Dock = DockStyle.None
                cmplayer5.Visible = False

                ' Local case: the same steps as the web case above, in the same order.
                If ChordsDJList1.Items.Count > 0 Then
                    EffectSelect()
                    EffectTable()
                    EffectWebDisplayer()
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.None
                    WebPreviewDisplay.Visible = True
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = False

                    cmplayer1.Dock = DockStyle.None
                    cmplayer1.Visible = False
                    cmplayer2.Dock = DockStyle.Top
                    cmplayer2.Visible = True
                    cmplayer3.Dock = DockStyle.Bottom
                    cmplayer3.Visible = True
                    cmplayer4.Dock = DockStyle.Left
                    cmplayer4.Visible = True

                    CreatePic12.cmplayer12.Location = Me.Location
                    CreatePic12.cmplayer12.Size = Me.Size

                    Me.WindowState = FormWindowState.Maximized
                    CreatePic12.WindowState = FormWindowState.Maximized

                    Dim ix As Double = 0 'Start with opacity at 0, or completely see-through
                    Do 'Loop around until ix reaches 110%
                        Me.Opacity = ix
                        Me.Refresh() 'Ensure the form is refreshed

                        Threading.Thread.Sleep(50) 'Wait 50 milliseconds before increasing opacity

                        ix = ix + 0.1
                    Loop While ix <= 1.1 'Loop until variable ix reaches 110%, then the variable can exit the loop
                    Me.Opacity = 100
                    CreatePic12.Opacity = 100

                    Timer9.Enabled = False
                    Timer13.Enabled = False
                    Timer2.Enabled = False
                    Timer18.Enabled = False
                    Timer11.Enabled = False
                    CreatePic12.Visible = True
                    CreatePic12.cmplayer12.Visible = True
                    CreatePic12.cmplayer12.Dock = DockStyle.Fill
                    CreatePic12.WindowState = FormWindowState.Maximized
                    CreatePic12.cmplayer12.Location = Me.Location
                    CreatePic12.cmplayer12.Size = Me.Size
                    If FrontPage.Visible = True Then

                    Else
                        Me.Focus()
                        If CreateText13.Panel1.Visible = True Then
                            CreateText13.Focus()
                        End If
                    End If


                Else

                    ' Unlike the collage item, no EscapeRoutine runs here; only the message is
                    ' shown.
                    UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." & vbCr & "Añadir Selecciones de Música o Videos a su carpeta de Música."
                    UserMessage2.Show()
                End If

            End If
        Catch ex As Exception
            ' Unlike the other handlers in this file, this one shows errors to the user.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Countdown: timercount holds the ticks left, and each tick takes one off until it reaches 0.
    ''' Starting from 30, the end comes on the 31st tick. The tick interval belongs to the timer and
    ''' is not set here.
    ''' </summary>
    Private Sub Timer27_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer27.Tick 'Kick out non ulink customers after a given time
        Try
            ' At zero the timer stops and timercount goes back to 30 for the next start; then the
            ' subscribe message shows, EscapeRoutine runs and RunningMan reappears.
            If timercount = 0 Then
                Timer27.Enabled = False
                timercount = 30
                UserMessage2.ExtWebTimingMsg2.Text = "Please Subscribe to our dordaRix Plan." & vbCr & "Favor de Subsribirse a nuestro Plan de dordaRix."
                UserMessage2.Show()
                EscapeRoutine()
                RunningMan.Visible = True
            Else
                timercount = timercount - 1
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Double-clicking the spare panel hides and undocks it.
    ''' </summary>
    Private Sub TableLayoutPanel20_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SpareTableLayout.MouseDoubleClick
        Try
            SpareTableLayout.Visible = False
            SpareTableLayout.Dock = DockStyle.None

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Resizes MainMenuLayout by dragging its edge, working in TableLayoutPanel2's coordinates;
    ''' _mouseDown is the drag flag read here.
    ''' </summary>
    Private Sub TableLayoutPanel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel2.MouseMove
        Try
            If _mouseDown = True Then
                ' While dragging, width and height both follow the cursor at once; e.g. a cursor
                ' at (250,180) sizes the menu 250 by 180.
                MainMenuLayout.Width = e.X
            ElseIf e.X >= (MainMenuLayout.Width - 3) Then
                ' Within 3 pixels of the right edge the vertical-split cursor is shown; e.g. with
                ' a width of 200, any X of 197 or more.
                MainMenuLayout.Cursor = Cursors.VSplit 'Set the mouse type
            Else
                MainMenuLayout.Cursor = Me.Cursor 'Reset the mouse type
            End If

            ' A second pass handles the bottom edge. It runs after the width pass, so near the
            ' bottom-right corner HSplit replaces VSplit.
            If _mouseDown = True Then
                MainMenuLayout.Height = e.Y

            ElseIf e.Y >= (MainMenuLayout.Height - 3) Then
                MainMenuLayout.Cursor = Cursors.HSplit 'Set the mouse type
            ElseIf e.X < (MainMenuLayout.Width - 3) Then
                ' The cursor is reset only when it is also clear of the right edge, so this does
                ' not undo the VSplit set above.
                MainMenuLayout.Cursor = Me.Cursor 'Reset the mouse type
            End If


        Catch ex As Exception

        End Try
    End Sub
    Private Sub CurrentWebPageDisp_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CurrentWebPageDisp.MouseDoubleClick
        Try
            ' Both radio buttons are set before the text is checked, whichever path follows.
            RBTextTop.Checked = True
            RBTextSearch.Checked = True
            ' Suffixes are matched anywhere in the text, so "news.cat" passes because it contains
            ' ".ca", and ".co" lets through anything containing ".com". String.Contains compares
            ' ordinally, so Option Compare Text does not apply and ".COM" does not match.
            If CurrentWebPageDisp.Text.Contains(".gov") Or CurrentWebPageDisp.Text.Contains(".int") Or CurrentWebPageDisp.Text.Contains(".mobi") Or CurrentWebPageDisp.Text.Contains(".ca") Or CurrentWebPageDisp.Text.Contains(".es") Or CurrentWebPageDisp.Text.Contains(".tel") Or CurrentWebPageDisp.Text.Contains(".biz") Or CurrentWebPageDisp.Text.Contains(".us") Or CurrentWebPageDisp.Text.Contains(".me") Or CurrentWebPageDisp.Text.Contains(".co") Or CurrentWebPageDisp.Text.Contains(".edu") Or CurrentWebPageDisp.Text.Contains(".com") Or CurrentWebPageDisp.Text.Contains(".org") Or CurrentWebPageDisp.Text.Contains(".net") Or CurrentWebPageDisp.Text.Contains(".tv") Or CurrentWebPageDisp.Text.Contains(".info") Then
                Dim siteaddress As String = "http://" + CurrentWebPageDisp.Text
                ' Process.Start with a URL string hands it to the shell, which opens it in the
                ' default browser.
                System.Diagnostics.Process.Start(siteaddress)
            Else
                ' Text that does not look like an address opens the TopTextMenuStrip1 menu at the
                ' mouse position.
                TopTextMenuStrip1.Show(MousePosition)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Double-clicking the panel hides the main menu and undocks it, while HideToolStripMenuItem1
    ''' hides it without changing Dock.
    ''' </summary>
    Private Sub TableLayoutPanel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel2.MouseDoubleClick
        Try
            MainMenuLayout.Dock = DockStyle.None
            MainMenuLayout.Visible = False

        Catch ex As Exception

        End Try
    End Sub
End Class
