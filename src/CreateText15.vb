' A borderless-style window fades in when shown and fades out while closing, by stepping its
' opacity on the UI thread. It can be dragged by its own surface or its group box. All drag
' handlers share one stored cursor position. The user picks an image path and types a comment, and
' ticking the check box copies both to UserMessage2. Text comparisons in this file are
' case-insensitive.
Option Compare Text

Public Class CreateText15
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            ' The argument must be a Byte array. The bytes replace the file's content, and any
            ' failure is ignored.
            Dim data() = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, data, False)
        Catch
        End Try
    End Sub
    Private Sub CreateText7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Opacity goes 0.9, 0.8 … 0.1 in nine steps of 50 ms, blocking the UI thread for about
            ' 450 ms before the window closes.
            For s = 90 To 10 Step -10
                Me.Opacity = s / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
                'cerrar formulario
            Next

        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreateText7_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Starting fully transparent keeps the window from flashing at full opacity before the
            ' fade-in in the Shown handler.
            Me.Opacity = 0
            Try
                Me.AllowTransparency = True
            Catch
            End Try
        Catch
        End Try
    End Sub
    Private Sub CreateText15_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' The loop variable is a Double. The 1.1 bound lets the last step reach full opacity
            ' despite rounding in the repeated 0.1 additions. Each step waits 100 ms.
            For i = 0 To 1.1 Step 0.1
                Me.Opacity = i
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Last cursor position, in the raising control's client coordinates. It is the drag anchor
    ''' shared by the mouse-move handlers.
    ''' </summary>
    Public mPrevPos As New Point

    Private Sub CreateText7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' With mPrevPos (10,10) and the cursor at (15,12), delta is (5,2), so the window moves
            ' 5 right and 2 down.
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then

                Me.Location = Me.Location + delta
                ' The window moved under the cursor, so e.Location - delta puts the anchor back at
                ' the original grab point, here (10,10).
                mPrevPos = e.Location - delta
            Else
                ' With no left button held, only track the cursor, so the next drag measures from
                ' where it starts.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then

                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub


    Private Sub addPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addPicture.Click
        Try
            OpenFileDialog1.Multiselect = False
            Dim fil As String
            ' On Cancel the dialog's settings are reset and PictureAdd keeps its previous text.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If

            fil = OpenFileDialog1.FileName
            PictureAdd.Text = fil.ToString
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Include_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Include.CheckedChanged
        Try
            If Include.CheckState = CheckState.Checked Then
                ' At least one of the picture path or the comment is required. Unchecking the box
                ' changes nothing.
                If PictureAdd.Text = "" And CommentAdd.Text = "" Then
                    MsgBox("Add a Picture or a Comment." & vbCr & "Añadir una Fotografía o un Comentario.")
                    Exit Sub
                End If
                UserMessage2.CreatePictureBox1.ImageLocation = PictureAdd.Text
                UserMessage2.ExtWebTimingMsg2.Text = CommentAdd.Text
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub minimizeFrame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minimizeFrame.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GroupBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        Try
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then

                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
End Class
