Option Compare Text
Imports System.Net
''' <summary>
''' A transparent form that hosts a hidden, muted media player (cmplayer12) and drives it from track
''' lists on the PlayerControl and CreatePic5 forms. Ctrl+X checks the signed-in user against a
''' downloaded permit list before opening frmMain, and otherwise offers a subscription. Ctrl+N and
''' Timer15 pick a random next track, and Escape or Ctrl+E hand off to CreatePic5.EscapeRoutine.
''' Load starts the form minimised and fully transparent, and Shown fades it in. Both timers poll
''' the player's state and react only once playback has stopped.
''' </summary>
Public Class CreatePic12

    ''' <summary>
    ''' The shortcuts are separate If blocks, so one key press can match only one of them. Any error
    ''' not caught inside a block is shown in a message box by the outer Catch.
    ''' </summary>
    Private Sub CreatePic12_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try

            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.X Then

                ' If the user name, the password or the saved sign status is blank, the server
                ' check is skipped and the subscription offer is shown at once.
                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                    Dim Filename5 As String = "$0.00"
                    Dim WebClient As New WebClient()
                    ' The downloaded text is inserted into the prompt as the plan price. An empty
                    ' reply shows the contact message instead.
                    Dim MySubscription As String = WebClient.DownloadString("https://files.example/ULink/Body/MessageSubscription.txt")
                    If MySubscription = "" Then
                        MsgBox("Please contact us at: http://www.subscriptions.example")
                    Else
                        If MessageBox.Show(("This feature is available for just a: " & MySubscription.ToString & " subscription plan.]" & vbCr & "Would you subscribe now?" & vbCr & vbCr & "Esta opción está disponible por solo " & MySubscription.ToString & " al mes en un plan de subscripción." & vbCr & "¿Desea subscribirse ahora?"), "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            System.Diagnostics.Process.Start("http://www.subscriptions.example")
                        End If
                    End If
                Else
                    Try
                        Dim client As New System.Net.WebClient
                        ' A login is accepted when the text "user:password" appears anywhere in
                        ' the downloaded permit list.
                        Dim userAndpasss As String = progressload.User.Text & (":") & progressload.Password.Text
                        Dim usersWeb As String = client.DownloadString("https://files.example/ULink/Body/usersPermit.txt")
                        If usersWeb.Contains(userAndpasss) Then
                            frmMain.Show()
                            frmMain.WindowState = FormWindowState.Normal
                        Else


                            ' Answering Yes opens the sign-in form. Answering No falls through to
                            ' the same subscription offer used for blank credentials.
                            If MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " & vbCr & "Would you like to Sign in now?" & vbCr & vbCr & "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." & vbCr & "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                progressload.Show()
                                progressload.WindowState = FormWindowState.Normal

                                ' Opening the sign-in form also unchecks CreatePic5's uMix box.
                                CreatePic5.uMix.Checked = False
                            Else
                                Dim Filename5 As String = "$0.00"
                                Dim WebClient As New WebClient()
                                Dim MySubscription As String = WebClient.DownloadString("https://files.example/ULink/Body/MessageSubscription.txt")
                                If MySubscription = "" Then
                                    MsgBox("Please contact us at: http://www.subscriptions.example")
                                Else
                                    If MessageBox.Show(("This feature is available for just a: [" & MySubscription.ToString & " subscription plan. ]" & vbCr & "Would you like to subscribe now?" & vbCr & vbCr & "Esta opción está disponible por solo [" & MySubscription.ToString & " al mes en un plan de subscripción. ]" & vbCr & "¿Desea subscribirse ahora?"), "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                        System.Diagnostics.Process.Start("http://www.subscriptions.example")
                                    End If
                                End If


                            End If
                        End If
                    Catch ex As Exception
                        ' Download or lookup errors in the signed-in path are reported here and do
                        ' not reach the outer Catch.
                        MsgBox(ex.Message)
                    End Try
                End If
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.N Then
                Try
                    ' The web list is used only when it has items and the local ChordsDJList1 is
                    ' empty. In every other case, including when both lists are empty, the
                    ' local-list branch runs.
                    If PlayerControl.ChordsDJWeb.Items.Count > 0 And CreatePic5.ChordsDJList1.Items.Count <= 0 Then
                        If PlayerControl.ChordsDJWeb.Items.Count > 1 Then

                            Dim uran As Integer = PlayerControl.ChordsDJWeb.SelectedIndex
                            Dim rand0 As New System.Random

                            ' Next(1, count + 1) returns a value from 1 to count, and subtracting
                            ' one gives a valid index. For example, 5 items give 1..5, which maps
                            ' to index 0..4. The number goes through the WebJukeRan text box so it
                            ' is displayed. If anything fails, the Catch keeps the previous
                            ' selection.
                            Try
                                ' Determine the highest number
                                Dim strwebjuke As Integer = CInt(CStr(PlayerControl.ChordsDJWeb.Items.Count))
                                ' Display random number in TextBox
                                PlayerControl.WebJukeRan.Text = CStr(rand0.Next(1, strwebjuke + 1))
                                PlayerControl.ChordsDJWeb.SelectedIndex = CType(PlayerControl.WebJukeRan.Text, Integer) - 1
                            Catch
                            End Try


                            cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                            cmplayer12.Update()

                            CreatePic5.SceneNextSelection()

                        Else

                            ' With a single web item there is nothing to randomise, so the current
                            ' selection is replayed.
                            cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                            cmplayer12.Update()
                            CreatePic5.SceneNextSelection()

                        End If
                    Else

                        ' The local list is randomised the same way as the web list. Here the
                        ' number is shown in CreatePic5.randomnum.
                        If CreatePic5.ChordsDJList1.Items.Count > 1 Then
                            Try
                                Dim rand2 As New System.Random
                                Dim strwebjuke2 As Integer = CInt(CStr(CreatePic5.ChordsDJList1.Items.Count))
                                ' Display random number in TextBox
                                CreatePic5.randomnum.Text = CStr(rand2.Next(1, strwebjuke2 + 1))

                                CreatePic5.ChordsDJList1.SelectedIndex = CInt(CreatePic5.randomnum.Text) - 1

                                ' Both players get the same item, so CreatePic5's player and this
                                ' hidden one stay on the same track.
                                CreatePic5.cmplayer1.URL = CreatePic5.ChordsDJList1.SelectedItem
                                cmplayer12.URL = CreatePic5.ChordsDJList1.SelectedItem
                                CreatePic5.cmplayer1.Update()
                                cmplayer12.Update()
                                CreatePic5.SceneNextSelection()

                            Catch : End Try
                        Else

                            ' With zero or one local item, the current selection is played.
                            ' Errors, such as an empty selection, are swallowed.
                            Try
                                CreatePic5.cmplayer1.URL = CreatePic5.ChordsDJList1.SelectedItem
                                cmplayer12.URL = CreatePic5.ChordsDJList1.SelectedItem
                                CreatePic5.cmplayer1.Update()
                                cmplayer12.Update()
                                CreatePic5.SceneNextSelection()
                            Catch : End Try

                        End If
                    End If
                Catch ex As Exception

                End Try
            End If
            ' Escape has no modifier check. Ctrl+E runs the same routine.
            If e.KeyCode = Keys.Escape Then
                CreatePic5.EscapeRoutine()
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.E Then
                CreatePic5.EscapeRoutine()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub CreatePic12_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Opacity starts at zero so nothing is visible until the fade-in in Shown.
            Me.Opacity = 0

            ' Allows items to be dragged onto the four border picture boxes.
            BorderPictureBox1.AllowDrop = True
            BorderPictureBox2.AllowDrop = True
            BorderPictureBox3.AllowDrop = True
            BorderPictureBox4.AllowDrop = True

            Me.AllowTransparency = True
            ' Black pixels become see-through, so black areas of the form show whatever is behind
            ' it.
            Me.TransparencyKey = Color.Black
            ' The player is muted and hidden, and docked to fill the form if it is made visible.
            ' Sound is handled by CreatePic5's player (see Timer15).
            cmplayer12.settings.volume = 0
            cmplayer12.Visible = False
            cmplayer12.Dock = DockStyle.Fill
            Me.WindowState = FormWindowState.Minimized


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fades the form in over about a dozen 0.1 steps, 100 ms apart. Sleep blocks the UI thread, so
    ''' Refresh forces each new opacity to be painted before the next pause.
    ''' </summary>
    Private Sub CreatePic12_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Dim i As Double = 0
            Do
                Me.Opacity = i
                Me.Refresh()
                Threading.Thread.Sleep(100)
                i = i + 0.1
            Loop Until (i > 1.1)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        Try
            ' If reading the duration or position throws, the outer Catch ends the tick silently
            ' before the stop check.
            Dim duration As Integer = CInt(cmplayer12.currentMedia.duration)
            Dim position As Integer = CInt(cmplayer12.Ctlcontrols.currentPosition)

            Try
                If cmplayer12.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    ' When the saved TempVideos setting is "Active", a stop ends the collage
                    ' playback. Otherwise a random web track is queued, the same way Ctrl+N does
                    ' it.
                    If My.Settings.TempVideos = "Active" Then
                        CreatePic5.EndOfPlaying()
                        CreatePic5.MusicSelectionsCollage()
                    Else
                        Dim uran As Integer = PlayerControl.ChordsDJWeb.SelectedIndex
                        Dim rand0 As New System.Random

                        Try
                            ' Determine the highest number
                            Dim strwebjuke As Integer = CInt(CStr(PlayerControl.ChordsDJWeb.Items.Count))
                            ' Display random number in TextBox
                            PlayerControl.WebJukeRan.Text = CStr(rand0.Next(1, strwebjuke + 1))
                            PlayerControl.ChordsDJWeb.SelectedIndex = CType(PlayerControl.WebJukeRan.Text, Integer) - 1
                        Catch
                        End Try

                        ' When the SoundOff setting is "Yes", CreatePic5's player takes the volume
                        ' of frmMain's track bar and this player is kept muted.
                        If My.Settings.SoundOff = "Yes" Then
                            CreatePic5.cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                            cmplayer12.settings.volume = 0
                        End If

                        ' The new selection is assigned even if the random pick above failed, in
                        ' which case the previous item is reloaded.
                        cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem

                        CreatePic5.SceneNextSelection()
                    End If
                End If
            Catch
            End Try

        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Only reports the end of playback to CreatePic5. Unlike Timer15, it does not queue another
    ''' track.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        Try
            If cmplayer12.playState = WMPLib.WMPPlayState.wmppsStopped Then
                CreatePic5.EndOfPlaying()
            End If
        Catch
        End Try
    End Sub

End Class
