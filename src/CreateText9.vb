' Shows a text window that starts borderless with transparency allowed, fades in and out, and can
' be dragged by the form, Text1 or ScenarioText1. Key presses are routed to CreatePic5: Ctrl+E and
' Escape call its EscapeRoutine, and Ctrl+Q closes it. Clicking Text1 turns transparency off,
' paints the background black and gives Text1 a 3D border. All drag handlers share mPrevPos, and
' SaveResources writes a byte array to disk.
Option Infer Off
Option Strict On
Option Explicit On

Public Class CreateText9

    ''' <summary>
    ''' Holds the cursor position from the last move made without the left button. It is shared by
    ''' all three drag handlers, each of which reads e relative to its own control.
    ''' </summary>
    Public mPrevPos As New Point()
    ''' <summary>
    ''' Anything other than a Byte array fails the cast and is silently ignored; an existing file is
    ''' replaced, not appended to.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        ' Only InvalidCastException is caught, so errors raised during the write, such as an
        ' inaccessible path, reach the caller.
        Try
            Dim byteArray() As Byte = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, byteArray, False)
        Catch ex As InvalidCastException
        End Try
    End Sub
    Private Sub CreateText1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Nine steps from 0.9 down to 0.1 at 50 ms each block the UI thread for about 0.45 s
            ' before closing.
            For op As Integer = 90 To 10 Step -10
                Me.Opacity = op / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next op
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreateText9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl is read from the live keyboard state rather than from e. The checks are
            ' independent, so Escape alone runs the same routine as Ctrl+E.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.E Then
                CreatePic5.EscapeRoutine()
            End If
            If e.KeyCode = Keys.Escape Then
                CreatePic5.EscapeRoutine()
            End If
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.Q Then
                ' The close has its own Try, so a failure here is swallowed on its own.
                Try
                    CreatePic5.Close()
                Catch
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreateText1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Zero opacity prepares the Shown fade. Removing the border and allowing transparency
            ' set up the look that a Text1 click later turns off.
            Me.Opacity = 0
            Try
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.AllowTransparency = True
                Return
            Catch
            End Try
        Catch

        End Try
    End Sub
    Private Sub CreateText9_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Dim op As Double
            ' Raises opacity in 0.1 steps with 100 ms pauses. The 1.1 bound lets the last step
            ' reach full opacity despite floating-point drift.
            For op = 0 To 1.1 Step 0.1
                Me.Opacity = op
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
        Catch

        End Try
    End Sub
    Private Sub CreateText1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            Dim offset As New Size(e.X - mPrevPos.X,
                                   e.Y - mPrevPos.Y)
            ' Example: grabbed at (10,10) and moved to (15,12), the form shifts by (5,2), and
            ' mPrevPos returns to (10,10), the grab point relative to the moved form.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + offset
                mPrevPos = e.Location - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    Private Sub Text1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseClick
        Try

            ' Disabling transparency and painting the background black makes the window solid, and
            ' the 3D border outlines Text1 against it.
            Me.AllowTransparency = False
            Me.BackColor = Color.Black
            Me.Text1.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Uses the same drag logic, so Text1 also acts as a grab handle.
    ''' </summary>
    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            Dim offset As New Size(e.X - mPrevPos.X,
                                   e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + offset
                mPrevPos = e.Location - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' ScenarioText1 moves the whole window in the same way.
    ''' </summary>
    Private Sub ScenarioText1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScenarioText1.MouseMove
        Try
            Dim offset As New Size(e.X - mPrevPos.X,
                                   e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + offset
                mPrevPos = e.Location - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
End Class
