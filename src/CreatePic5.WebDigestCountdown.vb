Option Compare Text

Imports System
Imports Microsoft.VisualBasic
Imports System.Net
Imports System.Diagnostics
Imports System.Media

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gates a feature behind a sign-in and a downloaded permit list, then opens a web page after a
    ''' countdown. The click handler first checks that the progressload form's User and Password
    ''' boxes and the saved SignStatus setting all hold text. If any is empty, it offers a
    ''' subscription whose price is read from a remote text file. A user whose "user:password" pair
    ''' appears in the downloaded permit list gets a notice window, and Timer28 is enabled; anyone
    ''' else is offered sign-in or a subscription. Timer28 counts timercount3 down one step per tick
    ''' and, at zero, opens the CurrentWebPageDisp address or one of eight RollingText addresses in
    ''' the browser.
    ''' </summary>
    Private Sub RadioButton121_Click(sender As Object, e As EventArgs) Handles WebDigest.Click
        ' Every download below runs on the UI thread. Any exception, including a failed download,
        ' falls to the empty Catch at the end, which also skips the final unchecking of WebDigest.
        Try

            ' Or evaluates all three operands, and any one empty value sends the user down the
            ' subscription path. Under Visual Basic string equality a SignStatus of Nothing also
            ' compares equal to "".
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim SignWebClient As New WebClient()
                Dim ValueRequired As String = "$0.00"
                ' The downloaded text is inserted verbatim as the price in both the English and
                ' the Spanish halves of the prompt, so anything the file holds, including trailing
                ' line breaks, appears in the message.
                Dim ValueToCheck As String = SignWebClient.DownloadString("https://downloads.example/ULink/Body/MessageSubscription.txt")

                ' An empty price file counts as no offer being available, so only a contact
                ' message is shown and no subscription prompt follows.
                If ValueToCheck = "" Then
                    MsgBox("Please contact us at: http://www.selvedor.example")

                Else
                    ' The prompt is one message: English text, a blank line, then Spanish text,
                    ' with each line break made by Chr(13). Only a Yes answer leads to opening the
                    ' subscription site.
                    If MessageBox.Show("This feature is available for just a: " & ValueToCheck.ToString & " subscription plan.]" & Chr(13) & "Would you subscribe now?" & Chr(13) & Chr(13) & _
                                   "Esta opción está disponible por solo " & ValueToCheck.ToString & " al mes en un plan de subscripción." & Chr(13) & "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) _
                                   = System.Windows.Forms.DialogResult.Yes Then

                        ' Process.Start is given an http address, so the system's handler for web
                        ' addresses, normally the default browser, opens it.
                        System.Diagnostics.Process.Start("http://www.selvedor.example")

                    End If
                End If
            Else
                Dim SignWebClient As New WebClient()
                ' The credential key is the user name and password joined by a colon; for example,
                ' User "ann" and Password "x1" give "ann:x1". It is matched with String.Contains
                ' anywhere in the downloaded permit text. That search is ordinal and
                ' case-sensitive, and Option Compare Text does not change it.
                Dim result As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim result2 As String = SignWebClient.DownloadString("https://downloads.example/ULink/Body/usersPermit.txt")
                If result2.Contains(result) Then
                    Try
                        ' The notice is shown before Timer28 is enabled, so it is on screen during
                        ' the countdown. The Tick handler below then performs the actual page
                        ' launch.
                        UserMessage2.ExtWebTimingMsg2.Text = "A Web Page will load shortly." + Chr(13) + "Una Página del Internet subirá en breve."
                        UserMessage2.Show()
                        Timer28.Enabled = True
                    Catch ex As Exception
                        ' A failure while showing the notice or enabling the timer is dropped
                        ' here, and execution continues after this inner block, so the outer
                        ' handler still reaches the final WebDigest reset.
                        Exit Try
                    End Try

                Else

                    ' Yes brings up the sign-in form. No leads to the same price-driven
                    ' subscription offer as the path for users who are not signed in, but here it
                    ' is reached only when all three sign-in values are present and the pair is
                    ' missing from the permit list.
                    If MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " + Chr(13) +
                                       "Would you like to Sign in now?" + Chr(13) + Chr(13) +
                                       "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." + Chr(13) +
                                       "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        ' Show followed by setting WindowState to Normal restores the progressload
                        ' form if it had been minimized, so its sign-in fields become visible.
                        progressload.Show()
                        progressload.WindowState = FormWindowState.Normal
                        ' WebDigest is cleared on every path that finishes without an exception,
                        ' so the control behaves like a momentary button rather than a persistent
                        ' toggle.
                        WebDigest.Checked = False
                    Else
                        ' A fresh WebClient downloads the same price file again. This branch ends
                        ' like the path for users who are not signed in, but it also clears
                        ' WebDigest itself.
                        Dim SignWebClient2 As New WebClient()
                        Dim ValueRequired As String = "$0.00"
                        Dim ValueToCheck As String = SignWebClient2.DownloadString("https://downloads.example/ULink/Body/MessageSubscription.txt")

                        If ValueToCheck = "" Then
                            MsgBox("Please contact us at: http://www.selvedor.example")
                            WebDigest.Checked = False
                        Else
                            If MessageBox.Show("This feature is available for just a: [" & ValueToCheck.ToString & " subscription plan. ]" & Chr(13) & "Would you like to subscribe now?" & Chr(13) & Chr(13) & _
                                           "Esta opción está disponible por solo [" & ValueToCheck.ToString & " al mes en un plan de subscripción. ]" & Chr(13) & "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) _
                                           = System.Windows.Forms.DialogResult.Yes Then

                                System.Diagnostics.Process.Start("http://www.selvedor.example")
                            End If

                        End If

                        WebDigest.Checked = False

                    End If

                End If
            End If

            ' This reset runs after every branch above, even where an inner branch has already
            ' cleared the checkbox.
            WebDigest.Checked = False

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Works as a countdown. Each tick with timercount3 above zero only decrements it; the tick
    ''' that finds zero stops the timer, reloads the counter to 10 and opens a page. Once the
    ''' counter holds 10, the page opens on the eleventh tick after the timer is enabled: ten
    ''' decrements, then the zero tick.
    ''' </summary>
    Private Sub Timer28_Tick(sender As System.Object, e As System.EventArgs) Handles Timer28.Tick
        Try


            ' The counter is reloaded before the launch is attempted, so the next time the click
            ' handler enables the timer it starts a full count, even if opening the page fails.
            If timercount3 = 0 Then
                Timer28.Enabled = False
                timercount3 = 10

                Try

                    ' CurrentWebPageDisp is used when any listed suffix appears as a plain
                    ' substring anywhere in its text. So "shop.example.com/page" matches through
                    ' both ".co" and ".com", and "news.cat" would match through ".ca". Only when
                    ' nothing matches does the code fall back to a randomly chosen RollingText
                    ' box.
                    If CurrentWebPageDisp.Text.Contains(".gov") Or
                        (CurrentWebPageDisp.Text).Contains(".int") Or
                        (CurrentWebPageDisp.Text).Contains(".mobi") Or
                        (CurrentWebPageDisp.Text).Contains(".ca") Or
                        (CurrentWebPageDisp.Text).Contains(".es") Or
                                       (CurrentWebPageDisp.Text).Contains(".tel") Or
                                       (CurrentWebPageDisp.Text).Contains(".biz") Or
                                       (CurrentWebPageDisp.Text).Contains(".us") Or
                                       (CurrentWebPageDisp.Text).Contains(".me") Or
                                        (CurrentWebPageDisp.Text).Contains(".co") Or
                                        (CurrentWebPageDisp.Text).Contains(".edu") Or
                                         (CurrentWebPageDisp.Text).Contains(".com") Or
                                       (CurrentWebPageDisp.Text).Contains(".org") Or
                                       (CurrentWebPageDisp.Text).Contains(".net") Or
                                       (CurrentWebPageDisp.Text).Contains(".tv") Or
                                       (CurrentWebPageDisp.Text).Contains(".info") Then
                        Process.Start("http://" + CurrentWebPageDisp.Text)
                    Else
                        Dim strRandom As Integer
                        ' A new Random, seeded from the clock, is made on each countdown
                        ' completion. Next(1, 9) excludes its upper bound, so strRandom is 1
                        ' through 8, one value per RollingText box.
                        Dim randomnumber As New System.Random

                        strRandom = randomnumber.Next(1, 9)

                        ' Each of the eight branches applies the same suffix test to its own
                        ' RollingText box. If that box holds no matching address, the branch opens
                        ' its own fixed search site instead, so every branch attempts some launch.
                        If strRandom = 1 Then
                            If RollingText1.Text.Contains(".gov") Or
                                                              RollingText1.Text.Contains(".int") Or
                                                              RollingText1.Text.Contains(".mobi") Or
                                                              RollingText1.Text.Contains(".ca") Or
                                                              RollingText1.Text.Contains(".es") Or
                                                                RollingText1.Text.Contains(".tel") Or
                                                                RollingText1.Text.Contains(".biz") Or
                                                                RollingText1.Text.Contains(".us") Or
                                                                RollingText1.Text.Contains(".me") Or
                                                                 RollingText1.Text.Contains(".co") Or
                                                                 RollingText1.Text.Contains(".edu") Or
                                                                  RollingText1.Text.Contains(".com") Or
                                                                RollingText1.Text.Contains(".org") Or
                                                                RollingText1.Text.Contains(".net") Or
                                                                RollingText1.Text.Contains(".tv") Or
                                                                RollingText1.Text.Contains(".info") Then

                                Process.Start("http://" + RollingText1.Text)
                            Else
                                Process.Start("http://www.google.com")
                            End If

                        ElseIf strRandom = 2 Then
                            If RollingText2.Text.Contains(".gov") Or
                                                              RollingText2.Text.Contains(".int") Or
                                                              RollingText2.Text.Contains(".mobi") Or
                                                              RollingText2.Text.Contains(".ca") Or
                                                              RollingText2.Text.Contains(".es") Or
                                                                RollingText2.Text.Contains(".tel") Or
                                                                RollingText2.Text.Contains(".biz") Or
                                                                RollingText2.Text.Contains(".us") Or
                                                                RollingText2.Text.Contains(".me") Or
                                                                 RollingText2.Text.Contains(".co") Or
                                                                 RollingText2.Text.Contains(".edu") Or
                                                                  RollingText2.Text.Contains(".com") Or
                                                                RollingText2.Text.Contains(".org") Or
                                                                RollingText2.Text.Contains(".net") Or
                                                                RollingText2.Text.Contains(".tv") Or
                                                                RollingText2.Text.Contains(".info") Then

                                Process.Start("http://" + RollingText2.Text)
                            Else
                                Process.Start("http://www.bing.com")
                            End If

                        ElseIf strRandom = 3 Then
                            If RollingText3.Text.Contains(".gov") Or
                                                              RollingText3.Text.Contains(".int") Or
                                                              RollingText3.Text.Contains(".mobi") Or
                                                              RollingText3.Text.Contains(".ca") Or
                                                              RollingText3.Text.Contains(".es") Or
                                                                RollingText3.Text.Contains(".tel") Or
                                                                RollingText3.Text.Contains(".biz") Or
                                                                RollingText3.Text.Contains(".us") Or
                                                                RollingText3.Text.Contains(".me") Or
                                                                 RollingText3.Text.Contains(".co") Or
                                                                 RollingText3.Text.Contains(".edu") Or
                                                                  RollingText3.Text.Contains(".com") Or
                                                                RollingText3.Text.Contains(".org") Or
                                                                RollingText3.Text.Contains(".net") Or
                                                                RollingText3.Text.Contains(".tv") Or
                                                                RollingText3.Text.Contains(".info") Then

                                Process.Start("http://" + RollingText3.Text)
                            Else
                                Process.Start("http://www.dogpile.com")
                            End If

                        ElseIf strRandom = 4 Then
                            If RollingText4.Text.Contains(".gov") Or
                                                              RollingText4.Text.Contains(".int") Or
                                                              RollingText4.Text.Contains(".mobi") Or
                                                              RollingText4.Text.Contains(".ca") Or
                                                              RollingText4.Text.Contains(".es") Or
                                                                RollingText4.Text.Contains(".tel") Or
                                                                RollingText4.Text.Contains(".biz") Or
                                                                RollingText4.Text.Contains(".us") Or
                                                                RollingText4.Text.Contains(".me") Or
                                                                 RollingText4.Text.Contains(".co") Or
                                                                 RollingText4.Text.Contains(".edu") Or
                                                                  RollingText4.Text.Contains(".com") Or
                                                                RollingText4.Text.Contains(".org") Or
                                                                RollingText4.Text.Contains(".net") Or
                                                                RollingText4.Text.Contains(".tv") Or
                                                                RollingText4.Text.Contains(".info") Then

                                Process.Start("http://" + RollingText4.Text)
                            Else
                                Process.Start("http://www.duckduckgo.com")
                            End If

                        ElseIf strRandom = 5 Then
                            If RollingText5.Text.Contains(".gov") Or
                                                              RollingText5.Text.Contains(".int") Or
                                                              RollingText5.Text.Contains(".mobi") Or
                                                              RollingText5.Text.Contains(".ca") Or
                                                              RollingText5.Text.Contains(".es") Or
                                                                RollingText5.Text.Contains(".tel") Or
                                                                RollingText5.Text.Contains(".biz") Or
                                                                RollingText5.Text.Contains(".us") Or
                                                                RollingText5.Text.Contains(".me") Or
                                                                 RollingText5.Text.Contains(".co") Or
                                                                 RollingText5.Text.Contains(".edu") Or
                                                                  RollingText5.Text.Contains(".com") Or
                                                                RollingText5.Text.Contains(".org") Or
                                                                RollingText5.Text.Contains(".net") Or
                                                                RollingText5.Text.Contains(".tv") Or
                                                                RollingText5.Text.Contains(".info") Then

                                Process.Start("http://" + RollingText5.Text)
                            Else
                                Process.Start("http://www.lycos.com")
                            End If

                        ElseIf strRandom = 6 Then
                            If RollingText6.Text.Contains(".gov") Or
                                                              RollingText6.Text.Contains(".int") Or
                                                              RollingText6.Text.Contains(".mobi") Or
                                                              RollingText6.Text.Contains(".ca") Or
                                                              RollingText6.Text.Contains(".es") Or
                                                                RollingText6.Text.Contains(".tel") Or
                                                                RollingText6.Text.Contains(".biz") Or
                                                                RollingText6.Text.Contains(".us") Or
                                                                RollingText6.Text.Contains(".me") Or
                                                                 RollingText6.Text.Contains(".co") Or
                                                                 RollingText6.Text.Contains(".edu") Or
                                                                  RollingText6.Text.Contains(".com") Or
                                                                RollingText6.Text.Contains(".org") Or
                                                                RollingText6.Text.Contains(".net") Or
                                                                RollingText6.Text.Contains(".tv") Or
                                                                RollingText6.Text.Contains(".info") Then

                                Process.Start("http://" + RollingText6.Text)
                            Else
                                Process.Start("http://www.search.yahoo.com")
                            End If

                        ElseIf strRandom = 7 Then
                            If RollingText7.Text.Contains(".gov") Or
                                                              RollingText7.Text.Contains(".int") Or
                                                              RollingText7.Text.Contains(".mobi") Or
                                                              RollingText7.Text.Contains(".ca") Or
                                                              RollingText7.Text.Contains(".es") Or
                                                                RollingText7.Text.Contains(".tel") Or
                                                                RollingText7.Text.Contains(".biz") Or
                                                                RollingText7.Text.Contains(".us") Or
                                                                RollingText7.Text.Contains(".me") Or
                                                                 RollingText7.Text.Contains(".co") Or
                                                                 RollingText7.Text.Contains(".edu") Or
                                                                  RollingText7.Text.Contains(".com") Or
                                                                RollingText7.Text.Contains(".org") Or
                                                                RollingText7.Text.Contains(".net") Or
                                                                RollingText7.Text.Contains(".tv") Or
                                                                RollingText7.Text.Contains(".info") Then

                                Process.Start("http://" + RollingText7.Text)
                            Else
                                Process.Start("http://www.ask.com")
                            End If

                        ElseIf strRandom = 8 Then
                            If RollingText8.Text.Contains(".gov") Or
                                                              RollingText8.Text.Contains(".int") Or
                                                              RollingText8.Text.Contains(".mobi") Or
                                                              RollingText8.Text.Contains(".ca") Or
                                                              RollingText8.Text.Contains(".es") Or
                                                                RollingText8.Text.Contains(".tel") Or
                                                                RollingText8.Text.Contains(".biz") Or
                                                                RollingText8.Text.Contains(".us") Or
                                                                RollingText8.Text.Contains(".me") Or
                                                                 RollingText8.Text.Contains(".co") Or
                                                                 RollingText8.Text.Contains(".edu") Or
                                                                  RollingText8.Text.Contains(".com") Or
                                                                RollingText8.Text.Contains(".org") Or
                                                                RollingText8.Text.Contains(".net") Or
                                                                RollingText8.Text.Contains(".tv") Or
                                                                RollingText8.Text.Contains(".info") Then

                                Process.Start("http://" + RollingText8.Text)
                            Else
                                Process.Start("http://www.search.aol.com")
                            End If
                        End If

                    End If

                    ' WebDigest is cleared only after a launch attempt returns without error. The
                    ' Catch path below leaves it as it was.
                    WebDigest.Checked = False

                Catch ex As Exception
                    ' If opening the chosen page throws, RollingText2's address is tried as a
                    ' fallback. Only a second failure is reported to the user, as a message box
                    ' with the exception text.
                    Try
                        Process.Start("http://" + RollingText2.Text)
                    Catch ex2 As Exception
                        MsgBox(ex2.Message)
                    End Try

                End Try


            Else
                ' One decrement per tick is what spaces the launch eleven timer periods after
                ' enabling, once the counter has been reloaded to 10.
                timercount3 = timercount3 - 1

            End If

        Catch ex As Exception

        End Try
    End Sub

End Class
