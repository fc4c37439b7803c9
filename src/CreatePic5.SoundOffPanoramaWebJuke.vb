Option Compare Text
Imports Microsoft.Win32
Imports System.IO.Path
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mutes every player, but only for a signed-in user whose "user:password" pair is found in the
    ''' downloaded permit text. Anyone else gets a sign-in or subscription prompt. Any exception,
    ''' including a failed download, is swallowed by the empty Catch, so nothing is shown to the
    ''' user.
    ''' </summary>
    Private Sub OffToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffToolStripMenuItem6.Click
        Try
            ' VB's Or evaluates all three tests, and any empty one means the user is treated as
            ' not signed in, so the subscription offer is shown.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim myString As String = ""
                Dim PayPal As New System.Net.WebClient
                myString = "$0.00"
                ' DownloadString blocks the UI thread until the text arrives. If it throws,
                ' control jumps to the outer Catch and no dialog appears.
                Dim Subscription As String = PayPal.DownloadString("https://downloads.example/body/MessageSubscription.txt")
                ' Empty downloaded text leaves no price to show, so a contact message replaces the
                ' offer and the handler returns.
                If Subscription = "" Then
                    MsgBox("Please contact us at: http://www.photo-studio.example")
                    Return
                End If
                ' The downloaded text is put into both the English and Spanish wording. Yes opens
                ' the site in the system default browser.
                If MessageBox.Show("This feature is available for just a: " + Subscription.ToString + " subscription plan.]" + vbCr + "Would you subscribe now?" + vbCr + vbCr +
                                   "Esta opción está disponible por solo " + Subscription.ToString + " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    Process.Start("http://www.photo-studio.example")
                End If
            Else
                Dim PermitDownload As New System.Net.WebClient
                ' For user "ana" and password "x1", the pair searched for is "ana:x1".
                Dim myData As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim myString As String = PermitDownload.DownloadString("https://downloads.example/body/usersPermit.txt")
                ' String.Contains is ordinal and case-sensitive whatever Option Compare Text says.
                ' It matches the pair anywhere in the downloaded text.
                If myString.Contains(myData) = True Then
                    ' Each slider is zeroed first and its player's volume is copied from it, so
                    ' sliders and players agree. cmplayer12 and cmplayer5 have no slider here and
                    ' are zeroed directly.
                    frmMain.PlayerTrackBar.Value = 0
                    cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                    frmMain.PlayerTrackBar2.Value = 0
                    cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
                    frmMain.PlayerTrackBar3.Value = 0
                    cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
                    frmMain.PlayerTrackBar4.Value = 0
                    cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
                    CreatePic12.cmplayer12.settings.volume = 0
                    cmplayer5.settings.volume = 0
                    ' Saving persists the "Yes" value so it is still set after a restart.
                    My.Settings.SoundOff = "Yes"
                    My.Settings.Save()
                Else
                    ' The user is signed in but not found in the permit text. Yes brings up the
                    ' progressload form, restored to Normal in case it was minimized.
                    If MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " + vbCr +
                                       "Would you like to Sign in now?" + vbCr + vbCr +
                                       "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." + vbCr +
                                       "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        progressload.Show()
                        progressload.WindowState = FormWindowState.Normal
                    Else
                        ' On No, the same subscription offer as in the not-signed-in branch
                        ' follows, with bracketed wording.
                        Dim priceText As String = ""
                        Dim PayPal As New System.Net.WebClient
                        priceText = "$0.00"
                        Dim Subscription As String = PayPal.DownloadString("https://downloads.example/body/MessageSubscription.txt")
                        If Subscription = "" Then
                            MsgBox("Please contact us at: http://www.photo-studio.example")
                            Return
                        End If
                        If MessageBox.Show("This feature is available for just a: [" + Subscription.ToString + " subscription plan. ]" + vbCr + "Would you like to subscribe now?" + vbCr + vbCr +
                                           "Esta opción está disponible por solo [" + Subscription.ToString + " al mes en un plan de subscripción. ]" + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                            Process.Start("http://www.photo-studio.example")
                        End If
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads one chosen file into the player lists, then switches to a three-player layout while
    ''' CreatePic12's player plays the same file maximized. The sign-in state decides Timer27 and
    ''' the TempVideos setting.
    ''' </summary>
    Private Sub YouAddTheVideosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YouAddTheVideosToolStripMenuItem.Click
        Try
            TabControl1.SelectedIndex = 0
            Dim pt As New Point(10, 10)
            ' Cursor.Position is in screen coordinates, so the pointer goes near the top-left of
            ' the primary screen.
            Cursor.Position = pt
            ' With Multiselect off, FileNames holds exactly one path after OK.
            OpenFileDialog1.Multiselect = False
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Cancel returns before the lists are cleared, so the previous lists and playback
                ' stay as they were.
                OpenFileDialog1.Reset()
                Return
            End If
            ' ChordsDJList1 is cleared here, but the loop below does not add to it, so it is left
            ' empty.
            PlayerControl.ChordsDJWeb.Items.Clear()
            ChordsDJList1.Items.Clear()
            ChordsDJList2.Items.Clear()
            ChordsDJList3.Items.Clear()
            ChordsDJList4.Items.Clear()
            For Each strFileName As String In OpenFileDialog1.FileNames()
                ' Display the Values on the Control.
                PlayerControl.ChordsDJWeb.Items.Add(strFileName)
                ChordsDJList2.Items.Add(strFileName)
                ChordsDJList3.Items.Add(strFileName)
                ChordsDJList4.Items.Add(strFileName)
            Next
            ' The string "-1" is converted to a number for the comparison. No selection becomes
            ' index 0, so each SelectedItem read below gives the chosen file.
            If PlayerControl.ChordsDJWeb.SelectedIndex = "-1" Then
                PlayerControl.ChordsDJWeb.SelectedIndex = "0"
            End If
            If ChordsDJList2.SelectedIndex = "-1" Then
                ChordsDJList2.SelectedIndex = "0"
            End If
            If ChordsDJList3.SelectedIndex = "-1" Then
                ChordsDJList3.SelectedIndex = "0"
            End If
            If ChordsDJList4.SelectedIndex = "-1" Then
                ChordsDJList4.SelectedIndex = "0"
            End If
            ' Opacity goes 0.9, 0.8 … 0.1, which is nine steps of 100 ms on the UI thread. Refresh
            ' repaints because no messages are pumped during Sleep.
            For J = 90 To 10 Step -10
                Opacity = J / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
            ' All five players are undocked and hidden first. The inner block then re-docks
            ' cmplayer2, cmplayer3 and cmplayer4 only.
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
            ' The inner Try covers the layout and playback steps. Its Catch resets opacity and
            ' shows the message, so a failure there skips the rest of the switch.
            Try : SpareTableLayout.Dock = System.Windows.Forms.DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = System.Windows.Forms.DockStyle.None
                WebPreviewDisplay.Visible = True
                TableLayoutPanel6.Visible = False
                RollingText.Visible = False
                MainMenuLayout.Dock = System.Windows.Forms.DockStyle.None
                MainMenuLayout.Visible = False
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False
                ' cmplayer2 goes to the top, cmplayer3 to the bottom and cmplayer4 to the left,
                ' each playing its own list's selection. cmplayer1 stays hidden.
                cmplayer2.Dock = DockStyle.Top
                cmplayer2.Visible = True
                cmplayer3.Dock = DockStyle.Bottom
                cmplayer3.Visible = True
                cmplayer4.Dock = DockStyle.Left
                cmplayer4.Visible = True
                RunningMan.Visible = False
                ' CreatePic12's player takes this form's bounds before both windows maximize. The
                ' bounds are set again after the fade-in.
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                Me.WindowState = FormWindowState.Maximized
                CreatePic12.WindowState = FormWindowState.Maximized
                CreatePic12.cmplayer12.settings.volume = frmMain.PlayerTrackBar.Value
                ' CreatePic12's player plays the same file as the ChordsDJWeb selection, at the
                ' first slider's volume.
                CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                CreatePic12.cmplayer12.Update()
                CreatePic12.Timer15.Enabled = True

                cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                ' An empty URL leaves the hidden cmplayer1 with nothing to play.
                cmplayer1.URL = ""
                cmplayer1.Update()
                cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
                cmplayer2.URL = ChordsDJList2.SelectedItem
                cmplayer2.Update()
                cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
                cmplayer3.URL = ChordsDJList3.SelectedItem
                cmplayer3.Update()
                cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
                cmplayer4.URL = ChordsDJList4.SelectedItem
                cmplayer4.Update()
                ' WebJukeOn is saved right away, so it is stored even if a later step throws.
                My.Settings.WebJukeOn = "Yes" : My.Settings.Save()

                ' These five timers are the same set that the other layout switches stop before
                ' CreatePic12 is shown.
                Timer9.Enabled = False : Timer13.Enabled = False
                Timer2.Enabled = False : Timer18.Enabled = False : Timer11.Enabled = False
                ' n is a Double because the bounds are. The 1.1 end makes sure a step near 1.0 is
                ' reached despite rounding, with 50 ms per step.
                For n = 0 To 1.1 Step 0.1
                    Me.Opacity = n : Me.Refresh()
                    Threading.Thread.Sleep(50)
                Next n
                ' Form.Opacity clamps values above 1.0, so 100 leaves both forms fully opaque.
                Opacity = 100
                CreatePic12.Opacity = 100
                ' If not signed in, or if the pair is absent from the permit text, Timer27 runs
                ' and TempVideos is "Active". Only a matched pair stops the timer and clears the
                ' setting.
                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                    Timer27.Enabled = True
                    My.Settings.TempVideos = "Active" : My.Settings.Save()
                Else
                    Dim PermitDownload As New System.Net.WebClient
                    Dim myData As String = progressload.User.Text + ":" + progressload.Password.Text
                    ' A failed download here lands in the inner Catch. CreatePic12 is then not
                    ' made visible by this call.
                    Dim myString As String = PermitDownload.DownloadString("https://downloads.example/body/usersPermit.txt")
                    If myString.Contains(myData) = True Then
                        Timer27.Enabled = False
                        My.Settings.TempVideos = ""
                        My.Settings.Save()
                    Else
                        Timer27.Enabled = True
                        My.Settings.TempVideos = "Active" : My.Settings.Save()
                    End If
                End If
                ' CreatePic12 is re-maximized and its player re-sized after being shown, so it
                ' covers the same area as this form.
                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = FormWindowState.Maximized
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                ' While FrontPage is visible, focus is left where it is.
                If FrontPage.Visible = True Then Exit Sub
                Me.Focus()
                If CreateText13.Panel1.Visible = True Then
                    CreateText13.Focus()
                End If

            Catch ex As Exception
                ' Opacity returns to 1 so an error during a fade does not leave the form partly
                ' transparent.
                Me.Opacity = 1
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
            Me.Opacity = 1
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' BorderPictureBox3 is shown on any drop. The effect is set only when the data holds file
    ''' paths.
    ''' </summary>
    Private Sub Panel3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel3.DragDrop
        Try
            BorderPictureBox3.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' And evaluates all three counts. The hint shows only when every picture list is empty, so one
    ''' filled list is enough to continue.
    ''' </summary>
    Private Sub PicturesPanoramaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicturesPanoramaToolStripMenuItem.Click
        Try
            If ListBox31.Items.Count <= 0 And ListBox32.Items.Count <= 0 And ListBox33.Items.Count <= 0 Then
                UserMessage2.ExtWebTimingMsg2.Text = "Add Pictures to your Pictures Library Folder." + vbCr + "Añadir Fotografías a la Carpeta de su Librería de Fotografías."
                UserMessage2.Show()
                Return
            End If
            Dim pt As New Point(10, 10)
            Cursor.Position = pt
            CreateText13.Show() : CreateText13.CreatePictureBox1.Visible = True
            ' An unselected ListBox31 gives Nothing here. Timer21_Tick then sets this picture box
            ' from a random ListBox31 item while it stays visible.
            CreateText13.CreatePictureBox1.ImageLocation = ListBox31.SelectedItem
            CreateText13.Panel1.Visible = True : CreateText13.Panel2.Visible = True : CreateText13.Panel3.Visible = True : CreateText13.Panel4.Visible = True
            CreateText13.Panel1.BackColor = Color.AntiqueWhite : CreateText13.Panel2.BackColor = Color.AntiqueWhite
            CreateText13.Panel3.BackColor = Color.AntiqueWhite : CreateText13.Panel4.BackColor = Color.AntiqueWhite
            ' Timer21 keeps changing the pictures. The five timers stopped next are the same set
            ' the video switches stop.
            Timer21.Enabled = True : CreateText13.AllowTransparency = False
            Timer9.Enabled = False : Timer13.Enabled = False
            Timer2.Enabled = False : Timer18.Enabled = False : Timer11.Enabled = False
            ' Same sign-in rule for Timer27 as the video switch, but TempVideos is not touched
            ' here.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Timer27.Enabled = True
            Else
                Dim PermitDownload As New System.Net.WebClient
                Dim myData As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim myString As String = PermitDownload.DownloadString("https://downloads.example/body/usersPermit.txt")
                If myString.Contains(myData) = True Then
                    Timer27.Enabled = False
                Else
                    Timer27.Enabled = True
                End If
            End If
            If CreateText13.Panel1.Visible = True Then
                CreateText13.Focus()
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides every embedded player and shows CategorySelection filled. CreatePic12 is maximized
    ''' behind with its player. The steps inside the If and those after it are the same, so the
    ''' ChordsDJWeb count does not change the outcome.
    ''' </summary>
    Private Sub WebJukeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebJukeToolStripMenuItem1.Click
        Try
            TabControl1.SelectedIndex = 0
            Dim pt As New Point(10, 10)
            Cursor.Position = pt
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
            If PlayerControl.ChordsDJWeb.Items.Count > 0 Then
                EffectSelect() : EffectTable() : EffectWebDisplayer() : EffectPicture()
                ' The form is minimized and fully transparent while the layout changes. It is then
                ' maximized and faded back in, so the rearranging is never seen.
                Me.WindowState = FormWindowState.Minimized : Me.Opacity = 0
                SpareTableLayout.Dock = System.Windows.Forms.DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = System.Windows.Forms.DockStyle.None
                WebPreviewDisplay.Visible = False
                CategorySelection.Dock = System.Windows.Forms.DockStyle.Fill
                CategorySelection.Visible = True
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
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                Me.WindowState = FormWindowState.Maximized
                CreatePic12.WindowState = FormWindowState.Maximized
                Timer2.Enabled = False
                Timer13.Enabled = False : Timer11.Enabled = False
                Timer18.Enabled = False : Timer9.Enabled = False
                For n = 0 To 1.1 Step 0.1
                    Me.Opacity = n : Me.Refresh()
                    Threading.Thread.Sleep(50)
                Next n
                Opacity = 100
                ' Form.Opacity clamps values above 1.0, so 31 makes CreatePic12 fully opaque, the
                ' same as 100.
                CreatePic12.Opacity = 31
                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = FormWindowState.Maximized
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                ' With FrontPage visible the handler ends here, and Exit Sub just below keeps the
                ' second copy from running.
                If FrontPage.Visible = True Then Exit Sub
                Me.Focus()
                If CreateText13.Panel1.Visible = True Then
                    CreateText13.Focus()
                End If
                Exit Sub
            End If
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
            EffectSelect() : EffectTable() : EffectWebDisplayer() : EffectPicture()
            Me.WindowState = FormWindowState.Minimized : Me.Opacity = 0
            SpareTableLayout.Dock = System.Windows.Forms.DockStyle.None
            SpareTableLayout.Visible = False
            WebPreviewDisplay.Dock = System.Windows.Forms.DockStyle.None
            WebPreviewDisplay.Visible = False
            CategorySelection.Dock = System.Windows.Forms.DockStyle.Fill
            CategorySelection.Visible = True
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
            CreatePic12.cmplayer12.Location = Me.Location
            CreatePic12.cmplayer12.Size = Me.Size
            Me.WindowState = FormWindowState.Maximized
            CreatePic12.WindowState = FormWindowState.Maximized
            Timer2.Enabled = False
            Timer13.Enabled = False : Timer11.Enabled = False
            Timer18.Enabled = False : Timer9.Enabled = False
            For n = 0 To 1.1 Step 0.1
                Me.Opacity = n : Me.Refresh()
                Threading.Thread.Sleep(50)
            Next n
            Opacity = 100
            CreatePic12.Opacity = 31
            CreatePic12.Visible = True
            CreatePic12.cmplayer12.Visible = True
            CreatePic12.cmplayer12.Dock = DockStyle.Fill
            CreatePic12.WindowState = FormWindowState.Maximized
            CreatePic12.cmplayer12.Location = Me.Location
            CreatePic12.cmplayer12.Size = Me.Size
            If FrontPage.Visible = True Then Exit Sub
            Me.Focus()
            If CreateText13.Panel1.Visible = True Then
                CreateText13.Focus()
            End If
        Catch ex As Exception
            ' The form may have been minimized at 268 when the exception hit. It is restored and
            ' made opaque so it does not stay hidden.
            If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
            Me.Opacity = 1
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
