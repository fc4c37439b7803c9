' Lets a user mail a typed message and an optional chosen file over SMTP, and manages a link list
' held on the PlayerControl form. A successful send starts Timer1, whose ticks fill ProgressBar1
' and then report success and clear both inputs. The form starts at zero opacity on Load, fades in
' when Shown and fades out while closing. One link handler appends a typed link and points
' CreatePic5's browser at it, and the other resets the list to fixed defaults. Both keep a count
' label in step with the list. Option Compare Text makes the string comparisons below
' case-insensitive.
Option Compare Text
Imports System.Net.Mail
Public Class LinkSender

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Only an OK result changes txtfile, so cancelling keeps any path already chosen.
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtfile.Text = OpenFileDialog1.FileName
            End If
        Catch
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Try
                ' Sending needs at least one of a message or a file path, and either one alone is
                ' enough.
                If txtfile.Text = "" And txtMsg.Text = "" Then
                    MsgBox("Add a Message or Attachment")
                Else
                    Dim SMTP As New SmtpClient
                    Dim MAIL As New MailMessage
                    ' The Finally disposes the message and client whether Send succeeds or throws,
                    ' and any exception still reaches the outer Catch that shows the busy message.
                    Try
                    SMTP.Credentials = New System.Net.NetworkCredential("sender@mail.example", "SMTP_PASSWORD_PLACEHOLDER")
                    ' With EnableSsl on port 587, SmtpClient upgrades the plain connection with
                    ' STARTTLS before sending.
                    SMTP.Port = 587
                    SMTP.Host = "smtp.gmail.com"
                    SMTP.EnableSsl = True
                    MAIL = New MailMessage
                    MAIL.From = New MailAddress("sender@mail.example")
                    MAIL.To.Add("links@mail.example")
                    ' With an empty message, the subject is just the prefix and the body is empty.
                    MAIL.Subject = "Link Sent: " & txtMsg.Text
                    MAIL.Body = txtMsg.Text
                    ' An empty path skips the attachment. Otherwise Attachment opens the file by
                    ' path, so a missing file throws here, before anything is sent.
                    If txtfile.Text = "" Then
                    Else
                        MAIL.Attachments.Add(New Attachment(txtfile.Text))
                    End If

                    SMTP.Send(MAIL)
                    ' The timer starts only after Send returns without throwing, so the later
                    ' "sent" message follows a completed send.
                    Timer1.Start()
                    Finally
                        MAIL.Dispose()
                        SMTP.Dispose()
                    End Try
                End If
            Catch ex As Exception
                MsgBox("Server is Busy!, Please ty again later")
            End Try
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Starting from 0, five ticks give 20, 40, 60, 80 and 100, and the fifth one stops the
            ' timer.
            ProgressBar1.Increment(20)
            If ProgressBar1.Value = 100 Then
                Timer1.Stop()
                MsgBox("Email was Sent")
                ' The reset lets the next send count from zero again, and the cleared fields force
                ' new input before resending.
                ProgressBar1.Value = 0
                txtfile.Text = ""
                txtMsg.Text = ""
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Exitbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exitbtn.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkSender_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Nine steps, from 0.9 down to 0.1 at 50 ms each, block the UI thread for about 0.45 s
            ' before the form closes.
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch
        End Try
    End Sub

    Private Sub LinkSender_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' AllowTransparency lets Opacity take effect, and starting at 0 keeps the form
            ' invisible until the fade-in in Shown.
            Me.AllowTransparency = True
            Me.Opacity = 0
            Me.Size = New Size(364, 203)
        Catch
        End Try
    End Sub

    Private Sub LinkSender_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Opacity rises in tenths, at least 11 steps of 100 ms, so the fade-in holds the UI
            ' thread for over a second.
            For i As Double = 0 To 1.1 Step 0.1
                ' Double steps accumulate rounding, so the last value may slightly exceed 1, and
                ' Form.Opacity caps it at 1.
                Me.Opacity = i
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
        Catch
        End Try
    End Sub

    Private Sub anadirEnlace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anadirEnlace.Click
        Try
            If anadirUnEnlace.Text = "" Then
                MsgBox("Add a Temporary News link" & Chr(13) & "Añadir Temporeramente un enlace de Noticias", MsgBoxStyle.Information, "Clic")
            Else
                ' The count label receives Items.Count converted to text, so it tracks each
                ' appended link.
                PlayerControl.SenderGroupBoxF.Items.Add(anadirUnEnlace.Text)
                PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
                ' The same text that was stored in the list is handed to Navigate unchanged.
                CreatePic5.WebBrowser1.Navigate(anadirUnEnlace.Text)
                MsgBox("Added" & Chr(13) & "Añadido", MsgBoxStyle.Information, "Clic")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ClearAddedLinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAddedLinks.Click
        Try
            ' The guard reads anadirEnlace.Text, and the reset below runs only when that is
            ' non-empty.
            If anadirEnlace.Text = "" Then
                MsgBox("Enter a Page" & Chr(13) & "Entrar una Página", MsgBoxStyle.Information, "Clic")
            Else
                ' Clearing first means every link added through anadirEnlace is dropped, leaving
                ' exactly the 19 defaults below, so the label then shows 19.
                PlayerControl.SenderGroupBoxF.Items.Clear()
                PlayerControl.SenderGroupBoxF.Items.Add("news.yahoo.com")
                PlayerControl.SenderGroupBoxF.Items.Add("news.google.com")
                PlayerControl.SenderGroupBoxF.Items.Add("huffingtonpost.com")
                PlayerControl.SenderGroupBoxF.Items.Add("cnn.com")
                PlayerControl.SenderGroupBoxF.Items.Add("nytimes.com")
                PlayerControl.SenderGroupBoxF.Items.Add("foxnews.com")
                PlayerControl.SenderGroupBoxF.Items.Add("nbcnews.com")
                PlayerControl.SenderGroupBoxF.Items.Add("washingtonpost.com")
                PlayerControl.SenderGroupBoxF.Items.Add("theguardian.com")
                PlayerControl.SenderGroupBoxF.Items.Add("wsj.com")
                PlayerControl.SenderGroupBoxF.Items.Add("abcnews.go.com")
                PlayerControl.SenderGroupBoxF.Items.Add("bbc.com/news/")
                PlayerControl.SenderGroupBoxF.Items.Add("usatoday.com")
                PlayerControl.SenderGroupBoxF.Items.Add("latimes.com")
                PlayerControl.SenderGroupBoxF.Items.Add("elnuevodia.com")
                PlayerControl.SenderGroupBoxF.Items.Add("elvocero.com")
                PlayerControl.SenderGroupBoxF.Items.Add("primerahora.com")
                PlayerControl.SenderGroupBoxF.Items.Add("msn.com/en-us/news")
                PlayerControl.SenderGroupBoxF.Items.Add("msn.com/en-us/noticias")
                PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
                MsgBox("Erased" & Chr(13) & "Borrado", MsgBoxStyle.Information, "Clic")
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
