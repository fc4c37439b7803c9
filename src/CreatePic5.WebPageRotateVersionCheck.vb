Option Compare Text

Imports System
Imports System.IO
Imports System.Data.OleDb
Imports WMPLib
Imports AxWMPLib
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Diagnostics
Imports System.Drawing.Printing
Imports System.Net
Imports System.Net.NetworkInformation

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region "webpageone"

    ''' <summary>
    ''' Keeps changing the page addresses and captions that the countdown launcher reads, and runs a
    ''' cleanup call and an update check from timers. Every 30 seconds Timer247 picks one of 30
    ''' slots at random, copies a CreateText form's text into CurrentWebPageDisp and a RollingText
    ''' box, and relabels a RadioButton from a PlayerControl list selection. Six slots instead fetch
    ''' an address from a remote file, only for users absent from the permit list and while a player
    ''' control fills its container. Timer249 and Timer250 each call FlushMemory and stop. Timer251
    ''' checks a remote version file, then shows the Personal form or offers a download.
    ''' </summary>
    Private Sub Timer247_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer247.Tick
        Try
            ' The interval is reset to 30000 ms on every tick, so whatever interval was set before
            ' only governs the first tick; after that the rotation runs every 30 seconds.
            Timer247.Interval = 30000
            Dim Indexa As Integer
            Dim ar As New System.Random()
            ' Next(1, 31) excludes 31, so Indexa is 1 through 30 with equal chance. For example, a
            ' draw of 12 reuses CreateText1 as slot 1 does but relabels RadioButton12.
            Indexa = ar.Next(1, 31)
            If Indexa = 1 Then
                ' The address boxes are written before the caption. If the PlayerControl list has
                ' no selection, SelectedItem is Nothing and ToString throws; the outer Catch then
                ' ends the tick, but the two text boxes keep their new values.
                CurrentWebPageDisp.Text = CreateText1.Text1.Text
                RollingText1.Text = CreateText1.Text1.Text
                RadioButton1.Text = PlayerControl.SenderListBox.SelectedItem.ToString
            ElseIf Indexa = 2 Then
                CurrentWebPageDisp.Text = CreateText2.Text1.Text
                RollingText2.Text = CreateText2.Text1.Text
                RadioButton2.Text = PlayerControl.SenderGroupBoxA.SelectedItem.ToString
            ElseIf Indexa = 3 Then
                CurrentWebPageDisp.Text = CreateText3.Text1.Text
                RollingText3.Text = CreateText3.Text1.Text
                RadioButton3.Text = PlayerControl.SenderGroupBoxb.SelectedItem.ToString
            ElseIf Indexa = 4 Then
                CurrentWebPageDisp.Text = CreateText4.Text1.Text
                RollingText4.Text = CreateText4.Text1.Text
                RadioButton4.Text = PlayerControl.SenderGroupBoxc.SelectedItem.ToString
            ElseIf Indexa = 5 Then
                CurrentWebPageDisp.Text = CreateText5.Text1.Text
                RollingText5.Text = CreateText5.Text1.Text
                RadioButton5.Text = PlayerControl.SenderGroupBoxd.SelectedItem.ToString
            ElseIf Indexa = 6 Then
                CurrentWebPageDisp.Text = CreateText6.Text1.Text
                RollingText6.Text = CreateText6.Text1.Text
                RadioButton6.Text = PlayerControl.SenderGroupBoxE.SelectedItem.ToString
            ElseIf Indexa = 7 Then
                CurrentWebPageDisp.Text = CreateText7.Text1.Text
                RollingText7.Text = CreateText7.Text1.Text
                RadioButton7.Text = PlayerControl.SenderGroupBoxF.SelectedItem.ToString
            ElseIf Indexa = 8 Then
                ' Slots 8, 9, 10, 28, 29 and 30 share one pattern. They download the permit list
                ' and change nothing for a user whose pair appears in it. Otherwise, when any of
                ' the four cmplayer controls is docked Fill and a network is reported, they
                ' replace CurrentWebPageDisp with the text of a slot-specific remote file.
                Try
                    Dim webbyclient As New System.Net.WebClient()
                    ' The pair is built the same way as in the click handler, so one permit entry
                    ' matches in both places. The test is a substring search over the whole
                    ' downloaded text.
                    Dim username As String = progressload.User.Text & ":" & progressload.Password.Text
                    Dim dordarixPermitt = webbyclient.DownloadString("https://updates.example/ULink/Body/usersPermit.txt")
                    If dordarixPermitt.Contains(username) Then

                    Else
                        ' Or evaluates all four Dock comparisons, and a single filled player is
                        ' enough to allow the remote address.
                        If cmplayer1.Dock = DockStyle.Fill Or cmplayer2.Dock = DockStyle.Fill Or cmplayer3.Dock = DockStyle.Fill Or cmplayer4.Dock = DockStyle.Fill Then
                            ' GetIsNetworkAvailable only reports that some network interface is
                            ' up, not that the server answers. The request below can still fail
                            ' and fall to the Catch.
                            If NetworkInterface.GetIsNetworkAvailable Then
                                Try
                                    Dim Bodyreq As HttpWebRequest
                                    Dim Bodyres As HttpWebResponse
                                    Dim reader As StreamReader
                                    Bodyreq = HttpWebRequest.Create("https://updates.example/ULink/BODY/ULink.txt")
                                    ' GetResponse throws a WebException on an HTTP error status or
                                    ' a timeout, so a missing remote file lands in the Catch
                                    ' fallback rather than producing an empty body.
                                    Bodyres = Bodyreq.GetResponse()
                                    reader = New StreamReader(Bodyres.GetResponseStream())
                                    Dim body As String
                                    body = reader.ReadToEnd()
                                    reader.Close()
                                    Bodyres.Close()
                                    ' An empty body leaves CurrentWebPageDisp, RollingText8 and
                                    ' RadioButton8 unchanged for this tick.
                                    If body.ToString = "" Then
                                    Else
                                        CurrentWebPageDisp.Text = body.ToString
                                        RollingText8.Text = CreateText8.Text1.Text
                                        RadioButton8.Text = PlayerControl.SenderGroupBoxG.SelectedItem.ToString
                                    End If
                                Catch ex As Exception
                                    ' On any request failure a local address from CreateText1 is
                                    ' displayed instead. The rolling box and the caption are set
                                    ' exactly as on success.
                                    CurrentWebPageDisp.Text = CreateText1.Text1.Text
                                    RollingText8.Text = CreateText8.Text1.Text
                                    RadioButton8.Text = PlayerControl.SenderGroupBoxG.SelectedItem.ToString
                                End Try
                            End If
                        End If
                    End If
                Catch
                End Try
            ElseIf Indexa = 9 Then
                Try
                    Dim webbyclient As New System.Net.WebClient()
                    Dim username As String = progressload.User.Text & ":" & progressload.Password.Text
                    Dim dordarixPermitt = webbyclient.DownloadString("https://updates.example/ULink/Body/usersPermit.txt")
                    If dordarixPermitt.Contains(username) Then

                    Else
                        If cmplayer1.Dock = DockStyle.Fill Or cmplayer2.Dock = DockStyle.Fill Or cmplayer3.Dock = DockStyle.Fill Or cmplayer4.Dock = DockStyle.Fill Then
                            Try
                                If cmplayer1.Dock = DockStyle.Fill Or cmplayer2.Dock = DockStyle.Fill Or cmplayer3.Dock = DockStyle.Fill Or cmplayer4.Dock = DockStyle.Fill Then
                                    If NetworkInterface.GetIsNetworkAvailable Then
                                        Try
                                            Dim Bodyreq As HttpWebRequest
                                            Dim Bodyres As HttpWebResponse
                                            Dim reader As StreamReader
                                            ' Slot 9 reads its own remote file. RollingText1 is
                                            ' refreshed from CreateText1 whether the request
                                            ' succeeds or fails, and on failure the display falls
                                            ' back to CreateText2's text.
                                            Bodyreq = HttpWebRequest.Create("https://updates.example/ULink/BODY/ULink2.txt")
                                            Bodyres = Bodyreq.GetResponse()
                                            reader = New StreamReader(Bodyres.GetResponseStream())
                                            Dim body As String
                                            body = reader.ReadToEnd()
                                            reader.Close()
                                            Bodyres.Close()
                                            If body.ToString = "" Then
                                            Else
                                                CurrentWebPageDisp.Text = body.ToString
                                                RollingText1.Text = CreateText1.Text1.Text
                                                RadioButton9.Text = PlayerControl.SenderGroupBoxH.SelectedItem.ToString
                                            End If
                                        Catch ex As Exception
                                            CurrentWebPageDisp.Text = CreateText2.Text1.Text
                                            RollingText1.Text = CreateText1.Text1.Text
                                            RadioButton9.Text = PlayerControl.SenderGroupBoxH.SelectedItem.ToString
                                        End Try
                                    End If
                                End If
                            Catch
                            End Try
                        End If
                    End If
                Catch
                End Try
            ElseIf Indexa = 10 Then
                Try
                    Dim webbyclient As New System.Net.WebClient()
                    Dim username As String = progressload.User.Text & ":" & progressload.Password.Text
                    Dim dordarixPermitt = webbyclient.DownloadString("https://updates.example/ULink/Body/usersPermit.txt")
                    If dordarixPermitt.Contains(username) Then

                    Else
                        If cmplayer1.Dock = DockStyle.Fill Or cmplayer2.Dock = DockStyle.Fill Or cmplayer3.Dock = DockStyle.Fill Or cmplayer4.Dock = DockStyle.Fill Then
                            If NetworkInterface.GetIsNetworkAvailable Then
                                Try
                                    Dim Bodyreq As HttpWebRequest
                                    Dim Bodyres As HttpWebResponse
                                    Dim reader As StreamReader
                                    ' Slot 10 fills RollingText4 from CreateText4 and labels
                                    ' RadioButton10 on both outcomes. On failure the display falls
                                    ' back to CreateText3's text.
                                    Bodyreq = HttpWebRequest.Create("https://updates.example/ULink/BODY/ULink3.txt")
                                    Bodyres = Bodyreq.GetResponse()
                                    reader = New StreamReader(Bodyres.GetResponseStream())
                                    Dim body As String
                                    body = reader.ReadToEnd()
                                    reader.Close()
                                    Bodyres.Close()
                                    If body.ToString = "" Then
                                    Else
                                        CurrentWebPageDisp.Text = body.ToString
                                        RollingText4.Text = CreateText4.Text1.Text
                                        RadioButton10.Text = PlayerControl.SenderGroupBoxi.SelectedItem.ToString
                                    End If
                                Catch ex As Exception
                                    CurrentWebPageDisp.Text = CreateText3.Text1.Text
                                    RollingText4.Text = CreateText4.Text1.Text
                                    RadioButton10.Text = PlayerControl.SenderGroupBoxi.SelectedItem.ToString
                                End Try
                            End If
                        End If
                    End If
                Catch
                End Try
            ElseIf Indexa = 11 Then
                ' Slots 11 through 27 only copy local texts. Slot 18 displays CreateText7's
                ' address but refreshes RollingText8 from CreateText8, so both 18 and 19 update
                ' RollingText8.
                CurrentWebPageDisp.Text = CreateText8.Text1.Text
                RollingText8.Text = CreateText8.Text1.Text
                RadioButton11.Text = PlayerControl.SenderGroupBoxj.SelectedItem.ToString
            ElseIf Indexa = 12 Then
                CurrentWebPageDisp.Text = CreateText1.Text1.Text
                RollingText1.Text = CreateText1.Text1.Text
                RadioButton12.Text = PlayerControl.SenderGroupBoxk.SelectedItem.ToString
            ElseIf Indexa = 13 Then
                CurrentWebPageDisp.Text = CreateText2.Text1.Text
                RollingText2.Text = CreateText2.Text1.Text
                RadioButton13.Text = PlayerControl.SenderGroupBoxl.SelectedItem.ToString
            ElseIf Indexa = 14 Then
                CurrentWebPageDisp.Text = CreateText3.Text1.Text
                RollingText3.Text = CreateText3.Text1.Text
                RadioButton14.Text = PlayerControl.SenderGroupBoxm.SelectedItem.ToString
            ElseIf Indexa = 15 Then
                CurrentWebPageDisp.Text = CreateText4.Text1.Text
                RollingText4.Text = CreateText4.Text1.Text
                RadioButton15.Text = PlayerControl.SenderGroupBoxn.SelectedItem.ToString
            ElseIf Indexa = 16 Then
                CurrentWebPageDisp.Text = CreateText5.Text1.Text
                RollingText5.Text = CreateText5.Text1.Text
                RadioButton16.Text = PlayerControl.SenderGroupBoxo.SelectedItem.ToString
            ElseIf Indexa = 17 Then
                CurrentWebPageDisp.Text = CreateText6.Text1.Text
                RollingText6.Text = CreateText6.Text1.Text
                RadioButton17.Text = PlayerControl.SenderGroupBoxp.SelectedItem.ToString
            ElseIf Indexa = 18 Then
                CurrentWebPageDisp.Text = CreateText7.Text1.Text
                RollingText8.Text = CreateText8.Text1.Text
                RadioButton18.Text = PlayerControl.SenderGroupBoxq.SelectedItem.ToString
            ElseIf Indexa = 19 Then
                CurrentWebPageDisp.Text = CreateText8.Text1.Text
                RollingText8.Text = CreateText8.Text1.Text
                RadioButton19.Text = PlayerControl.SenderGroupBoxr.SelectedItem.ToString
            ElseIf Indexa = 20 Then
                CurrentWebPageDisp.Text = CreateText1.Text1.Text
                RollingText1.Text = CreateText1.Text1.Text
                RadioButton20.Text = PlayerControl.SenderGroupBoxs.SelectedItem.ToString
            ElseIf Indexa = 21 Then
                CurrentWebPageDisp.Text = CreateText2.Text1.Text
                RollingText2.Text = CreateText2.Text1.Text
                ' From slot 21 onward, captions come from PlayerControl's ListBox6 to ListBox12
                ' instead of the SenderGroupBox lists, with the same behavior when nothing is
                ' selected.
                RadioButton21.Text = PlayerControl.ListBox6.SelectedItem.ToString
            ElseIf Indexa = 22 Then
                CurrentWebPageDisp.Text = CreateText3.Text1.Text
                RollingText3.Text = CreateText3.Text1.Text
                RadioButton22.Text = PlayerControl.ListBox7.SelectedItem.ToString
            ElseIf Indexa = 23 Then
                CurrentWebPageDisp.Text = CreateText4.Text1.Text
                RollingText4.Text = CreateText4.Text1.Text
                RadioButton23.Text = PlayerControl.ListBox8.SelectedItem.ToString
            ElseIf Indexa = 24 Then
                CurrentWebPageDisp.Text = CreateText5.Text1.Text
                RollingText5.Text = CreateText5.Text1.Text
                RadioButton24.Text = PlayerControl.ListBox9.SelectedItem.ToString
            ElseIf Indexa = 25 Then
                CurrentWebPageDisp.Text = CreateText6.Text1.Text
                RollingText6.Text = CreateText6.Text1.Text
                RadioButton25.Text = PlayerControl.ListBox10.SelectedItem.ToString
            ElseIf Indexa = 26 Then
                CurrentWebPageDisp.Text = CreateText7.Text1.Text
                RollingText7.Text = CreateText7.Text1.Text
                RadioButton26.Text = PlayerControl.ListBox11.SelectedItem.ToString
            ElseIf Indexa = 27 Then
                CurrentWebPageDisp.Text = CreateText8.Text1.Text
                RollingText8.Text = CreateText8.Text1.Text
                RadioButton27.Text = PlayerControl.ListBox12.SelectedItem.ToString
            ElseIf Indexa = 28 Then
                Try
                    Dim webbyclient As New System.Net.WebClient()
                    Dim username As String = progressload.User.Text & ":" & progressload.Password.Text
                    Dim dordarixPermitt = webbyclient.DownloadString("https://updates.example/ULink/Body/usersPermit.txt")
                    If dordarixPermitt.Contains(username) Then

                    Else
                        If cmplayer1.Dock = DockStyle.Fill Or cmplayer2.Dock = DockStyle.Fill Or cmplayer3.Dock = DockStyle.Fill Or cmplayer4.Dock = DockStyle.Fill Then
                            If NetworkInterface.GetIsNetworkAvailable Then
                                Try
                                    Dim Bodyreq As HttpWebRequest
                                    Dim Bodyres As HttpWebResponse
                                    Dim reader As StreamReader
                                    ' Slot 28 reads another remote file. On failure it falls back
                                    ' to CreateText1 for the display, and RollingText1 is
                                    ' refreshed from CreateText1 either way.
                                    Bodyreq = HttpWebRequest.Create("https://updates.example/ULink/BODY/ULink4.txt")
                                    Bodyres = Bodyreq.GetResponse()
                                    reader = New StreamReader(Bodyres.GetResponseStream())
                                    Dim body As String
                                    body = reader.ReadToEnd()
                                    reader.Close()
                                    Bodyres.Close()
                                    If body.ToString = "" Then
                                    Else
                                        CurrentWebPageDisp.Text = body.ToString
                                        RollingText1.Text = CreateText1.Text1.Text
                                        RadioButton28.Text = PlayerControl.ListBox13.SelectedItem.ToString
                                    End If
                                Catch ex As Exception
                                    CurrentWebPageDisp.Text = CreateText1.Text1.Text
                                    RollingText1.Text = CreateText1.Text1.Text
                                    RadioButton28.Text = PlayerControl.ListBox13.SelectedItem.ToString
                                End Try
                            End If
                        End If
                    End If
                Catch
                End Try
            ElseIf Indexa = 29 Then
                Try
                    Dim webbyclient As New System.Net.WebClient()
                    Dim username As String = progressload.User.Text & ":" & progressload.Password.Text
                    Dim dordarixPermitt = webbyclient.DownloadString("https://updates.example/ULink/Body/usersPermit.txt")
                    If dordarixPermitt.Contains(username) Then

                    Else
                        If cmplayer1.Dock = DockStyle.Fill Or cmplayer2.Dock = DockStyle.Fill Or cmplayer3.Dock = DockStyle.Fill Or cmplayer4.Dock = DockStyle.Fill Then
                            If NetworkInterface.GetIsNetworkAvailable Then
                                Try
                                    Dim Bodyreq As HttpWebRequest
                                    Dim Bodyres As HttpWebResponse
                                    Dim reader As StreamReader
                                    Bodyreq = HttpWebRequest.Create("https://updates.example/ULink/BODY/ULink5.txt")
                                    Bodyres = Bodyreq.GetResponse()
                                    reader = New StreamReader(Bodyres.GetResponseStream())
                                    Dim body As String
                                    body = reader.ReadToEnd()
                                    reader.Close()
                                    Bodyres.Close()
                                    If body.ToString = "" Then
                                    Else
                                        CurrentWebPageDisp.Text = body.ToString
                                        ' Slot 29 fills RollingText1 from CreateText2, unlike
                                        ' slots 28 and 30, which use CreateText1.
                                        RollingText1.Text = CreateText2.Text1.Text
                                        RadioButton29.Text = PlayerControl.ListBox14.SelectedItem.ToString
                                    End If
                                Catch ex As Exception
                                    CurrentWebPageDisp.Text = CreateText1.Text1.Text
                                    RollingText1.Text = CreateText2.Text1.Text
                                    RadioButton29.Text = PlayerControl.ListBox14.SelectedItem.ToString
                                End Try
                            End If
                        End If
                    End If
                Catch
                End Try
            ElseIf Indexa = 30 Then
                Try
                    Dim webbyclient As New System.Net.WebClient()
                    Dim username As String = progressload.User.Text & ":" & progressload.Password.Text
                    Dim dordarixPermitt = webbyclient.DownloadString("https://updates.example/ULink/Body/usersPermit.txt")
                    If dordarixPermitt.Contains(username) Then
                        ' Exit Sub has the same effect as the empty branches in the other remote
                        ' slots, because nothing in this handler follows the If block.
                        Exit Sub
                    Else
                        If cmplayer1.Dock = DockStyle.Fill Or cmplayer2.Dock = DockStyle.Fill Or cmplayer3.Dock = DockStyle.Fill Or cmplayer4.Dock = DockStyle.Fill Then
                            If NetworkInterface.GetIsNetworkAvailable Then
                                Try
                                    Dim Bodyreq As HttpWebRequest
                                    Dim Bodyres As HttpWebResponse
                                    Dim reader As StreamReader
                                    Bodyreq = HttpWebRequest.Create("https://updates.example/ULink/BODY/ULink6.txt")
                                    Bodyres = Bodyreq.GetResponse()
                                    reader = New StreamReader(Bodyres.GetResponseStream())
                                    Dim body As String
                                    body = reader.ReadToEnd()
                                    reader.Close()
                                    Bodyres.Close()
                                    If body.ToString = "" Then
                                    Else
                                        CurrentWebPageDisp.Text = body.ToString
                                        RollingText1.Text = CreateText1.Text1.Text
                                        RadioButton30.Text = PlayerControl.ListBox15.SelectedItem.ToString
                                    End If
                                Catch ex As Exception
                                    CurrentWebPageDisp.Text = CreateText1.Text1.Text
                                    RollingText1.Text = CreateText1.Text1.Text
                                    RadioButton30.Text = PlayerControl.ListBox15.SelectedItem.ToString
                                End Try
                            End If
                        End If
                    End If
                Catch
                End Try
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer249_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer249.Tick
        Try
            ' Setting Interval to 180000 ms (three minutes) and then disabling the timer makes the
            ' handler run once. The new interval applies only when other code enables the timer
            ' again.
            Timer249.Interval = 180000
            Timer249.Enabled = False
            ' The timer is already off when FlushMemory runs, so an exception from it cannot cause
            ' a repeat, and the empty Catch hides it.
            FlushMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer250_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer250.Tick
        Try
            ' Disabling first means FlushMemory runs once per enable of Timer250, whatever
            ' interval that timer was given.
            Timer250.Enabled = False
            FlushMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer251_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer251.Tick
        Try
            ' Without a reported network, the check is given up for the session. The timer is
            ' disposed, and a restart message is written to RollingText, and also to FrontPage's
            ' RollingText if that form is visible.
            If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then
                Try
                    Dim reqVer As HttpWebRequest
                    Dim resVer As HttpWebResponse
                    Dim readerVer As StreamReader
                    ' A failure in the request or the read is swallowed without disposing the
                    ' timer, since the Dispose calls come later, so the check is tried again on
                    ' the next tick.
                    reqVer = HttpWebRequest.Create("https://updates.example/ULink/Body/ULinkVersion.txt")
                    resVer = reqVer.GetResponse()
                    readerVer = New StreamReader(resVer.GetResponseStream())
                    Dim bodyVer As String
                    bodyVer = readerVer.ReadToEnd()
                    readerVer.Close()
                    resVer.Close()
                    Dim VersionUFile As String
                    VersionUFile = "8.0.0.2"
                    If bodyVer.Contains(VersionUFile) Then
                        ' The timer is disposed before any window appears. Without this, a tick
                        ' arriving while the modal message box pumps messages could raise the
                        ' prompt a second time.
                        Timer251.Dispose()
                        Personal.Show()
                    Else
                        Timer251.Dispose()

                        If MessageBox.Show(
                                     "Newer version available!" & Char.ConvertFromUtf32(13) & "Would you like to download the newer version?" & Char.ConvertFromUtf32(13) & Char.ConvertFromUtf32(13) & "Hay una nueva versión disponible!" & Char.ConvertFromUtf32(13) & "¿Desea descargar la nueva versión?" _
                                     , "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                            ' Yes opens the download address in the browser and does not show the
                            ' Personal form. No shows the form as on the matching path; calling
                            ' Dispose again there is harmless because Dispose can be called
                            ' repeatedly.
                            Process.Start("https://updates.example/Downloads/dordaRix.zip")
                        Else
                            Timer251.Dispose()
                            Personal.Show()
                        End If
                    End If
                Catch ex As Exception
                End Try
            Else
                Timer251.Dispose()
                RollingText.Text = "Check your Internet or Network Connection Status & Restart dordaRix."
                ' FrontPage's copy of the message is written only while that form is visible.
                If FrontPage.Visible = True Then
                    FrontPage.RollingText.Text = "Check your Internet or Network Connection Status & Restart dordaRix."
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

End Class
