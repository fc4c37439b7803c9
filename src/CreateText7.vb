' Gives the form a stepped fade-in when shown and a fade-out when closing, and lets the user drag
' it by the form surface or by Text1 with the left button. Each fade sleeps on the UI thread
' between steps, with Refresh painting each one. SaveResources writes a Byte() to a file.
Option Compare Text
Option Strict On
Option Explicit On
Option Infer Off

Public Class CreateText7
    ''' <summary>
    ''' Shared by both MouseMove handlers; outside a drag it tracks the cursor, and during one it
    ''' stays at the grab point.
    ''' </summary>
    Public mPrevPos As Drawing.Point
    ''' <summary>
    ''' Overwrites any existing file. An object that is not a Byte() fails the cast, and every
    ''' error is passed on to the caller.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim tr() As Byte = CType(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, tr, False)
        Catch
            Throw
        End Try
    End Sub

    Private Sub CreateText7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            For index As Integer = 90 To 10 Step -10
                Opacity = index / 100
                Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateText7_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Opacity = 0
        Catch
        End Try
    End Sub
    Private Sub CreateText7_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Twelve steps of 100 ms, from 0 to about 1.1, hold the UI thread roughly 1.2 s, and
            ' Opacity clamps the last value to 1.
            For index As Double = 0 To 1.1 Step 0.1
                Opacity = index
                Refresh()
                Threading.Thread.Sleep(100)
            Next
        Catch
        End Try
    End Sub
    Private Sub CreateText7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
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

    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            Dim mdist As New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            ' Over Text1, Location moves by a delta measured in Text1 coordinates, which matches
            ' the form's delta because Text1 moves with the form.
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
