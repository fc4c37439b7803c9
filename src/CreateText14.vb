' A borderless window that fades in and out, can be dragged with the left mouse button, and lets a
' logged-in user send a post, with an optional attached file, as an email over SMTP with SSL.
' Pressing Enter in UserTexting or clicking PostSomething runs the same send sequence.
' UserTexting.ReadOnly serves as the posting lock: it is set before sending, and Timer3 clears it
' later. Timer1 then steps ProgressBar1 and clears the fields once the bar is full. Keyboard
' shortcuts hand off to CreatePic5 and pick a random entry from a web or local list to play in the
' CreatePic5 and CreatePic12 players.
Option Compare Text
Imports System.Net.Mail
Imports System.Net
Public Class CreateText14
    ''' <summary>
    ''' Last cursor position in client coordinates, kept between MouseMove events so each event can
    ''' work out how far the cursor moved.
    ''' </summary>
    Public mPrevPos As Point = New Point
    Dim username, all As String
    Dim logins As String = 0
    ''' <summary>
    ''' Fades from 0.9 down to 0.1 in nine steps of 50 ms before the form closes. The loop blocks
    ''' the UI thread, so Refresh is needed to repaint each step.
    ''' </summary>
    Private Sub CreateText6_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' Form closing animation.
            For i As Integer = 90 To 10 Step -10
                Opacity = i / 100
                Refresh()
                Threading.Thread.Sleep(50)
            Next i
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts fully transparent so nothing shows before the Shown handler fades the form in.
    ''' </summary>
    Private Sub CreateText6_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Opacity = 0
            Try
                AllowTransparency = True
            Catch
            End Try
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Raises Opacity in steps of 0.1 every 100 ms, blocking the UI thread for about a second.
    ''' Form.Opacity caps any value above 1 at fully opaque.
    ''' </summary>
    Private Sub CreateText14_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' Form opening animation.
        Try
            For i As Double = 0 To 1.1 Step 0.1
                Opacity = i
                Refresh()
                Threading.Thread.Sleep(100)
            Next i
        Catch
        End Try
    End Sub
    Private Sub CreateText6_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Move the form without border or titlebar according to mouse movement.
        Try
            ' Movement since the last event. For example, a previous point of (10,10) and a
            ' current one of (15,12) give a delta of (5,2).
            Dim deltaPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Moves the window by the delta, so the cursor stays over the same spot of the
                ' form.
                Location = Location + deltaPos
                ' The form moved along with the cursor, so the grab point is the old position:
                ' (15,12) - (5,2) = (10,10). Storing e.Location here would halve the next delta.
                mPrevPos = e.Location - deltaPos
            Else
                ' While no left button is held, this only tracks the cursor, so the first drag
                ' event starts from a small, correct delta.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub UserTexting_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles UserTexting.KeyPress
        ' Send the text by mail when hits enter.
        Try
            ' Character code 13 is Enter; all other keys fall through untouched.
            Select Case Asc(e.KeyChar)
                Case 13
                    ' The box is made read-only before anything else. The Timer3 tick makes it
                    ' editable again, or it is released at once when nothing is sent.
                    UserTexting.ReadOnly = True
                    Try
                        ' Refuses an empty post and lifts the lock at once, because Timer3 is
                        ' never started on this path.
                        If UserTexting.Text = "" Then
                            MsgBox("Add a Link, Text Message or Picture." & Chr(13) _
                                   & "Añadir un Enlace, Mensaje de Texto o Fotografía.")
                            UserTexting.ReadOnly = False
                            Exit Sub
                        End If

                        ' Port 587 with EnableSsl set makes the client upgrade the connection with
                        ' STARTTLS before it authenticates.
                        Dim SmtpServer As New SmtpClient()
                        Dim mail As New MailMessage()
                        SmtpServer.Credentials = New _
                        Net.NetworkCredential("sender@mail.example", "SMTP_PASSWORD_PLACEHOLDER")
                        SmtpServer.Port = 587
                        SmtpServer.Host = "smtp.gmail.com"
                        SmtpServer.EnableSsl = True
                        mail = New MailMessage()

                        mail.From = New MailAddress("sender@mail.example")
                        mail.To.Add("sender@mail.example")
                        mail.Subject = "Link Sent by: " + progressload.User.Text
                        ' Like the post button, this path puts the user name in the subject.
                        mail.Body = UserTexting.Text
                        If txtfile.Text = "" Then
                        Else
                            ' The Attachment constructor opens the file. A bad path throws here,
                            ' reaching the Catch below, which lifts the lock and shows the busy
                            ' message.
                            mail.Attachments.Add(New Attachment(txtfile.Text))
                        End If
                        Try
                            SmtpServer.Send(mail)
                        Finally
                            mail.Dispose()
                        End Try
                        ' Reached only after a successful Send, so the progress bar and the
                        ' thank-you text never show for a failed post.
                        Timer1.Start()
                        ' Executes promo text stuff like start thanking user puts up on screen.
                        CreatePic5.RollingText.Text = "Thanks!, your Post: " _
                            + UserTexting.Text + ", will be processed shortly..."
                        CreatePic5.RollingText2.Text = UserTexting.Text
                        ' The lock stays on until Timer3 first ticks.
                        Timer3.Enabled = True
                    Catch ex As Exception
                        UserTexting.ReadOnly = False
                        MsgBox("Server is Busy!," _
                               & " Please ty again later")
                    End Try
            End Select
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Always one-shot: it disables itself. The first lock lasts whatever interval Timer3 already
    ''' had; after that first tick, every later post waits 30000 ms.
    ''' </summary>
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        ' 30 second timer for promo, so it doesn't let the use make more postings until this ends.
        Try
            Timer3.Interval = 30000
            Timer3.Enabled = False
            UserTexting.ReadOnly = False
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Repeats the Enter-key send path step for step, differing only in the error text, so a change
    ''' to one should be made to the other.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles PostSomething.Click


        ' Send the text by mail when hits post button.
        Try
            UserTexting.ReadOnly = True
            Try
                If UserTexting.Text = "" Then
                    MsgBox("Add a Link, Text Message or Picture." & Chr(13) _
                           & "Añadir un Enlace, Mensaje de Texto o Fotografía.")
                    UserTexting.ReadOnly = False
                    Exit Sub
                End If

                Dim SmtpServer As New SmtpClient()
                Dim mail As New MailMessage()
                SmtpServer.Credentials = New _
                Net.NetworkCredential("sender@mail.example", "SMTP_PASSWORD_PLACEHOLDER")
                SmtpServer.Port = 587
                SmtpServer.Host = "smtp.gmail.com"
                SmtpServer.EnableSsl = True
                mail = New MailMessage()

                mail.From = New MailAddress("sender@mail.example")
                mail.To.Add("sender@mail.example")
                mail.Subject = "Link Sent by: " + progressload.User.Text
                mail.Body = UserTexting.Text
                If txtfile.Text = "" Then
                Else
                    mail.Attachments.Add(New Attachment(txtfile.Text))
                End If
                Try
                    SmtpServer.Send(mail)
                Finally
                    mail.Dispose()
                End Try
                Timer1.Start()
                ' Executes promo text that starts to explain user file will be processed.
                CreatePic5.RollingText.Text = "Thanks!, your Post: " _
                    + UserTexting.Text + ", will be processed shortly..."
                CreatePic5.RollingText2.Text = UserTexting.Text
                Timer3.Enabled = True
            Catch
                UserTexting.ReadOnly = False
                ' Any failure, from the attachment or Send, lifts the lock so the user can try
                ' again.
                MsgBox("DordaRix Server is Busy!, Please ty again later")
            End Try
        Catch
        End Try

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Allows the user to add the file location (insert button).
        Try
            ' Cancelling the dialog leaves any earlier chosen path in place.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtfile.Text = OpenFileDialog1.FileName
            End If
        Catch
        End Try
    End Sub


    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Timer that increments the progress bar every time it posts, also
        ' displays the done message once the progress bar reaches its maximum.
        Try
            ' Starting from 0, five ticks give 20, 40, 60, 80 and 100. The equality check needs
            ' the bar's Maximum to be 100 for the reset to run.
            ProgressBar1.Increment(20)
            If ProgressBar1.Value = 100 Then
                Timer1.Enabled = False
                ProgressBar1.Value = 0
                ' Clears the draft and attachment, but the lock is still held by Timer3, not by
                ' this timer.
                txtfile.Text = ""
                UserTexting.Text = ""
                MsgBox("Posted!" & Chr(13) & "Posteado!", MsgBoxStyle.Information)

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UserTexting_Click(sender As Object, e As System.EventArgs) Handles UserTexting.Click
        ' Allows the user to type text when clicking into the box provided they logged in.
        Try
            ' A read-only box while the login field is still editable means no login yet. A
            ' read-only box while the login field is read-only means a post's lock is still
            ' active.
            If UserTexting.ReadOnly = True And progressload.User.ReadOnly = False Then
                MsgBox("Register or Login to Post.", MsgBoxStyle.Information)
                Exit Sub
            ElseIf UserTexting.ReadOnly = True And progressload.User.ReadOnly = True Then
                MsgBox("Please wait 30 seconds to re-post", MsgBoxStyle.Information)
                Exit Sub
            ElseIf UserTexting.Text = "Post something here. / Postear algo aquí." Then
                ' Only the prompt is cleared; a click into the user's own draft keeps it.
                UserTexting.Text = ""
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub MinFram_Click(sender As System.Object, e As System.EventArgs) Handles MinFram.Click
        ' Minimizes the windows on the opaque mode and then it returns the alpha when restored.
        Try
            ' Same nine-step fade as closing, played before minimizing.
            For i As Integer = 90 To 10 Step -10
                Opacity = i / 100
                Refresh()
                Threading.Thread.Sleep(50)
            Next i
            WindowState = FormWindowState.Minimized

            If Me.WindowState = FormWindowState.Minimized Then
                ' Form.Opacity caps values above 1, so this makes the window fully opaque again
                ' for when it is restored.
                Me.Opacity = 100
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub CreateText14_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Manages the key combination for closing this form window and to executing the closing animation.
        Try
            ' Reads the live keyboard state for Ctrl rather than the event's modifiers. Ctrl+E and
            ' Escape both run CreatePic5's escape routine.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.E Then
                CreatePic5.EscapeRoutine()
            End If
            If e.KeyCode = Keys.Escape Then
                CreatePic5.EscapeRoutine()
            End If
            ' Closing fails silently if CreatePic5 cannot close.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.Q Then
                Try
                    CreatePic5.Close()
                Catch
                End Try
            End If

            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.N Then

                Try
                    ' The web list is used only when it has at least one entry and the local list
                    ' is empty. Otherwise the local list below is used.
                    If PlayerControl.ChordsDJWeb.Items.Count > 0 And CreatePic5.ChordsDJList1.Items.Count <= 0 Then
                        ' With more than one web entry a random one is chosen; with exactly one,
                        ' whatever is currently selected is played.
                        If PlayerControl.ChordsDJWeb.Items.Count > 1 Then
                            Dim tmpIndex As Integer = PlayerControl.ChordsDJWeb.SelectedIndex

                            ' A new Random is created on each key press, seeded from the clock.
                            Dim random As Random = New Random

                            Try
                                ' Maximum, the last item in the list.
                                Dim max As Integer = CInt(CStr(PlayerControl.ChordsDJWeb.Items.Count))

                                ' Get the random number.
                                PlayerControl.WebJukeRan.Text = CStr(random.Next(1, max + 1))
                                ' random.Next(1, max + 1) returns 1 to max inclusive, so
                                ' subtracting 1 gives a valid index. For example, 4 items give
                                ' 1..4 and indexes 0..3. The number goes through WebJukeRan's text
                                ' on the way.
                                PlayerControl.ChordsDJWeb.SelectedIndex = CInt(PlayerControl.WebJukeRan.Text) - 1
                            Catch
                            End Try
                            CreatePic12.cmplayer12.URL = CStr(PlayerControl.ChordsDJWeb.SelectedItem)
                            CreatePic12.cmplayer12.Update()

                            ' Runs for both branches after the URL is set, so the scene advances
                            ' together with the new track.
                            CreatePic5.SceneNextSelection()

                        Else

                            CreatePic12.cmplayer12.URL = CStr(PlayerControl.ChordsDJWeb.SelectedItem)
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()

                        End If
                        ' Stops here so the local-list logic below does not also run.
                        Exit Sub

                    End If


                    ' Same random choice as the web list. Both players get the same URL so they
                    ' stay on one track.
                    If CreatePic5.ChordsDJList1.Items.Count > 1 Then
                        Try
                            Dim random As Random = New Random()
                            Dim max As Integer = CInt(CStr(CreatePic5.ChordsDJList1.Items.Count))
                            CreatePic5.randomnum.Text = CStr(random.Next(1, max + 1))
                            CreatePic5.ChordsDJList1.SelectedIndex = CInt(CreatePic5.randomnum.Text) - 1
                            CreatePic5.cmplayer1.URL = CStr(CreatePic5.ChordsDJList1.SelectedItem)
                            CreatePic12.cmplayer12.URL = CStr(CreatePic5.ChordsDJList1.SelectedItem)
                            CreatePic5.cmplayer1.Update()


                            CreatePic12.cmplayer12.Update()

                            CreatePic5.SceneNextSelection()
                        Catch
                        End Try
                    Else
                        ' Zero or one local entries: the current selection, if any, is played with
                        ' no random pick.
                        Try
                            CreatePic5.cmplayer1.URL = CStr(CreatePic5.ChordsDJList1.SelectedItem)
                            CreatePic12.cmplayer12.URL = CStr(CreatePic5.ChordsDJList1.SelectedItem)
                            CreatePic5.cmplayer1.Update()


                            CreatePic12.cmplayer12.Update()

                            CreatePic5.SceneNextSelection()
                        Catch
                        End Try
                    End If
                Catch ex As Exception
                End Try
            End If

        Catch ex As Exception
        End Try

    End Sub


End Class
