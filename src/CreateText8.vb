' Shows a text window that fades in when shown, fades out while closing, and can be dragged with
' the left mouse button over either the form or Text1. Load sets opacity to zero so that Shown can
' ramp it up from nothing. Both mouse-move handlers share mPrevPos as the grab point.
' SaveResources writes a byte array to disk.
Option Infer Off
Option Strict On
Option Explicit On

Public Class CreateText8

    ''' <summary>
    ''' Holds the cursor position from the last move made without the left button. While dragging it
    ''' stays at the grab point, in the coordinates of whichever control raised the event.
    ''' </summary>
    Public mPrevPos As New Point()
    ''' <summary>
    ''' Anything other than a Byte array fails the cast and is silently ignored; an existing file is
    ''' replaced, not appended to.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        ' Every exception is swallowed, so the caller is never told about a failed cast or a
        ' failed write.
        Try
            Dim byteArray() As Byte = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, byteArray, False)
        Catch
        End Try
    End Sub
    Private Sub CreateText8_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The values 90 down to 10 give nine opacity levels, 0.9 to 0.1, at 50 ms each, so the
            ' UI thread is blocked for about 0.45 s before the form closes.
            For op As Integer = 90 To 10 Step -10
                Me.Opacity = op / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next op
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreateText8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Starts invisible so that the Shown fade begins from zero and the fully opaque form
            ' never flashes.
            Me.Opacity = 0
        Catch

        End Try
    End Sub
    Private Sub CreateText8_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Dim op As Double
            ' Raises opacity in steps of 0.1 with 100 ms pauses. The 1.1 bound lets the last step
            ' reach full opacity despite floating-point drift in the Double counter.
            For op = 0 To 1.1 Step 0.1
                Me.Opacity = op
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
        Catch

        End Try
    End Sub
    Private Sub CreateText8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            Dim offset As New Size(e.X - mPrevPos.X,
                                   e.Y - mPrevPos.Y)
            ' Example: grabbed at (10,10) and moved to (15,12), the offset is (5,2). The form
            ' moves 5 right and 2 down, and mPrevPos becomes (10,10) again because the cursor now
            ' sits there relative to the moved form.
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + offset
                mPrevPos = e.Location - offset
            Else
                ' Without the left button only the reference point is refreshed, so the next press
                ' drags from the cursor's current spot.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same drag logic as the form handler, so Text1 also acts as a grab handle.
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
End Class
