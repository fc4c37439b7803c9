' Fades the form in when first shown and out while closing, and lets the user drag it with the
' left button held over the form or over Text1. Both fades sleep on the UI thread and call Refresh
' so each opacity step is painted. SaveResources writes a byte array to a file.
Option Compare Text
Option Strict On
Option Explicit On
Option Infer Off

Public Class CreateText4
    ''' <summary>
    ''' Last cursor point seen by either MouseMove handler, relative to whichever control raised the
    ''' event.
    ''' </summary>
    Public mPrevPos As Drawing.Point
    ''' <summary>
    ''' Overwrites any existing file, and an object that is not a Byte() fails the cast. All
    ''' errors are passed on to the caller.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim tr() As Byte = CType(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, tr, False)
        Catch
            Throw
        End Try
    End Sub

    Private Sub CreateText4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            For index As Integer = 90 To 10 Step -10
                Opacity = index / 100
                Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateText4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Opacity = 0
        Catch
        End Try
    End Sub
    Private Sub CreateText4_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Ten additions of 0.1 give 0.9999999999999999, not 1, so the 1.1 bound allows one
            ' more step near 1.1, which Opacity clamps to fully opaque.
            For index As Double = 0 To 1.1 Step 0.1
                Opacity = index
                Refresh()
                Threading.Thread.Sleep(100)
            Next
        Catch
        End Try
    End Sub
    Private Sub CreateText4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            Dim mdist As New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                ' Example: with mPrevPos at (10,10) and the cursor at (15,12), the form shifts by
                ' (5,2). That puts the cursor back at (10,10) relative to the form, so the grab
                ' point stays fixed.
                Me.Location += mdist
                mPrevPos = e.Location - mdist
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            Dim mdist As New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += mdist
                mPrevPos = e.Location - mdist
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

End Class
