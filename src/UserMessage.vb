''' <summary>
''' A small message window that fades in when it loads and fades out whenever it closes. Timer1,
''' Timer2 or Timer3 closes it; Timer2 and Timer3 count down the shared timercount2. Ctrl+Q ends the
''' whole program. Escape switches CreatePic5 into its full-screen edit layout and changes which of
''' CreatePic5's timers run. Dragging any of several labels moves the window through the shared
''' mPrevPos. Clicking the link label opens its text as an http address.
''' </summary>
Public Class UserMessage

    ''' <summary>
    ''' Last cursor position inside the dragged control, in that control's coordinates; all drag
    ''' handlers share it.
    ''' </summary>
    Dim mPrevPos As New Point
    ''' <summary>
    ''' Remaining ticks before Timer2 or Timer3 closes the form; public, so other forms can read or
    ''' set it.
    ''' </summary>
    Public timercount2 As Integer = 5

    Private Sub UserMessage_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            Dim y As Integer
            ' Nine steps from 0.9 down to 0.1 at 50 ms each, so closing is held back about 450 ms
            ' before the form disappears.
            For y = 90 To 10 Step -10
                Me.Opacity() = y / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next

        Catch ex As Exception

        End Try

    End Sub

    Private Sub UserMessage_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try

            ' End stops the program at once, so this form's fade-out never runs.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.Q Then
                Try
                    End
                Catch

                End Try
            End If

            If e.KeyCode = Keys.Escape Then
                Try
                    ' Relayout happens only while the picture box is not already filling
                    ' CreatePic5; a second Escape skips it but still switches the timers below.
                    If CreatePic5.CreatePictureBox1.Dock <> DockStyle.Fill Then

                        Dim z As Integer
                        ' CreatePic5 is faded out first so the layout change happens while it is
                        ' nearly invisible.
                        For z = 90 To 10 Step -10
                            CreatePic5.Opacity() = z / 100
                            CreatePic5.Refresh()
                            Threading.Thread.Sleep(100)
                        Next

                        'Entrar al modo de edicion a pantalla completa
                        CreatePic5.CreatePictureBox1.Dock = DockStyle.Fill
                        CreatePic5.CreatePictureBox1.Visible = True
                        CreatePic5.SpareTableLayout.Visible = False
                        CreatePic5.WebPreviewDisplay.Dock = DockStyle.Bottom
                        CreatePic5.WebPreviewDisplay.Visible = True
                        CreatePic5.cmplayer1.Dock = DockStyle.None
                        CreatePic5.cmplayer1.Visible = False
                        CreatePic5.cmplayer2.Dock = DockStyle.None
                        CreatePic5.cmplayer2.Visible = False
                        CreatePic5.WindowState = FormWindowState.Maximized

                        Dim i As Double
                        ' Fades CreatePic5 back in once it is maximized.
                        For i = 0 To 1.1 Step 0.1
                            CreatePic5.Opacity() = i
                            CreatePic5.Refresh()
                            Threading.Thread.Sleep(50)
                        Next
                        ' Opacity is capped at 1, so 100 just leaves the form fully opaque.
                        CreatePic5.Opacity() = 100

                    End If

                    ' These run on every Escape: CreatePic5's Timer9 and Timer13 stop and its own
                    ' Timer2 starts.
                    CreatePic5.Timer9.Enabled = False
                    CreatePic5.Timer2.Enabled = True
                    CreatePic5.Timer13.Enabled = False

                Catch

                End Try
            End If
        Catch ex1 As Exception

        End Try

    End Sub

    Private Sub UserMessage_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.AllowTransparency = True

            Dim i As Double
            For i = 0 To 1.1 Step 0.1
                Me.Opacity() = i
                Me.Refresh()
                Threading.Thread.Sleep(75)
            Next

            ' Timer1 starts only after the fade-in completes; if the fade throws, Timer1 stays
            ' off.
            Timer1.Enabled = True

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The timer is switched off two lines later, so this interval never governs a tick;
            ' the first tick always uses the interval Timer1 already had.
            Timer1.Interval = 5000
            Try
                Timer1.Enabled = False
                ' Close raises FormClosing, which runs the fade-out.
                Me.Close()
                Exit Sub
            Catch ex As Exception

            End Try
        Catch ex1 As Exception

        End Try

    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            ' Closes on the tick after the count reaches zero: starting from 5, five ticks count
            ' down to 0 and the sixth closes. The reset to 5 prepares the next countdown.
            If timercount2 = 0 Then
                Timer2.Enabled = False
                timercount2 = 5
                Me.Close()
                Exit Sub
            End If
            timercount2 -= 1
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Label3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            ' The form moves by delta, so the control moves under the cursor too, and e.Location -
            ' delta equals the previous grab point. Example: grabbed at (10,10) and the mouse
            ' reports (15,12), so the form moves by (5,2) and mPrevPos stays (10,10).
            Dim delta As Size = New Size(e.X - mPrevPos.X, _
                                         e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                ' With the button up, the cursor is tracked so a later press starts from where the
                ' cursor really is.
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    Private Sub Msg2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            ' Same drag logic as Label3_MouseMove, sharing mPrevPos.
            Dim delta As Size = New Size(e.X - mPrevPos.X, _
                                         e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    Private Sub Label1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, _
                                         e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    Private Sub ExtWebTimingMsg_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ExtWebTimingMsg.MouseMove
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, _
                                         e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    Private Sub Msg1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, _
                                         e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            ' Shares timercount2 with Timer2 but resets it to 3, so a later Timer2 countdown
            ' starts from 3, not 5.
            If timercount2 = 0 Then
                Timer3.Enabled = False
                timercount2 = 3
                Me.Close()
                Exit Sub
            End If
            timercount2 -= 1
        Catch ex As Exception

        End Try
    End Sub


    Private Sub ExtWebTimingMsg_Click(sender As Object, e As EventArgs) Handles ExtWebTimingMsg.Click
        Try
            ' Contains matches anywhere in the text, so ".co" also matches ".com" and ".codes".
            ' Text with none of these pieces opens nothing.
            If ExtWebTimingMsg.Text.Contains(".gov") Or ExtWebTimingMsg.Text.Contains(".int") Or ExtWebTimingMsg.Text.Contains(".mobi") Or ExtWebTimingMsg.Text.Contains(".ca") Or ExtWebTimingMsg.Text.Contains(".es") Or ExtWebTimingMsg.Text.Contains(".tel") Or ExtWebTimingMsg.Text.Contains(".biz") Or ExtWebTimingMsg.Text.Contains(".us") Or ExtWebTimingMsg.Text.Contains(".me") Or ExtWebTimingMsg.Text.Contains(".co") Or ExtWebTimingMsg.Text.Contains(".edu") Or ExtWebTimingMsg.Text.Contains(".com") Or ExtWebTimingMsg.Text.Contains(".org") Or ExtWebTimingMsg.Text.Contains(".net") Or ExtWebTimingMsg.Text.Contains(".tv") Or ExtWebTimingMsg.Text.Contains(".info") Then
                Process.Start("http://" & ExtWebTimingMsg.Text)

            Exit Sub
            End If
        Catch ex As Exception
            ' If the launch inside the check throws, the same address is tried once more and any
            ' second failure is ignored.
            Try
                Process.Start("http://" & ExtWebTimingMsg.Text)
            Catch

            End Try

        End Try
    End Sub

End Class
