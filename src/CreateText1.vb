Imports System.Media
Imports System.Threading
Imports System.IO
Imports System.Drawing.Drawing2D
Public Class CreateText1

    ''' <summary>
    ''' Writes the object as a byte array to filepath, replacing any existing file; a non-byte
    ''' object or an I/O error is silently swallowed, so callers get no sign of failure.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim filebytes As Byte() = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, filebytes, False)
        Catch
        End Try
    End Sub
    Private Sub CreateText1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Fades from 0.9 down to 0.1 in nine 50 ms steps on the UI thread, so closing blocks
            ' the form for about 450 ms.
            For Fade = 90 To 10 Step -10
                Me.Opacity = Fade / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreateText1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Starts invisible so the Shown handler can fade the form in from nothing.
            Me.Opacity = 0
        Catch

        End Try
    End Sub
    Private Sub CreateText1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' The bound past 1.0 lets the last step reach full opacity despite rounding in the
            ' repeated 0.1 additions; Opacity caps any value above 1.
            For Opacy = 0.0 To 1.1 Step 0.1
                Me.Opacity = Opacy
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
        Catch

        End Try
    End Sub
    Public mPrevPos As New Point

    Private Sub CreateText1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove

        Try

            ' Example: with mPrevPos at (10,10) and the cursor at (15,12) with the left button
            ' held, the form moves by (5,2) and mPrevPos is set back to (10,10), keeping the grab
            ' point under the cursor.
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
    ''' Shares mPrevPos with the form handler even though coordinates here are relative to Text1, so
    ''' a drag should start and stay over the same control.
    ''' </summary>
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
    Private Sub GoogleSearchToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GoogleSearchToolStripMenuItem.Click
        Try

            ' EscapeDataString keeps spaces and ampersands in the text from breaking the query
            ' string; any failure to start the browser is ignored.
            System.Diagnostics.Process.Start("http://www.google.com/search?h1=en&q=" & Uri.EscapeDataString(Text1.Text) & "&aq=f&oq=")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BingToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BingToolStripMenuItem.Click
        Try

            System.Diagnostics.Process.Start("http://www.bing.com/search?q=" & Uri.EscapeDataString(Text1.Text) & "&qs=ds&form=QBLH")
        Catch ex As Exception
        End Try
    End Sub

End Class
