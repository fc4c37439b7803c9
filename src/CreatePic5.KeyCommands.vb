Option Compare Text

#Region "Imports"

Imports System.Net

#End Region

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region "Key Commands"

    ''' <summary>
    ''' Form-wide keyboard shortcuts. Each shortcut is a separate If tested in turn against the same
    ''' event, and only Escape works without Ctrl. Ctrl is read from My.Computer.Keyboard at
    ''' handling time, not from e.Control. Each block has its own Try, and the outer Catch swallows
    ''' anything left over, so most failures pass silently.
    ''' </summary>
    Private Sub CreatePic5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl+C opens the player display. It selects the first tab, parks the pointer at
            ' screen point (10,10) and hides all five local players, then picks one of two layouts
            ' based on which list has items.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.C Then
                'ChordsDJ Display
                Try
                    TabControl1.SelectedIndex = 0
                    Dim rpos As New Point
                    'cursor moved out of active area
                    rpos.X = 10
                    rpos.Y = 10
                    'Move the cursor
                    Cursor.Position = rpos
                    ' Undocking and hiding every player first means the chosen branch always
                    ' starts from the same state, whatever layout was active before.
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
                    Try
                        ' Web-only case: the local list is empty and the web list has at least one
                        ' entry.
                        If ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count > 0 Then
                            EffectSelect()
                            EffectTable()
                            EffectWebDisplayer()
                            ' Fade out: Opaque runs 90, 80, ..., 10, so Opacity goes from 0.9 to
                            ' 0.1 in 9 steps 50 ms apart, about 450 ms. Thread.Sleep blocks the UI
                            ' thread, so Refresh is needed to repaint each step, and input is
                            ' frozen for that time.
                            For Opaque As Integer = 90 To 10 Step -10
                                Opacity = Opaque / 100
                                Refresh()
                                Threading.Thread.Sleep(50)
                            Next Opaque
                            ' While the form is nearly transparent the layout is swapped. The
                            ' preview is shown, the menu and caption are hidden, and players 2, 3
                            ' and 4 are docked to the top, bottom and left.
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
                            ' Fade in: alpha is a Double that grows by 0.1 from 0. Form.Opacity
                            ' keeps values within 0..1, so the loop's last steps and the later
                            ' assignment of 100 both leave the form fully opaque.
                            For alpha = 0 To 1.1 Step 0.1
                                Opacity = alpha
                                Refresh()
                                Threading.Thread.Sleep(50)
                            Next alpha
                            Opacity = 100
                            CreatePic12.Opacity = 100
                            ' Timers 9, 13, 2, 18 and 11 are stopped while the player view is up.
                            ' Escape and Ctrl+E turn 9 (unless paused), 2 and 18 back on.
                            Timer9.Enabled = False
                            Timer13.Enabled = False
                            Timer2.Enabled = False
                            Timer18.Enabled = False
                            Timer11.Enabled = False
                            ' In this branch Timer27 depends only on the TempVideos setting. The
                            ' local-list branch ties it to the sign-in and permit check instead.
                            If My.Settings.TempVideos = "Active" Then
                                Timer27.Enabled = True
                            End If
                            ' CreatePic12 is shown maximised, with its player visible and docked
                            ' to fill it.
                            CreatePic12.Visible = True
                            CreatePic12.cmplayer12.Visible = True
                            CreatePic12.cmplayer12.Dock = DockStyle.Fill
                            CreatePic12.WindowState = FormWindowState.Maximized
                            CreatePic12.cmplayer12.Location = Me.Location
                            CreatePic12.cmplayer12.Size = Me.Size
                            ' Focus rule shared by most shortcuts: nothing is focused while
                            ' FrontPage is visible; otherwise this form takes focus, and
                            ' CreateText13 takes it instead when its Panel1 is visible.
                            If FrontPage.Visible = True Then
                            Else
                                Me.Focus()
                                If CreateText13.Panel1.Visible = True Then
                                    CreateText13.Focus()
                                End If
                            End If
                        ElseIf ChordsDJList1.Items.Count > 0 Then
                            ' Local-list case: same layout as the web case, but this form and
                            ' CreatePic12 are maximised before the fade-in rather than after.
                            EffectSelect()
                            EffectTable()
                            EffectWebDisplayer()
                            For Opaque As Integer = 90 To 10 Step -10
                                Opacity = Opaque / 100
                                Refresh()
                                Threading.Thread.Sleep(50)
                            Next Opaque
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
                            Me.WindowState = FormWindowState.Maximized
                            CreatePic12.WindowState = FormWindowState.Maximized
                            For alpha = 0 To 1.1 Step 0.1
                                Opacity = alpha
                                Refresh()
                                Threading.Thread.Sleep(50)
                            Next alpha
                            Opacity = 100
                            CreatePic12.Opacity = 100
                            Timer9.Enabled = False
                            Timer13.Enabled = False
                            Timer2.Enabled = False
                            Timer18.Enabled = False
                            Timer11.Enabled = False
                            ' Timer27 starts when nobody is signed in, or when the downloaded
                            ' permit list lacks the "user:password" text; a match leaves it off. A
                            ' failed download throws into the inner Catch, which shows the message
                            ' and skips the rest of this branch.
                            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                                Timer27.Enabled = True
                            Else
                                Dim client As WebClient = New WebClient()
                                Dim UserPass As String = progressload.User.Text + ":" + progressload.Password.Text
                                Dim UserID As String = client.DownloadString("https://downloads.example/ULink/Body/usersPermit.txt")
                                If (UserID.Contains(UserPass)) Then
                                Else
                                    Timer27.Enabled = True
                                End If
                            End If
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
                            ' Neither list has items, so the user is asked in English and Spanish
                            ' to add music or videos, and the layout is left as it was apart from
                            ' the hidden players.
                            UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." +
                                vbCr +
                                "Añadir Selecciones de Música o Videos a su carpeta de Música."
                            UserMessage2.Show()
                        End If
                    Catch ex As Exception
                        ' Unlike most blocks here, errors in the Ctrl+C layout are reported to the
                        ' user with the exception message.
                        MessageBox.Show(ex.Message)
                    End Try
                Catch ex1 As Exception

                End Try
            End If
            ' Ctrl+A returns to the picture menu. The main menu fills the form, the spare layout
            ' is hidden, and the three picture boxes load the items currently selected in
            ' ListBox31, ListBox32 and ListBox33 as image locations.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.A Then
                Try
                    EffectSelect()
                    EffectTable()
                    EffectPicture()
                    MainMenuLayout.Dock = DockStyle.Fill
                    MainMenuLayout.Visible = True
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    CreatePictureBox1.ImageLocation = ListBox31.SelectedItem
                    SplitPictureBox2.ImageLocation = ListBox32.SelectedItem
                    SplitPictureBox3.ImageLocation = ListBox33.SelectedItem
                Catch
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.X Then
                Try
                    ' Ctrl+X is the keyboard route to frmMain, with the same gate as the uMix
                    ' button. Users who are not signed in get the subscription offer; signed-in
                    ' users are checked against the permit list; users not found are offered
                    ' sign-in first and the subscription second.
                    If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                        Dim clientUS As WebClient = New WebClient()
                        Dim MonthlySubscription7 As String = "$0.00"

                        Dim upgradeAccess8 As String = clientUS.DownloadString("https://downloads.example/ULink/Body/MessageSubscription.txt")

                        If upgradeAccess8 = "" Then
                            MsgBox("Please contact us at: http://www.subscriptions.example")
                        Else
                            ' The downloaded text is shown twice in the prompt, once per language,
                            ' and Yes opens the subscription site in the default browser.
                            If (MessageBox.Show("This feature is available for just a: " + upgradeAccess8.ToString() + " subscription plan.]" + vbCr + "Would you subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo " + upgradeAccess8.ToString() + " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                                Process.Start("http://www.subscriptions.example")
                            End If
                        End If
                    Else
                        Dim client As WebClient = New WebClient()
                        Dim UserPass As String = progressload.User.Text + ":" + progressload.Password.Text
                        Dim UserID As String = client.DownloadString("https://downloads.example/ULink/Body/usersPermit.txt")
                        If (UserID.Contains(UserPass)) Then
                            frmMain.Show()
                            frmMain.WindowState = FormWindowState.Normal
                        Else
                            If (MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " + vbCr + "Would you like to Sign in now?" + vbCr + vbCr + "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." + vbCr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                                progressload.Show()
                                progressload.WindowState = FormWindowState.Normal
                                ' uMix is unchecked on these paths too, so the radio button ends
                                ' cleared after the shortcut just as after the button.
                                uMix.Checked = False
                            Else
                                Dim clientUS2 As WebClient = New WebClient()
                                Dim MonthlySubscription7 As String = "$0.00"

                                Dim upgradeAccess8 As String = clientUS2.DownloadString("https://downloads.example/ULink/Body/MessageSubscription.txt")

                                If upgradeAccess8 = "" Then
                                    MsgBox("Please contact us at: http://www.subscriptions.example")
                                    uMix.Checked = False
                                Else
                                    If (MessageBox.Show("This feature is available for just a: [" + upgradeAccess8.ToString() + " subscription plan. ]" + vbCr + "Would you like to subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo [" + upgradeAccess8.ToString() + " al mes en un plan de subscripción. ]" + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes) Then
                                        Process.Start("http://www.subscriptions.example")
                                    End If
                                End If
                                uMix.Checked = False
                            End If
                        End If
                    End If
                    uMix.Checked = False
                Catch ex As Exception
                    ' Errors here, including a failed download, are shown as a message box instead
                    ' of being swallowed.
                    MsgBox(ex.Message)
                End Try
            End If
            'Next WebAddress
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.N Then
                ' Ctrl+N moves to another media item, chosen at random when the active list has
                ' more than one entry.
                Try
                    ' The web list is used only when it has items and the local list is empty; in
                    ' every other case the local list is used, even if it is empty.
                    If PlayerControl.ChordsDJWeb.Items.Count > 0 And ChordsDJList1.Items.Count <= 0 Then
                        If PlayerControl.ChordsDJWeb.Items.Count > 1 Then
                            Dim iWeb As Integer
                            iWeb = PlayerControl.ChordsDJWeb.SelectedIndex
                            Dim GJWeb As New System.Random()
                            Try
                                ' A random 1-based number is stored in WebJukeRan and 1 is
                                ' subtracted to get the index. Example: 5 items gives Next(1, 6),
                                ' which returns 1..5, so the index is 0..4. The current item can
                                ' be drawn again.
                                Dim gran As Integer = CInt(CStr(PlayerControl.ChordsDJWeb.Items.Count))
                                PlayerControl.WebJukeRan.Text = GJWeb.Next(1, gran + 1)
                                PlayerControl.ChordsDJWeb.SelectedIndex = CInt(PlayerControl.WebJukeRan.Text) - 1
                            Catch
                            End Try
                            ' The selected web item's text becomes the URL of CreatePic12's
                            ' player, Update repaints the player, and SceneNextSelection runs once
                            ' the new URL is set.
                            CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                            CreatePic12.cmplayer12.Update()
                            SceneNextSelection()
                        Else
                            ' With a single web item the current selection is loaded again
                            ' unchanged.
                            CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                            CreatePic12.cmplayer12.Update()
                            SceneNextSelection()
                        End If
                    Else
                        ' Local-list path: the same random choice runs through randomnum, and both
                        ' the local player and CreatePic12's player get the same URL so they play
                        ' the same item.
                        If ChordsDJList1.Items.Count > 1 Then
                            Try
                                Dim GJNext As New System.Random()
                                Dim gran As Integer = CInt(CStr(ChordsDJList1.Items.Count))
                                randomnum.Text = GJNext.Next(1, gran + 1)
                                ChordsDJList1.SelectedIndex = CInt(randomnum.Text) - 1
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                CreatePic12.cmplayer12.URL = ChordsDJList1.SelectedItem
                                cmplayer1.Update()
                                CreatePic12.cmplayer12.Update()
                                SceneNextSelection()
                            Catch
                            End Try
                        Else
                            Try
                                ' With one local item or none, the current selection is reloaded
                                ' into both players, and any failure is absorbed by the inner
                                ' Catch.
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                CreatePic12.cmplayer12.URL = ChordsDJList1.SelectedItem
                                cmplayer1.Update()
                                CreatePic12.cmplayer12.Update()
                                SceneNextSelection()
                            Catch
                            End Try
                        End If
                    End If
                Catch ex5 As Exception
                End Try
            End If
            'quit dordaRix
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.Q Then
                Try
                    ' Ctrl+Q closes this form.
                    Me.Close()
                Catch
                End Try
            End If
            ' Escape restores the main view, whether or not Ctrl is held.
            If e.KeyCode = Keys.Escape Then
                Try
                    ' Timer27 is stopped before the fade-out, which here uses 100 ms steps, about
                    ' 900 ms over its 9 steps.
                    Timer27.Enabled = False

                    For Opaque As Integer = 90 To 10 Step -10
                        Opacity = Opaque / 100
                        Refresh()
                        Threading.Thread.Sleep(100)
                    Next Opaque
                    ' The four side panels are hidden, and the menu, RunningMan, the full-size
                    ' preview and the caption row are shown again.
                    Panel1.Visible = False
                    Panel2.Visible = False
                    Panel3.Visible = False
                    Panel4.Visible = False
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = True
                    RunningMan.Visible = True
                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.Fill
                    WebPreviewDisplay.Visible = True
                    Panel5.Dock = DockStyle.Fill
                    TableLayoutPanel6.Visible = True
                    RollingText.Visible = True
                    CurrentWebPageDisp.TextAlign = HorizontalAlignment.Center
                    ' Every local player is undocked, hidden and given the fixed geometry (5,5),
                    ' 792x490, so later shortcuts start from the same size and position.
                    cmplayer1.Dock = DockStyle.None
                    cmplayer1.Visible = False
                    cmplayer1.Location = New Point(5, 5)
                    cmplayer1.Size = New Size(792, 490)
                    cmplayer2.Dock = DockStyle.None
                    cmplayer2.Visible = False
                    cmplayer2.Location = New Point(5, 5)
                    cmplayer2.Size = New Size(792, 490)
                    cmplayer3.Dock = DockStyle.None
                    cmplayer3.Visible = False
                    cmplayer3.Location = New Point(5, 5)
                    cmplayer3.Size = New Size(792, 490)
                    cmplayer4.Dock = DockStyle.None
                    cmplayer4.Visible = False
                    cmplayer4.Location = New Point(5, 5)
                    cmplayer4.Size = New Size(792, 490)
                    cmplayer5.Dock = DockStyle.None
                    cmplayer5.Visible = False
                    cmplayer5.Location = New Point(5, 5)
                    cmplayer5.Size = New Size(792, 490)

                    CategorySelection.Dock = DockStyle.None
                    CategorySelection.Visible = False
                    CategorySelection2.Dock = DockStyle.None
                    CategorySelection2.Visible = False
                    ' The form is maximised before the fade-in, so it comes back at full size.
                    Me.WindowState = FormWindowState.Maximized
                    For alpha = 0 To 1.1 Step 0.1
                        Opacity = alpha
                        Refresh()
                        Threading.Thread.Sleep(50)
                    Next alpha
                    Opacity = 100
                    CreatePic12.Opacity = 100
                    ' Players 2, 3 and 4 are made visible again after the fade-in, but they stay
                    ' undocked at the fixed geometry set above.
                    cmplayer2.Visible = True
                    cmplayer3.Visible = True
                    cmplayer4.Visible = True
                    ' Timer9 restarts only when the Paused setting is not "Yes".
                    If My.Settings.Paused = "Yes" Then
                        Timer9.Enabled = False
                    Else
                        Timer9.Enabled = True
                    End If
                    ' Three settings are reset, with a save after each assignment. Clearing
                    ' AllVideosActive undoes the "Yes" written by Ctrl+M.
                    My.Settings.WebJukeOn = "Off"
                    My.Settings.Save()
                    My.Settings.PictureWeb = ""
                    My.Settings.Save()
                    My.Settings.AllVideosActive = ""
                    My.Settings.Save()
                    Timer2.Enabled = True
                    Timer13.Enabled = False
                    Timer18.Enabled = True
                    ' CreatePic12 fades out in 100 ms steps after this form is back, and then it
                    ' and its player are hidden.
                    For Opaque As Integer = 90 To 10 Step -10
                        CreatePic12.Opacity = Opaque / 100
                        CreatePic12.Refresh()
                        Threading.Thread.Sleep(100)
                    Next Opaque
                    CreatePic12.Visible = False
                    CreatePic12.cmplayer12.Visible = False
                    If FrontPage.Visible = True Then
                    Else
                        Me.Focus()
                        If CreateText13.Panel1.Visible = True Then
                            CreateText13.Focus()
                        End If
                    End If
                Catch
                End Try
            End If
            ' Ctrl+P copies pixels into bitBuffer with the Win32 BitBlt call. The source is the DC
            ' for hwnd when rbWindow is checked, or the DC for hwndDesk when rbDesktop is checked.
            ' An area of sWidth by sHeight is copied from the source origin to the buffer origin
            ' with SRCCOPY.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.P Then
                Dim DC As Integer
                Dim m_GraphicsDC As IntPtr
                Dim hwndDesk As IntPtr
                Dim g As Graphics = Nothing
                Dim fromDesk As Boolean = False
                Try
                    Do
                        Application.DoEvents()
                    Loop While Date.Now <> Now
                    ' The Graphics is created over bitBuffer, so BitBlt into its HDC writes
                    ' straight into that bitmap.
                    g = Graphics.FromImage(bitBuffer)
                    ' The preview box is cleared to the system Control colour, and the Using block
                    ' disposes its Graphics at once.
                    Using gp As Graphics = picPreview.CreateGraphics()
                        gp.Clear(Color.FromKnownColor(KnownColor.Control))
                    End Using
                    If rbWindow.Checked Then
                        DC = GetDC(hwnd)
                        ' GetHdc locks g until ReleaseHdc is called; the Finally block releases
                        ' it.
                        m_GraphicsDC = g.GetHdc
                        BitBlt(m_GraphicsDC.ToInt32, 0, 0, sWidth, sHeight, DC, 0, 0, SRCCOPY)
                    ElseIf rbDesktop.Checked Then
                        DC = GetDC(hwndDesk)
                        ' fromDesk records which window handle the DC came from, so the Finally
                        ' block can return it with the same handle.
                        fromDesk = True
                        m_GraphicsDC = g.GetHdc
                        BitBlt(m_GraphicsDC.ToInt32, 0, 0, sWidth, sHeight, DC, 0, 0, SRCCOPY)
                        ' A desktop capture also stops timerShot and sets doPause to 1 before the
                        ' message is shown.
                        timerShot.Enabled = False
                        doPause = 1
                        If (MessageBox.Show("The Snap Shot of your Desktop has been taken." + vbCr + vbCr + "Paste on your Favorite Picture Editor" + vbCr + vbCr + "La Fotografía de su Pantalla ah sido tomada." + vbCr + "Copiar en el Editor de Fotografias de su Predilección", "dordaRix", MessageBoxButtons.OK, MessageBoxIcon.Question) = DialogResult.Yes) Then
                        Else
                            ' The clipboard is first set to an empty string and then to the
                            ' captured bitmap.
                            Clipboard.SetDataObject("")
                            Clipboard.SetDataObject(bitBuffer)
                        End If
                    End If
                Catch
                Finally
                    ' Release order matters: the HDC goes back to g before g is disposed, and the
                    ' window DC is returned last with ReleaseDC. The IntPtr.Zero, Nothing and 0
                    ' checks skip any step that did not happen, for example when neither radio
                    ' button is checked and no DC was taken.
                    If m_GraphicsDC <> IntPtr.Zero Then g.ReleaseHdc(m_GraphicsDC)
                    If g IsNot Nothing Then g.Dispose()
                    If DC <> 0 Then
                        If fromDesk Then
                            ReleaseDC(hwndDesk, DC)
                        Else
                            ReleaseDC(hwnd, DC)
                        End If
                    End If
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.J Then
                Try
                    ' Ctrl+J brings back the main menu over a full-size preview, hides local
                    ' players 1 to 4, and shows CreatePic12 maximised with its player filling it.
                    For Opaque As Integer = 90 To 10 Step -10
                        Opacity = Opaque / 100
                        Refresh()
                        Threading.Thread.Sleep(100)
                    Next Opaque
                    WebPreviewDisplay.Dock = DockStyle.Fill
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = True
                    cmplayer1.Dock = DockStyle.None
                    cmplayer1.Visible = False
                    cmplayer2.Dock = DockStyle.None
                    cmplayer2.Visible = False
                    cmplayer3.Dock = DockStyle.None
                    cmplayer3.Visible = False
                    cmplayer4.Dock = DockStyle.None
                    cmplayer4.Visible = False
                    CreatePic12.cmplayer12.Location = Me.Location
                    CreatePic12.cmplayer12.Size = Me.Size
                    Me.WindowState = FormWindowState.Maximized
                    CreatePic12.WindowState = FormWindowState.Maximized
                    For alpha = 0 To 1.1 Step 0.1
                        Opacity = alpha
                        Refresh()
                        Threading.Thread.Sleep(50)
                    Next alpha
                    Opacity = 100
                    CreatePic12.Opacity = 31
                    ' The same five background timers are stopped as in Ctrl+C, but Timer27 is
                    ' left unchanged.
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
                Catch ex As Exception
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.B Then
                Try
                    ' Ctrl+B fades the form out, shows the four side panels, and fades it back in
                    ' maximised; nothing else in the layout changes.
                    For Opaque As Integer = 90 To 10 Step -10
                        Opacity = Opaque / 100
                        Refresh()
                        Threading.Thread.Sleep(100)
                    Next Opaque
                    Panel1.Visible = True
                    Panel2.Visible = True
                    Panel3.Visible = True
                    Panel4.Visible = True
                    Me.WindowState = FormWindowState.Maximized
                    For alpha = 0 To 1.1 Step 0.1
                        Opacity = alpha
                        Refresh()
                        Threading.Thread.Sleep(50)
                    Next alpha
                    Opacity = 100
                Catch ex As Exception
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.V Then
                Try
                    ' Ctrl+V opens a single-player view. Web-only: CreatePic12's player is shown
                    ' sized to this form, and all local players and layouts are hidden. Local
                    ' list: cmplayer1 alone fills the form.
                    TabControl1.SelectedIndex = 0
                    Dim rpos As New Point
                    'cursor moved out of active area
                    rpos.X = 10
                    rpos.Y = 10
                    'Move the cursor
                    Cursor.Position = rpos
                    If PlayerControl.ChordsDJWeb.Items.Count > 0 And ChordsDJList1.Items.Count <= 0 Then
                        For Opaque As Integer = 90 To 10 Step -10
                            Opacity = Opaque / 100
                            Refresh()
                            Threading.Thread.Sleep(100)
                        Next Opaque
                        CreatePic12.Visible = True
                        CreatePic12.cmplayer12.Visible = True
                        CreatePic12.cmplayer12.Dock = DockStyle.Fill
                        CreatePic12.cmplayer12.Location = Me.Location
                        CreatePic12.cmplayer12.Size = Me.Size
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
                        MainMenuLayout.Dock = DockStyle.None
                        MainMenuLayout.Visible = False
                        SpareTableLayout.Dock = DockStyle.None
                        SpareTableLayout.Visible = False
                        WebPreviewDisplay.Dock = DockStyle.None
                        WebPreviewDisplay.Visible = False
                        For alpha = 0 To 1.1 Step 0.1
                            Opacity = alpha
                            Refresh()
                            Threading.Thread.Sleep(50)
                        Next alpha
                        Opacity = 100
                        CreatePic12.Opacity = 100

                        Timer2.Enabled = False
                        Timer9.Enabled = False
                        Timer13.Enabled = False
                        Timer11.Enabled = False
                        Timer18.Enabled = False
                        ' When CreateText15's Include box is checked, UserMessage2 opens showing
                        ' that form's picture and comment text.
                        If CreateText15.Include.CheckState = CheckState.Checked Then
                            UserMessage2.CreatePictureBox1.ImageLocation = CreateText15.PictureAdd.Text
                            UserMessage2.ExtWebTimingMsg2.Text = CreateText15.CommentAdd.Text
                            UserMessage2.Show()
                        End If
                        If FrontPage.Visible = True Then
                        Else
                            Me.Focus()
                            If CreateText13.Panel1.Visible = True Then
                                CreateText13.Focus()
                            End If
                        End If
                    Else
                        If ChordsDJList1.Items.Count > 0 Then
                            ' With local items, nothing happens while SpareTableLayout is visible,
                            ' and nothing happens either when both lists are empty.
                            If Not SpareTableLayout.Visible = True Then
                                For Opaque As Integer = 90 To 10 Step -10
                                    Opacity = Opaque / 100
                                    Refresh()
                                    Threading.Thread.Sleep(100)
                                Next Opaque
                                cmplayer1.Dock = DockStyle.Fill
                                cmplayer1.Visible = True
                                cmplayer2.Dock = DockStyle.None
                                cmplayer2.Visible = False
                                cmplayer3.Dock = DockStyle.None
                                cmplayer3.Visible = False
                                cmplayer4.Dock = DockStyle.None
                                cmplayer4.Visible = False
                                cmplayer5.Dock = DockStyle.None
                                cmplayer5.Visible = False
                                MainMenuLayout.Dock = DockStyle.None
                                MainMenuLayout.Visible = False
                                SpareTableLayout.Dock = DockStyle.None
                                SpareTableLayout.Visible = False
                                WebPreviewDisplay.Dock = DockStyle.None
                                WebPreviewDisplay.Visible = False
                                For alpha = 0 To 1.1 Step 0.1
                                    Opacity = alpha
                                    Refresh()
                                    Threading.Thread.Sleep(50)
                                Next alpha

                                Opacity = 100
                                Timer2.Enabled = False
                                Timer9.Enabled = False
                                Timer13.Enabled = False
                                Timer11.Enabled = False
                                Timer18.Enabled = False
                                If CreateText15.Include.CheckState = CheckState.Checked Then
                                    UserMessage2.CreatePictureBox1.ImageLocation = CreateText15.PictureAdd.Text
                                    UserMessage2.ExtWebTimingMsg2.Text = CreateText15.CommentAdd.Text
                                    UserMessage2.Show()
                                End If
                                If FrontPage.Visible = True Then
                                Else
                                    Me.Focus()
                                    If CreateText13.Panel1.Visible = True Then
                                        CreateText13.Focus()
                                    End If
                                End If
                            End If
                        End If
                    End If
                Catch
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.M Then
                Try
                    ' Ctrl+M opens the all-videos view. Players 2, 3 and 4 (and player 1 for local
                    ' lists) are all docked Fill and stacked. Timer13 is turned on, which no other
                    ' shortcut here does, and AllVideosActive is saved as "Yes".
                    TabControl1.SelectedIndex = 0
                    Dim rpos As New Point
                    'cursor moved out of active area
                    rpos.X = 10
                    rpos.Y = 10
                    'Move the cursor
                    Cursor.Position = rpos
                    If PlayerControl.ChordsDJWeb.Items.Count > 0 And ChordsDJList1.Items.Count <= 0 Then
                        For Opaque As Integer = 90 To 10 Step -10
                            Opacity = Opaque / 100
                            Refresh()
                            Threading.Thread.Sleep(100)
                        Next Opaque
                        CreatePic12.Visible = True
                        CreatePic12.cmplayer12.Visible = True
                        CreatePic12.cmplayer12.Dock = DockStyle.Fill
                        CreatePic12.cmplayer12.Location = Me.Location
                        CreatePic12.cmplayer12.Size = Me.Size
                        cmplayer1.Dock = DockStyle.None
                        cmplayer1.Visible = False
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
                        For alpha = 0 To 1.1 Step 0.1
                            Opacity = alpha
                            Refresh()
                            Threading.Thread.Sleep(50)
                        Next alpha
                        Opacity = 100
                        CreatePic12.Opacity = 100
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
                        My.Settings.AllVideosActive = "Yes"
                        My.Settings.Save()
                        If FrontPage.Visible = True Then
                        Else
                            Me.Focus()
                            If CreateText13.Panel1.Visible = True Then
                                CreateText13.Focus()
                            End If
                        End If
                    Else
                        For Opaque As Integer = 90 To 10 Step -10
                            Opacity = Opaque / 100
                            Refresh()
                            Threading.Thread.Sleep(100)
                        Next Opaque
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
                        ' Same Timer27 rule as the local branch of Ctrl+C: it starts unless the
                        ' user is signed in and found in the permit list.
                        If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                            Timer27.Enabled = True
                        Else
                            Dim client As WebClient = New WebClient()
                            Dim UserPass As String = progressload.User.Text + ":" + progressload.Password.Text
                            Dim UserID As String = client.DownloadString("https://downloads.example/ULink/Body/usersPermit.txt")
                            If (UserID.Contains(UserPass)) Then
                            Else
                                Timer27.Enabled = True
                            End If
                        End If
                        For alpha = 0 To 1.1 Step 0.1
                            Opacity = alpha
                            Refresh()
                            Threading.Thread.Sleep(50)
                        Next alpha
                        Opacity = 100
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
                        My.Settings.AllVideosActive = "Yes"
                        My.Settings.Save()
                        If FrontPage.Visible = True Then
                        Else
                            Me.Focus()
                            If CreateText13.Panel1.Visible = True Then
                                CreateText13.Focus()
                            End If
                        End If
                    End If
                Catch
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.L Then
                Try
                    ' Ctrl+L opens the sign-in form. TopMost moves from CreateText14 to
                    ' progressload, so the sign-in form stays above it.
                    MainMenuLayout.Visible = False
                    progressload.Show()
                    progressload.WindowState = FormWindowState.Normal
                    CreateText14.TopMost = False
                    progressload.TopMost = True
                Catch ex10 As Exception
                End Try
            End If
            'Color Picker Dialog For Entire DordaRix Form
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.T Then
                Try
                    ' AllowTransparency is switched off before the colour is chosen. Cancel resets
                    ' the dialog and Exit Try leaves the back colour unchanged.
                    Me.AllowTransparency = False
                    If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ColorDialog1.Reset()
                        Exit Try
                    Else
                        Me.BackColor = ColorDialog1.Color
                    End If
                Catch ex10 As Exception
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.W Then
                Try
                    ' Ctrl+W opens the category selection. The form is minimised and fully
                    ' transparent while the layout changes, then maximised and faded in, and
                    ' CategorySelection fills it.
                    TabControl1.SelectedIndex = 0
                    Dim rwm As New Point
                    'cursor moved out of active area
                    rwm.X = 10
                    rwm.Y = 10
                    'Move the cursor
                    Cursor.Position = rwm
                    EffectSelect()
                    EffectTable()
                    EffectWebDisplayer()
                    EffectPicture()
                    Me.WindowState = FormWindowState.Minimized
                    Me.Opacity = 0
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.None
                    WebPreviewDisplay.Visible = False
                    CategorySelection.Dock = DockStyle.Fill
                    CategorySelection.Visible = True
                    Timer2.Enabled = False
                    Timer13.Enabled = False
                    Timer11.Enabled = False
                    Timer18.Enabled = False
                    Timer9.Enabled = False

                    Me.WindowState = FormWindowState.Maximized
                    For alpha = 0 To 1.1 Step 0.1
                        Opacity = alpha
                        Refresh()
                        Threading.Thread.Sleep(50)
                    Next alpha
                Catch ex15 As Exception
                End Try
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.E Then
                Try
                    ' Ctrl+E does the same restore as Escape, and also sets black as
                    ' CreateText13's transparency key, so black areas of that form show through,
                    ' and hides its picture box.
                    Timer27.Enabled = False

                    For Opaque As Integer = 90 To 10 Step -10
                        Opacity = Opaque / 100
                        Refresh()
                        Threading.Thread.Sleep(100)
                    Next Opaque
                    Panel1.Visible = False
                    Panel2.Visible = False
                    Panel3.Visible = False
                    Panel4.Visible = False
                    CreateText13.AllowTransparency = True
                    CreateText13.TransparencyKey = Color.Black
                    CreateText13.CreatePictureBox1.Visible = False
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = True
                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.Fill
                    WebPreviewDisplay.Visible = True
                    Panel5.Dock = DockStyle.Fill
                    TableLayoutPanel6.Visible = True
                    RollingText.Visible = True
                    CurrentWebPageDisp.TextAlign = HorizontalAlignment.Center
                    cmplayer1.Dock = DockStyle.None
                    cmplayer1.Visible = False
                    cmplayer1.Location = New Point(5, 5)
                    cmplayer1.Size = New Size(792, 490)
                    cmplayer2.Dock = DockStyle.None
                    cmplayer2.Visible = False
                    cmplayer2.Location = New Point(5, 5)
                    cmplayer2.Size = New Size(792, 490)

                    cmplayer3.Dock = DockStyle.None
                    cmplayer3.Visible = False
                    cmplayer3.Location = New Point(5, 5)
                    cmplayer3.Size = New Size(792, 490)

                    cmplayer4.Dock = DockStyle.None
                    cmplayer4.Visible = False
                    cmplayer4.Location = New Point(5, 5)
                    cmplayer4.Size = New Size(792, 490)

                    cmplayer5.Dock = DockStyle.None
                    cmplayer5.Visible = False
                    cmplayer5.Location = New Point(5, 5)
                    cmplayer5.Size = New Size(792, 490)

                    CategorySelection.Dock = DockStyle.None
                    CategorySelection.Visible = False
                    CategorySelection2.Dock = DockStyle.None
                    CategorySelection2.Visible = False
                    Me.WindowState = FormWindowState.Maximized
                    For alpha = 0 To 1.1 Step 0.1
                        Opacity = alpha
                        Refresh()
                        Threading.Thread.Sleep(50)
                    Next alpha
                    Opacity = 100
                    CreatePic12.Opacity = 100
                    cmplayer2.Visible = True
                    cmplayer3.Visible = True
                    cmplayer4.Visible = True
                    If My.Settings.Paused = "Yes" Then
                        Timer9.Enabled = False
                    Else
                        Timer9.Enabled = True
                    End If
                    My.Settings.WebJukeOn = "Off"
                    My.Settings.Save()
                    My.Settings.PictureWeb = ""
                    My.Settings.Save()
                    My.Settings.AllVideosActive = ""
                    My.Settings.Save()
                    Timer2.Enabled = True
                    Timer13.Enabled = False
                    Timer18.Enabled = True
                    For Opaque As Integer = 90 To 10 Step -10
                        CreatePic12.Opacity = Opaque / 100
                        CreatePic12.Refresh()
                        Threading.Thread.Sleep(100)
                    Next Opaque
                    CreatePic12.Visible = False
                    CreatePic12.cmplayer12.Visible = False
                    If FrontPage.Visible = True Then
                    Else
                        Me.Focus()
                        If CreateText13.Panel1.Visible = True Then
                            CreateText13.Focus()
                        End If
                    End If
                Catch
                End Try
            End If
        Catch ex17 As Exception
        End Try
    End Sub

#End Region

End Class
