Partial Public Class FrontPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives the four decorative panels new random colours. Any exception skips the panels still
    ''' left and is otherwise ignored.
    ''' </summary>
    Private Sub pcolors()
        Try
            Panel1.BackColor = CreatePic5.GetRandomColor()

            Panel2.BackColor = CreatePic5.GetRandomColor()

            Panel3.BackColor = CreatePic5.GetRandomColor()

            Panel4.BackColor = CreatePic5.GetRandomColor()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds a new Random on every call rather than sharing one across calls.
    ''' </summary>
    Public Function GetRandomColor() As Color
        Dim rand As New Random()

        ' Next's upper bound is exclusive, so each channel falls in 0–255. The three-argument
        ' FromArgb sets alpha to 255, so the colour is always opaque.
        Return Color.FromArgb(rand.Next(0, 256), rand.Next(0, 256), rand.Next(0, 256))

    End Function

    ''' <summary>
    ''' Writes resource data held as an Object out to filepath. Any failure, such as a bad path, a
    ''' locked file or data that is not a byte array, is passed on to the caller.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            ' Implicit conversion from Object. Anything but a Byte() throws here and is passed on
            ' to the caller.
            Dim fileByte() As Byte = file
            ' Append is False, so an existing file is replaced, not extended. Saving the same
            ' 10-byte resource twice leaves a 10-byte file.
            My.Computer.FileSystem.WriteAllBytes(filepath, fileByte, False)
        Catch
            Throw
        End Try
    End Sub


End Class
