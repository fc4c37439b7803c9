Option Compare Text
Imports System.Net

''' <summary>
''' Borderless sign-in window. The Enter-key and button handlers share the `logins` counter and
''' check credentials against a downloaded list. On success they unlock the posting box on
''' CreateText14 and write the PictureWeb and SignStatus settings, which FormClosing clears again.
''' The three MouseMove handlers share `mPrevPos` to drag the window. The KeyDown shortcuts reach
''' into PlayerControl, CreatePic5, CreatePic12 and frmMain.
''' </summary>
Public Class progressload
    Dim username As String
    Dim all As String
    ''' <summary>
    ''' Attempt counter shared by both sign-in paths. Although declared String, the `+ 1` and `= 4`
    ''' below work numerically through late-bound conversion, so "0" becomes "1", "2" and so on.
    ''' </summary>
    Dim logins As String = 0
    ''' <summary>
    ''' Last pointer position in the coordinates of whichever control raised MouseMove. All three
    ''' drag handlers read and write it.
    ''' </summary>
    Public mPrevPos As New Point()

    Private Sub progressload_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            AllowTransparency = True
            ' Pixels painted pure black are shown as see-through, so any black area of the layout
            ' becomes a hole in the window.
            TransparencyKey = Color.Black
            ' The window starts fully invisible so that the Shown handler can fade it in.
            Me.Opacity = 0
            Size = New System.Drawing.Size(715, 83)
            ' Each launch starts signed out. The Ctrl+X shortcut treats an empty SignStatus as not
            ' signed in.
            My.Settings.SignStatus = ""
            My.Settings.Save()
            User.Focus()
        Catch
        End Try
    End Sub

    Private Sub progressload_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        Try
            Dim i As Double
            ' Steps opacity up in tenths with a 100 ms pause each, roughly a second in all. Sleep
            ' blocks the UI thread, so Refresh is needed to repaint each step.
            For i = 0 To 1.1 Step 0.1
                Me.Opacity = i
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
        Catch
        End Try
    End Sub

    Private Sub Register_Click(sender As System.Object, e As System.EventArgs) Handles Register.Click
        Try
            System.Diagnostics.Process.Start("http://www.mediastudio.example")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub signout_Click(sender As System.Object, e As System.EventArgs) Handles signout.Click
        Try
            ' Returns the form to its signed-out look: the credential boxes become editable and
            ' empty, and the posting box is locked, hidden and reset to its bilingual placeholder.
            User.ReadOnly = False
            Password.ReadOnly = False
            CreateText14.UserTexting.ReadOnly = True
            User.Text = ""
            Password.Text = ""
            CreateText14.UserTexting.Text = "Post here./ Postear aquí."
            CreateText14.UserTexting.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Password_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Password.KeyPress
        Try
            ' Character code 13 is Enter, so pressing Enter in the password box submits the
            ' sign-in.
            If Asc(e.KeyChar) = 13 Then
                If Password.Text = "" Then
                    MsgBox(" Enter your Login Name & Password.", 64)
                Else
                    Dim login As String = True

                    Dim all As String
                    Dim webpic As String
                    ' The counter rises on every submission, successful or not. The warning fires
                    ' only when it equals exactly 4, so the fourth attempt shows both boxes and
                    ' still goes on to the check; later attempts show nothing.
                    logins = logins + 1
                    If logins = 4 Then
                        MsgBox("You have failed 3 times!")
                        MsgBox("Please contact us at. http://www.mediastudio.example")
                    End If
                    Dim client As New WebClient()
                    ' The pair is joined with a colon, e.g. user "ana" and password "x1" give
                    ' "ana:x1", which must match a whole line of the downloaded list.
                    all = User.Text + ":" + Password.Text
                    webpic = client.DownloadString("https://files.mediastudio.example/ULink/Body/userlogin.txt")
                    ' CRLF is listed before LF, so Windows line endings are split without leaving
                    ' a stray carriage return on each entry. Lists with either ending style
                    ' therefore match. If the download throws, the Catch below ends the handler
                    ' silently, with the counter already raised.
                    If webpic.Split({vbCrLf, vbLf}, StringSplitOptions.None).Contains(all) Then
                        CreateText14.Show()

                    Else
                        MsgBox("Invalid Login" & Chr(13) & "Please Try Again", 64)
                        User.Text = ""
                        Password.Text = ""
                        Return
                    End If
                    ' By now the password is non-empty and the pair matched a line, so this
                    ' message appears only when the user name is empty and the list holds a line
                    ' starting with a colon.
                    If User.Text = "" Or Password.Text = "" Then
                        MsgBox(" Enter your Login name.", 64)
                    Else
                        Dim r As Integer
                        ' Fades out over nine steps (0.9 down to 0.1, 50 ms each, about 450 ms)
                        ' before minimizing.
                        For r = 90 To 10 Step -10
                            Me.Opacity = r / 100
                            Me.Refresh()
                            Threading.Thread.Sleep(50)
                        Next
                        Me.WindowState = FormWindowState.Minimized

                        CreatePic5.MainMenuLayout.Visible = True

                        CreateText14.UserTexting.ReadOnly = False
                        CreateText14.PostSomething.Enabled = True
                        User.ReadOnly = True
                        Password.ReadOnly = True
                        ' These persisted flags are read elsewhere to tell that a session is
                        ' active. FormClosing resets both to empty.
                        My.Settings.PictureWeb = "Activated"
                        My.Settings.Save()
                        My.Settings.SignStatus = "Active"
                        My.Settings.Save()
                        ' After minimizing, full opacity is restored so the window is visible
                        ' again when the user restores it.
                        If Me.WindowState = FormWindowState.Minimized Then
                            Me.Opacity = 100
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        Try
            ' The first tick disables the timer, so it unlocks the posting box once. The 30-second
            ' interval takes effect only if something enables the timer again.
            Timer3.Interval = 30000
            Timer3.Enabled = False
            CreateText14.UserTexting.ReadOnly = False

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Minimize_Click(sender As System.Object, e As System.EventArgs) Handles Minimize.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception
        End Try
    End Sub

    Private Sub User_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles User.MouseClick
        Try

            ' The user name is cleared on click only while the posting box is hidden, which
            ' signout leaves it.
            If CreateText14.UserTexting.Visible = True Then
            Else
                User.Text = ""
            End If


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same sign-in flow as the Enter-key handler in Password_KeyPress, with the same counter and
    ''' list.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles MouseClicSIgnIn.Click
        Try
            If Password.Text = "" Then
                MsgBox(" Enter your Login Name and Password.", 64)
            Else
                Dim login As String = True


                Dim webpic As String
                Dim all As String
                logins = logins + 1
                If logins = 4 Then
                    MsgBox("You have failed 3 times!")
                    MsgBox("Please contact us at. http://www.mediastudio.example")
                End If
                Dim client As New WebClient()
                all = User.Text + ":" + Password.Text
                webpic = client.DownloadString("https://files.mediastudio.example/ULink/Body/userlogin.txt")
                If webpic.Split({vbCrLf, vbLf}, StringSplitOptions.None).Contains(all) Then
                    CreateText14.Show()
                    ' Unlike the Enter-key path, this also restores CreateText14 in case it was
                    ' minimized.
                    CreateText14.WindowState = FormWindowState.Normal

                Else
                    MsgBox("Invalid Login" & Chr(13) & "Please Try Again", 64)
                    User.Text = ""
                    Password.Text = ""
                    Return
                End If
                If User.Text = "" Or Password.Text = "" Then
                    MsgBox(" Enter your Login name.", 64)
                Else
                    Dim t As Integer
                    For t = 90 To 10 Step -10
                        Me.Opacity = t / 100
                        Me.Refresh()
                        Threading.Thread.Sleep(50)
                    Next
                    Me.WindowState = FormWindowState.Minimized
                    CreatePic5.MainMenuLayout.Visible = True

                    CreateText14.UserTexting.ReadOnly = False
                    CreateText14.PostSomething.Enabled = True
                    User.ReadOnly = True
                    Password.ReadOnly = True
                    My.Settings.PictureWeb = "Activated"
                    My.Settings.Save()
                    My.Settings.SignStatus = "Active"
                    My.Settings.Save()
                    If Me.WindowState = FormWindowState.Minimized Then
                        Me.Opacity = 100
                    End If
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Minimi_Click(sender As System.Object, e As System.EventArgs) Handles Minimi.Click
        Try
            Dim t As Integer
            For t = 90 To 10 Step -10
                Me.Opacity = t / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
            Me.WindowState = FormWindowState.Minimized
            If Me.WindowState = FormWindowState.Minimized Then
                Me.Opacity = 100
            End If
            CreatePic5.MainMenuLayout.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GroupBox1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        Try
            ' Example: grabbed at (10,10) and dragged 5 px right, the pointer reads (15,10), the
            ' delta is (5,0) and the form moves 5 px. Storing (15,10)-(5,0)=(10,10) keeps the grab
            ' point fixed, because after the move the pointer again sits at (10,10) relative to
            ' the control. Without the left button, the stored point just follows the pointer, so
            ' each drag starts with no jump.
            Dim ptDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += ptDelta
                mPrevPos = e.Location - ptDelta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GroupBox2_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles GroupBox2.MouseMove
        Try
            ' Coordinates here are relative to GroupBox2, not the form. That is fine because
            ' moving without a button resyncs `mPrevPos` before any drag begins.
            Dim ptDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += ptDelta
                mPrevPos = e.Location - ptDelta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub progressload_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            Dim ptDelta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += ptDelta
                mPrevPos = e.Location - ptDelta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fades out, then clears both session settings and closes CreateText14, so the next launch
    ''' does not start marked as signed in.
    ''' </summary>
    Private Sub progressload_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim t As Integer
            For t = 90 To 10 Step -10
                Me.Opacity = t / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
            CreatePic5.MainMenuLayout.Visible = True
            My.Settings.PictureWeb = ""
            My.Settings.Save()
            My.Settings.SignStatus = ""
            My.Settings.Save()
            CreateText14.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Label7_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label7.MouseClick
        Try
            System.Diagnostics.Process.Start("http://www.mediastudio.example")
        Catch ex As Exception

        End Try
    End Sub


    Private Sub progressload_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try

            ' Ctrl+N advances to another track. The web list is used only while CreatePic5's local
            ' list is empty.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.N Then
                Try
                    If PlayerControl.ChordsDJWeb.Items.Count > 0 And CreatePic5.ChordsDJList1.Items.Count <= 0 Then
                        Dim value2 As Integer
                        If PlayerControl.ChordsDJWeb.Items.Count > 1 Then
                            value2 = PlayerControl.ChordsDJWeb.SelectedIndex
                            Dim rnd As New Random()
                            Try
                                Dim value As Integer = CType(PlayerControl.ChordsDJWeb.Items.Count, String)
                                ' Next(1, count+1) yields 1 to count, and subtracting 1 gives a
                                ' valid index. For example, 5 items give 1 to 5, which maps to
                                ' index 0 to 4. The number makes a round trip through the
                                ' WebJukeRan text box before it is used.
                                PlayerControl.WebJukeRan.Text = rnd.Next(1, value + 1)
                                PlayerControl.ChordsDJWeb.SelectedIndex = CType(PlayerControl.WebJukeRan.Text, Integer) - 1
                            Catch
                            End Try
                            CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()
                        Else
                            ' With a single web item, the current selection is replayed instead of
                            ' drawing a random one.
                            CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()
                        End If
                    ElseIf CreatePic5.ChordsDJList1.Items.Count > 1 Then
                        ' Reached when the local list has more than one item. It picks a random
                        ' entry the same way and sends it to both players.
                        Try
                            Dim rnd As New Random()
                            Dim value As Integer = CType(CreatePic5.ChordsDJList1.Items.Count, String)
                            CreatePic5.randomnum.Text = rnd.Next(1, value + 1)
                            CreatePic5.ChordsDJList1.SelectedIndex = CType(CreatePic5.randomnum.Text, Integer) - 1
                            CreatePic5.cmplayer1.URL = CreatePic5.ChordsDJList1.SelectedItem
                            CreatePic12.cmplayer12.URL = CreatePic5.ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.Update()
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()

                        Catch

                        End Try
                    Else
                        ' Covers the remaining cases: the web list is empty and the local list has
                        ' at most one item, or the local list has exactly one. The current local
                        ' selection is sent to both players.
                        Try
                            CreatePic5.cmplayer1.URL = CreatePic5.ChordsDJList1.SelectedItem
                            CreatePic12.cmplayer12.URL = CreatePic5.ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.Update()
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()

                        Catch
                        End Try

                    End If
                Catch ex As Exception

                End Try

            End If

            ' Ctrl+Q ends the process at once through End. Form closing events do not run, so
            ' FormClosing's settings reset is skipped.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.Q Then
                Try
                    End

                Catch
                End Try
            End If
            ' Escape and Ctrl+E both hand off to CreatePic5.EscapeRoutine.
            If e.KeyCode = Keys.Escape Then
                CreatePic5.EscapeRoutine()
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.E Then
                CreatePic5.EscapeRoutine()
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.X Then
                Try
                    ' Treated as signed out if either credential box is empty or no session was
                    ' recorded. In that case only the subscription offer is shown.
                    If User.Text = "" Or Password.Text = "" Or My.Settings.SignStatus = "" Then
                        Dim client1 As New WebClient()
                        Dim uMixJackpot As String = "$0.00"
                        Dim webPriceI As String = client1.DownloadString("https://files.mediastudio.example/ULink/Body/MessageSubscription.txt")
                        ' An empty price text falls back to a contact message. Otherwise the
                        ' downloaded text is inserted into both halves of the bilingual prompt.
                        If webPriceI = "" Then
                            MsgBox("Please contact us at: http://www.mediastudio.example")

                        Else
                            Dim messageLetter = "This feature is available for just a: " & (webPriceI.ToString) & " subscription plan.]" & Chr(13) & _
                       "Would you subscribe now?" & Chr(13) & Chr(13) & "Esta opción está disponible por solo " & (webPriceI.ToString) & " al mes en un plan de subscripción." & Chr(13) & "¿Desea subscribirse ahora?"

                            Dim cadena As String

                            cadena = messageLetter

                            Dim resultado As DialogResult = MessageBox.Show(cadena, "dordaRix", System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            If resultado = System.Windows.Forms.DialogResult.Yes Then
                                System.Diagnostics.Process.Start("http://www.mediastudio.example")
                            Else
                            End If
                        End If
                    Else

                        Dim client As New WebClient()
                        Dim all As String
                        all = User.Text + ":" + Password.Text
                        Dim webpic As String = client.DownloadString("https://files.mediastudio.example/ULink/Body/usersPermit.txt")
                        ' This is a plain substring test on the whole permit file, unlike the
                        ' line-by-line match used at sign-in. A hit opens frmMain.
                        If webpic.Contains(all) Then
                            frmMain.Show()
                            frmMain.WindowState = FormWindowState.Normal
                        Else

                            Dim resultado2 As DialogResult = MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " & Chr(13) & _
                            "Would you like to Sign in now?" & Chr(13) & Chr(13) & "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." & Chr(13) & "¿Desea hacer Sign in ahora?", "dordaRix", System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            ' Yes brings this window back to sign in. No falls through to the same
                            ' price prompt as the signed-out path.
                            If resultado2 = System.Windows.Forms.DialogResult.Yes Then
                                Me.Show()
                                Me.WindowState = FormWindowState.Normal
                                CreatePic5.uMix.Checked = False
                            Else
                                Dim client8 As New WebClient()
                                Dim uMixJackpot As String = "$0.00"
                                Dim webPriceI As String = client8.DownloadString("https://files.mediastudio.example/ULink/Body/MessageSubscription.txt")
                                If webPriceI = "" Then
                                    MsgBox("Please contact us at: http://www.mediastudio.example")
                                    CreatePic5.uMix.Checked = False
                                Else
                                    Dim messageLetter = "This feature is available for just a: [" & (webPriceI.ToString) & " subscription plan. ]" & Chr(13) & _
                               "Would you like to subscribe now?" & Chr(13) & Chr(13) & "Esta opción está disponible por solo [" & (webPriceI.ToString) & " al mes en un plan de subscripción. ]" & Chr(13) & "¿Desea subscribirse ahora?"

                                    Dim cadena As String

                                    cadena = messageLetter

                                    Dim resultado3 As DialogResult = MessageBox.Show(cadena, "dordaRix", System.Windows.Forms.MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                                    If resultado3 = System.Windows.Forms.DialogResult.Yes Then
                                        System.Diagnostics.Process.Start("http://www.mediastudio.example")
                                    Else

                                    End If
                                End If
                                CreatePic5.uMix.Checked = False
                            End If
                        End If
                    End If
                    ' Every path that gets here without an exception leaves CreatePic5.uMix
                    ' unchecked, whether or not frmMain was opened.
                    CreatePic5.uMix.Checked = False
                Catch

                End Try
            End If

        Catch

        End Try
    End Sub

End Class
