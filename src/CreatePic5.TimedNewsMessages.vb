Option Compare Text
Imports System.IO
Imports System.Threading.Thread
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    Private Sub Timer17_Tick(sender As Object, e As EventArgs) Handles Timer17.Tick
        Try
            Dim client As New Net.WebClient
            Dim rInt As Integer
            Dim userKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
            Dim timing As String = client.DownloadString("https://downloads.example/files/ULink/Body/Message2Timing.txt")
            If timing.Contains(userKey) Then
            Else
                Me.Timer17.Interval = CInt(timing)
            End If

            Dim randomizer As New Random()
            rInt = randomizer.Next(1, 31)

            If rInt = 1 Then
                Dim permitClient As New Net.WebClient
                Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                If permitList.Contains(loginKey) Then
                    Exit Sub
                Else
                    If WebPreviewDisplay.Visible = True Then Exit Sub
                    My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                    My.Forms.UserMessage.Show()
                End If
                Exit Sub
            ElseIf rInt = 2 Then
                Dim permitClient As New Net.WebClient
                Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                If permitList.Contains(loginKey) Then
                    Exit Sub
                Else
                    If WebPreviewDisplay.Visible = True Then Exit Sub
                    My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                    My.Forms.UserMessage.Show()
                End If
                Exit Sub
            ElseIf rInt = 3 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        My.Forms.UserMessage2.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 4 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 5 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        My.Forms.UserMessage2.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 6 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 7 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 8 Then
                Try
                    Dim linkClient As New Net.WebClient
                    Dim linkText As String = linkClient.DownloadString("https://downloads.example/files/ULink/BODY/ULink.txt")
                    If linkText = "" Then Exit Sub
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                    Else
                        Try
                            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://downloads.example/files/ULink/BODY/ULink.txt")
                            Dim response As System.Net.HttpWebResponse = request.GetResponse()
                            Dim sr As New StreamReader(response.GetResponseStream())
                            Dim newstext As String = sr.ReadToEnd
                            If newstext.ToString = "" Then Exit Try
                            My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & newstext.ToString
                            My.Forms.UserMessage.Show()
                        Catch ex As Exception
                        End Try
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 9 Then
                Try
                    Dim linkClient As New Net.WebClient
                    Dim linkText As String = linkClient.DownloadString("https://downloads.example/files/ULink/BODY/ULink.txt")
                    If linkText = "" Then Exit Sub
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                    Else
                        Try
                            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://downloads.example/files/ULink/BODY/ULink2.txt")
                            Dim response As System.Net.HttpWebResponse = request.GetResponse()
                            Dim sr As New StreamReader(response.GetResponseStream())
                            Dim newstext As String = sr.ReadToEnd
                            If newstext.ToString = "" Then Exit Try
                            My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & newstext.ToString
                            My.Forms.UserMessage.Show()
                        Catch ex As Exception
                        End Try
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 10 Then
                Try
                    Dim linkClient As New Net.WebClient
                    Dim linkText As String = linkClient.DownloadString("https://downloads.example/files/ULink/BODY/ULink.txt")
                    If linkText = "" Then Exit Sub
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                    Else
                        Try
                            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://downloads.example/files/ULink/BODY/ULink3.txt")
                            Dim response As System.Net.HttpWebResponse = request.GetResponse()
                            Dim sr As New StreamReader(response.GetResponseStream())
                            Dim newstext As String = sr.ReadToEnd
                            If newstext.ToString = "" Then Exit Try
                            My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & newstext.ToString
                            My.Forms.UserMessage.Show()
                        Catch ex As Exception
                        End Try
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 11 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 12 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        My.Forms.UserMessage2.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 13 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 14 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 15 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 16 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 17 Then
                Try
                    Dim linkClient As New Net.WebClient
                    Dim linkText As String = linkClient.DownloadString("https://downloads.example/files/ULink/BODY/ULink.txt")
                    If linkText = "" Then Exit Sub
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                    Else
                        Try
                            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://downloads.example/files/ULink/BODY/ULink.txt")
                            Dim response As System.Net.HttpWebResponse = request.GetResponse()
                            Dim sr As New StreamReader(response.GetResponseStream())
                            Dim newstext As String = sr.ReadToEnd
                            If newstext.ToString = "" Then Exit Try
                            My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & newstext.ToString
                            My.Forms.UserMessage.Show()
                        Catch ex As Exception
                        End Try
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 18 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        My.Forms.UserMessage2.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 19 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 20 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 21 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 22 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 23 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 24 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        My.Forms.UserMessage2.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 25 Then
                Try
                    Dim linkClient As New Net.WebClient
                    Dim linkText As String = linkClient.DownloadString("https://downloads.example/files/ULink/BODY/ULink.txt")
                    If linkText = "" Then Exit Sub
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                    Else
                        Try
                            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://downloads.example/files/ULink/BODY/ULink4.txt")
                            Dim response As System.Net.HttpWebResponse = request.GetResponse()
                            Dim sr As New StreamReader(response.GetResponseStream())
                            Dim newstext As String = sr.ReadToEnd
                            If newstext.ToString = "" Then Exit Try
                            My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & newstext.ToString
                            My.Forms.UserMessage.Show()
                        Catch ex As Exception
                        End Try
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 26 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 27 Then
                Try
                    Dim linkClient As New Net.WebClient
                    Dim linkText As String = linkClient.DownloadString("https://downloads.example/files/ULink/BODY/ULink.txt")
                    If linkText = "" Then Exit Sub
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                    Else
                        Try
                            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://downloads.example/files/ULink/BODY/ULink5.txt")
                            Dim response As System.Net.HttpWebResponse = request.GetResponse()
                            Dim sr As New StreamReader(response.GetResponseStream())
                            Dim newstext As String = sr.ReadToEnd
                            If newstext.ToString = "" Then Exit Try
                            My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & newstext.ToString
                            My.Forms.UserMessage.Show()
                        Catch ex As Exception
                        End Try
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 28 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        If WebPreviewDisplay.Visible = True Then Exit Sub
                        My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & CurrentWebPageDisp.Text
                        My.Forms.UserMessage.Show()
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 29 Then
                Try
                    Dim linkClient As New Net.WebClient
                    Dim linkText As String = linkClient.DownloadString("https://downloads.example/files/ULink/BODY/ULink.txt")
                    If linkText = "" Then Exit Sub
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                    Else
                        Try
                            Dim request As System.Net.HttpWebRequest = System.Net.HttpWebRequest.Create("https://downloads.example/files/ULink/BODY/ULink6.txt")
                            Dim response As System.Net.HttpWebResponse = request.GetResponse()
                            Dim sr As New StreamReader(response.GetResponseStream())
                            Dim newstext As String = sr.ReadToEnd
                            If newstext.ToString = "" Then Exit Try
                            My.Forms.UserMessage.ExtWebTimingMsg.Text = "" & newstext.ToString
                            My.Forms.UserMessage.Show()
                        Catch ex As Exception
                        End Try
                    End If
                    Exit Sub
                Catch
                End Try
            ElseIf rInt = 30 Then
                Try
                    Dim permitClient As New Net.WebClient
                    Dim loginKey As String = My.Forms.progressload.User.Text & ":" & My.Forms.progressload.Password.Text
                    Dim permitList As String = permitClient.DownloadString("https://downloads.example/files/ULink/Body/usersPermit.txt")
                    If permitList.Contains(loginKey) Then
                        Exit Sub
                    Else
                        My.Forms.UserMessage2.Show()
                    End If
                Catch
                End Try
            End If
        Catch
        End Try
    End Sub
End Class
