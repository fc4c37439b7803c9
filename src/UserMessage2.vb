' Shows a popup message form that fades in, waits on Timer2, hands off to
' CreatePic5.UserMessageEffect and fades out as it closes. On load it copies an image location and
' comment text from CreateText15, but only when that form's Include box is checked. Dragging the
' picture box moves the form, Ctrl+Q ends the program, and Escape switches CreatePic5 back to its
' full picture-box layout.
Imports System.Windows.Forms

Public Class UserMessage2


    ''' <summary>
    ''' Last mouse position relative to the picture box, used to work out the drag delta on the next
    ''' MouseMove.
    ''' </summary>
    Private mPrevPos As Point = New Point
    Public timercount As Integer = 5
    Private Sub UserMessage2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            AllowTransparency = True
            ' Starting at zero opacity keeps the form hidden until the Shown handler fades it in.
            Me.Opacity = 0
            Me.Size = New Size(400, 400)
            Me.CreatePictureBox1.Visible = True
            ' If Include is not checked, the picture and message text are left as they are.
            If CreateText15.Include.CheckState = CheckState.Checked Then
                Me.CreatePictureBox1.ImageLocation = CreateText15.PictureAdd.Text
                Me.ExtWebTimingMsg2.Text = CreateText15.CommentAdd.Text
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UserMessage2_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        Try
            ' Raises opacity in 0.1 steps with a 75 ms pause each, about 0.8 s in all; Sleep
            ' blocks the UI thread, so Refresh is needed to repaint each step.
            For msgsize As Double = 0 To 1.1 Step 0.1
                Me.Opacity = msgsize
                Me.Refresh()
                System.Threading.Thread.Sleep(75)
            Next
            ' The timer starts only after the fade-in, so the wait is counted from full opacity.
            Me.Timer2.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            Try
                Timer2.Interval = 5000
                Try
                    ' Disabling the timer before Close stops a second tick from repeating the
                    ' effect call.
                    Me.Timer2.Enabled = False
                    CreatePic5.UserMessageEffect()
                    Me.Close()
                Catch ex As Exception
                End Try
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UserMessage2_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            'fade out
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ExtWebTimingMsg2_Click(sender As System.Object, e As System.EventArgs) Handles ExtWebTimingMsg2.Click
        Try
            System.Diagnostics.Process.Start("http://www.photo-app.example")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' For example, with mPrevPos (10,10) and the cursor at (15,12), delta is (5,2) and the
            ' form moves 5 right and 2 down. mPrevPos becomes (10,10) again because the picture
            ' box moved with the cursor.
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UserMessage2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            'If ctrl down and press q to quit program.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.Q Then
                Try
                    End
                Catch ex As Exception
                End Try
            End If

            If e.KeyCode = Keys.Escape Then
                Try
                    ' A Fill dock on CreatePic5's picture box means the full picture layout is
                    ' already showing, so only the timer switches below run.
                    If CreatePic5.CreatePictureBox1.Dock = DockStyle.Fill Then
                    Else
                        For i As Integer = 90 To 10 Step -10
                            CreatePic5.Opacity = i / 100
                            CreatePic5.Refresh()
                            System.Threading.Thread.Sleep(100)
                        Next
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

                        For msgsize As Double = 0 To 1.1 Step 0.1
                            CreatePic5.Opacity = msgsize
                            CreatePic5.Refresh()
                            System.Threading.Thread.Sleep(50)
                        Next
                        CreatePic5.Opacity = 100
                    End If
                    CreatePic5.Timer9.Enabled = False
                    CreatePic5.Timer2.Enabled = True
                    CreatePic5.Timer13.Enabled = False
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
