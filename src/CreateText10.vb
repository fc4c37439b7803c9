Imports System.Media
Imports System.Threading
Imports System.IO
Imports System.Drawing.Drawing2D
Public Class CreateText10
    ''' <summary>
    ''' Writes the object as a byte array to filepath, replacing any existing file; a non-byte
    ''' object or an I/O error is swallowed without notice.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim filebytes As Byte() = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, filebytes, False)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Bound to the form by its Handles clause, not by its name; fades from 0.9 to 0.1 in nine 50
    ''' ms steps, blocking the UI thread for about 450 ms.
    ''' </summary>
    Private Sub CreateText2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            For Fade = 90 To 10 Step -10
                Me.Opacity = Fade / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreateText10_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try

            ' Ctrl+E and Escape each call CreatePic5.EscapeRoutine, while Ctrl+Q closes CreatePic5
            ' rather than this form, with that close failing silently.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.E Then
                CreatePic5.EscapeRoutine()
            End If
            If e.KeyCode = Keys.Escape Then
                CreatePic5.EscapeRoutine()
            End If

            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.Q Then
                Try
                    CreatePic5.Close()
                Catch

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreateText2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Starts invisible for the fade-in, then drops the window frame and turns on
            ' transparency; Text1_MouseClick later switches transparency off.
            Me.Opacity = 0
            Try
                FormBorderStyle = Windows.Forms.FormBorderStyle.None
                AllowTransparency = True

            Catch
            End Try
        Catch

        End Try
    End Sub
    Private Sub CreateText10_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Running past 1.0 makes sure the final step reaches full opacity despite 0.1
            ' rounding; Opacity caps anything above 1.
            For Opacy = 0.0 To 1.1 Step 0.1
                Me.Opacity = Opacy
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Last cursor position, shared by three drag handlers; each reports coordinates relative to
    ''' its own control, so dragging works while hover and drag stay over one control.
    ''' </summary>
    Public mPrevPos As New Point
    Private Sub CreateText2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            Dim moveToPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then

                ' Moving the form by the delta and leaving mPrevPos at e minus delta keeps the
                ' grabbed point fixed, e.g. from (10,10) to (14,13) moves the form by (4,3).
                Location += moveToPos
                mPrevPos = e.Location - moveToPos
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    Private Sub Text1_MouseClick(sender As Object, e As MouseEventArgs) Handles Text1.MouseClick
        Try
            ' A click makes the form opaque on a black background and gives Text1 a sunken border,
            ' undoing the transparent look set up on load.
            Me.AllowTransparency = False
            Me.BackColor = Color.Black
            Me.Text1.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            Dim moveToPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Location += moveToPos
                mPrevPos = e.Location - moveToPos
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same drag logic for ScenarioText1, sharing mPrevPos with the other handlers.
    ''' </summary>
    Private Sub ScenarioText1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScenarioText1.MouseMove
        Try
            Dim moveToPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Location += moveToPos
                mPrevPos = e.Location - moveToPos
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub
End Class
