Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each tick of Timer7. It picks one numbered message file, downloads it, and shows its
    ''' text in RollingText and, if the front page is shown, in FrontPage.RollingText as well. Every
    ''' path ends the handler, and every exception is swallowed, so a failed tick leaves both
    ''' tickers showing their previous text until a later tick succeeds.
    ''' </summary>
    Private Sub Timer7_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        ' The outer Try wraps the whole tick, so anything the per-value blocks below do not
        ' handle, such as a failure while setting the interval or drawing the number, lands in the
        ' empty Catch at the end and the tick ends with both tickers unchanged.
        Try
            ' 300000 ms is five minutes. The interval is set again on every tick, so the first
            ' tick can use whatever interval Timer7 started with, and every tick after that is
            ' five minutes apart.
            Timer7.Interval = 300000
            ' Holds the value drawn for this tick. It is assigned once and never changed, so at
            ' most one of the sixty comparisons below can be true, and the order of the If blocks
            ' has no effect on which file is used.
            Dim intgetdatatimer As Integer
            ' The generator is created fresh on every tick and uses the default time-based seed.
            ' Ticks are five minutes apart, so the seeds differ from one tick to the next.
            Dim rndgetdatatimer As New System.Random()
            ' The upper bound of Next is exclusive, so this yields 1 to 60 inclusive. There is one
            ' branch below for each of those values, which means every tick downloads exactly one
            ' file. Each file has a 1 in 60 chance per tick. At one tick every 5 minutes, any
            ' given file comes up on average once every 60 × 5 = 300 minutes. If the range
            ' changes, the branches and file numbers must change with it, or the unmatched values
            ' fall through and the tick does nothing.
            intgetdatatimer = rndgetdatatimer.Next(1, 61)
            ' Each branch compares against one value and requests the file with the same number in
            ' its name. The value and the file suffix must stay paired.
            If intgetdatatimer = 1 Then
                ' This Try covers the connectivity check and the offline writes for value 1. The
                ' request path inside has its own handler, so an exception from the download never
                ' reaches this block's Catch.
                Try
                    ' This only reports that some network connection is up, not that the message
                    ' host can be reached. The request can still fail, and that case is handled by
                    ' the catch below rather than by the offline branch.
                    If My.Computer.Network.IsAvailable Then
                        ' The request, the read and both ticker writes all sit inside this block.
                        ' A failure at any step, including a write to either ticker, ends the tick
                        ' through the catch below, and no other file is tried in its place.
                        Try
                            ' The number at the end of the file name matches this branch's value,
                            ' for example value 1 requests NewsClicFrontMsg1.txt.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg1.txt")
                            ' GetResponse blocks until the server answers. A missing file or any
                            ' other non-success status raises a WebException, which lands in the
                            ' catch below and leaves the tickers unchanged.
                            Dim response As HttpWebResponse = request.GetResponse()
                            ' The reader uses StreamReader's default UTF-8 decoding with
                            ' byte-order-mark detection, so the file should be saved in a
                            ' compatible encoding.
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            ' The whole body becomes the ticker text as it stands, with no
                            ' trimming, length limit or line-break handling.
                            Dim Data As String = reader.ReadToEnd()
                            ' Only a zero-length body counts as empty. A file holding only spaces
                            ' or a line break is not empty and is shown as is, so the placeholder
                            ' appears only for a truly empty file.
                            If Data.ToString = "" Then
                                ' The product name stands in for an empty message so the ticker
                                ' never goes blank.
                                RollingText.Text = "dordaRix"
                                ' The front page ticker is only written while that form is
                                ' visible. While it is hidden, it keeps whatever text it had
                                ' before.
                                If FrontPage.Visible Then
                                    ' For value 1 an empty file sets both tickers to the
                                    ' placeholder. With the front page visible, both show the same
                                    ' text afterwards. With it hidden, only this screen's ticker
                                    ' changes.
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' The downloaded text replaces this screen's ticker first, then
                                ' the front page's, so both show the same message.
                                RollingText.Text = Data.ToString
                                ' The visibility test comes after this screen's ticker has been
                                ' updated, so this screen gets the new text even when the front
                                ' page is hidden.
                                If FrontPage.Visible Then
                                    ' If the write to this screen's ticker above throws, this line
                                    ' is never reached, and the catch below ends the tick with the
                                    ' front page still showing its earlier text.
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' Leaving here skips the remaining value comparisons. Since the values
                            ' are distinct, none of them could match anyway.
                            Exit Sub
                        Catch ex As Exception
                            ' A failed request or read is ignored for this tick. The tickers keep
                            ' their last text, and the next attempt comes five minutes later.
                            Exit Sub
                        End Try
                    Else
                        ' When no network connection exists at all, both tickers fall back to the
                        ' product name instead of keeping stale text.
                        RollingText.Text = "dordaRix"
                        ' The same visibility rule holds offline. A hidden front page is not
                        ' touched, so when it is shown again it still has whatever text it last
                        ' received.
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        ' Reaching this line means no request was made for value 1 on this tick.
                        ' The file is tried again only when a later tick draws 1, which happens on
                        ' average once in sixty ticks.
                        Exit Sub
                    End If
                Catch
                    ' This catches anything thrown outside the inner request block, such as while
                    ' checking the network state or writing the offline text. The tick then ends
                    ' quietly.
                    Exit Sub
                End Try
            End If
            ' Values 2 to 60 follow the same download, fallback and exit steps as value 1, each
            ' with its own file number.
            If intgetdatatimer = 2 Then
                ' Outer guard for value 2. Its typeless Catch below treats every exception from
                ' the connectivity check or the offline writes the same way.
                Try
                    ' When this is false, message 2 is not requested at all, and the tick spends
                    ' no time waiting on the network.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' WebRequest.Create returns the general WebRequest type, and this
                            ' assignment relies on an implicit narrowing conversion to
                            ' HttpWebRequest. For an https address the created object is an
                            ' HttpWebRequest, so the conversion succeeds.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg2.txt")
                            ' With HttpWebRequest's default Timeout of 100,000 ms, a server that
                            ' never answers makes this call throw after about 100 seconds. That is
                            ' a third of the 300,000 ms between ticks.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            ' ReadToEnd returns an empty string, never Nothing, for a zero-length
                            ' body, so the test below always has a real string to compare.
                            Dim Data As String = reader.ReadToEnd()
                            ' For this value, an empty file writes the product name only to the
                            ' front page ticker, and only when it is visible. This screen's ticker
                            ' keeps its previous text.
                            If Data.ToString = "" Then
                                ' When file 2 is empty and the front page is hidden, neither
                                ' ticker changes at all on this tick.
                                If FrontPage.Visible Then
                                    ' After this line the two tickers can disagree. The front page
                                    ' shows the placeholder while this screen keeps its earlier
                                    ' message until a later tick writes both.
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker is written for every non-empty download,
                                ' whether or not the front page is visible, so it follows the most
                                ' recent non-empty message.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    ' Example: if file 2 holds the text "Welcome back", both
                                    ' tickers show exactly "Welcome back" after this line when the
                                    ' front page is visible.
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The tick ends here after a successful read. Timer7 keeps running, so
                            ' the next number is drawn five minutes later and can pick file 2
                            ' again with the same 1 in 60 chance.
                            Exit Sub
                        Catch ex As Exception
                            ' The exception is not inspected, so a missing file, a server error
                            ' status, a timeout and a dropped connection all end the tick in the
                            ' same way.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 2 sets this screen's ticker to the placeholder. An empty
                        ' file for the same value leaves this ticker alone, so the two fallbacks
                        ' differ here.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' Reached only when the connectivity check or an offline write throws. If only
                    ' the second offline write fails, this screen keeps the placeholder just
                    ' written while the front page keeps its older text.
                    Exit Sub
                End Try
            End If
            ' Value 3 has a 1 in 60 chance per tick. Over an hour of twelve ticks, the chance that
            ' it comes up at least once is 1 − (59/60)^12, about 18 percent.
            If intgetdatatimer = 3 Then
                Try
                    If My.Computer.Network.IsAvailable Then
                        ' The names request, response, reader and Data are local to this block,
                        ' which is why every value's block can declare the same names without a
                        ' conflict.
                        Try
                            ' The number at the end of this address must equal the value tested
                            ' above, 3 in this block. Changing one without the other would make
                            ' value 3 show a different message.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg3.txt")
                            ' A 404 or any other error status raises a WebException here, before
                            ' the reader is created, so nothing is read and neither ticker is
                            ' changed.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Data.ToString returns the same string, so this tests Data itself.
                            ' Because the file sets Option Compare Text, this = uses text
                            ' comparison rather than binary comparison.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' For a non-empty body this screen's ticker takes the full text of
                                ' file 3, replacing the previous text entirely rather than adding
                                ' to it.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        ' After an offline tick for value 3, this screen's ticker shows the
                        ' placeholder until a later tick downloads a non-empty file or writes the
                        ' placeholder again.
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Value 4 is drawn on about 4.8 of the 288 ticks in a day, since 288 / 60 = 4.8. That
            ' is an average, and a given day can have more or fewer.
            If intgetdatatimer = 4 Then
                Try
                    ' The connectivity test runs again on every tick, so once a connection
                    ' returns, the first tick to draw any value, 4 included, tries its download
                    ' again.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg4.txt")
                            ' HttpWebRequest follows redirects by default, so if the address for
                            ' file 4 is redirected, the text shown comes from the final location.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' A zero-length file 4 is the one case in this block where the
                            ' download succeeds and this screen's ticker is still left as it was.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' Any text, even a single character, takes this path and replaces
                                ' this screen's ticker.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' Ending here after an exception skips every later value test. Because the
                    ' drawn value is 4, none of them could have matched, so no other file would
                    ' have been fetched anyway.
                    Exit Sub
                End Try
            End If
            ' Each draw is independent of earlier ticks, so three ticks in a row all drawing 5 has
            ' a chance of (1/60)^3, or 1 in 216,000.
            If intgetdatatimer = 5 Then
                Try
                    ' This is the only network check before the request. A false result sends
                    ' value 5 straight to the placeholder writes below, and no request object is
                    ' created.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 5 ends in the same number 5. Keeping the file
                            ' number equal to the tested value is done by hand in each block.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg5.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            ' StreamReader's default UTF-8 decoding does not throw on invalid
                            ' bytes. It puts replacement characters in their place, so a file in
                            ' another encoding shows odd characters instead of falling into the
                            ' catch.
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' A file holding only a UTF-8 byte-order mark reads as an empty
                            ' string, because the reader consumes the mark, so it takes the empty
                            ' path as well.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' Once this line runs, this screen shows file 5 even if the front
                                ' page write below fails.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' The chance that value 6 is drawn on two ticks in a row is 1/60 × 1/60, which is 1 in
            ' 3,600.
            If intgetdatatimer = 6 Then
                Try
                    ' If the machine has no connection at all, this false result sends value 6 to
                    ' the placeholder branch below.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg6.txt")
                            ' The handler waits here until the response headers arrive. A
                            ' certificate or TLS negotiation problem with the https address raises
                            ' a WebException here and ends the tick through the catch.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' When file 6 is empty, this screen's ticker is not touched, so only
                            ' the front page can change on this path.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Ending here leaves both tickers as the previous tick left them,
                            ' whether that was a message, the placeholder, or the form's initial
                            ' text.
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over six ticks, thirty minutes, the chance that value 7 comes up at least once is 1
            ' − (59/60)^6, about 9.6 percent.
            If intgetdatatimer = 7 Then
                Try
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The narrowing conversion from WebRequest to HttpWebRequest happens
                            ' with no cast, which compiles only because strict type checking is
                            ' off for this code.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg7.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Data.ToString on a String returns that same string, so every use of
                            ' Data.ToString in this block refers to the same text read from file
                            ' 7.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' For a non-empty body the whole of file 7 replaces this screen's
                                ' ticker text. Nothing from the previous message is kept or
                                ' appended.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' Only an exception from the connectivity check or an offline write reaches
                    ' this point. The download path never does, because its own catch ends the
                    ' handler first.
                    Exit Sub
                End Try
            End If
            ' The value tested here and the number at the end of the address below are both 8.
            ' Moving this block or reordering the blocks would not change which file value 8
            ' fetches.
            If intgetdatatimer = 8 Then
                Try
                    ' This check runs before any request is built, so an offline machine never
                    ' waits on the request timeout for file 8.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' GetResponse returns the general WebResponse type, and it is assigned
                            ' to HttpWebResponse by an implicit narrowing conversion. For an
                            ' HttpWebRequest the returned object is an HttpWebResponse.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg8.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An HTML error page sent with a success status is not empty, so that
                            ' page's text would appear in the tickers. The content type is not
                            ' checked.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        ' When the connection is down for several ticks in a row, each of those
                        ' ticks writes the placeholder again, whatever value is drawn, so this
                        ' ticker keeps the placeholder until the connection returns.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over two hours of 24 ticks, the chance that value 9 is drawn at least once is 1 −
            ' (59/60)^24, roughly 33 percent, so a given message can go unseen for long stretches.
            If intgetdatatimer = 9 Then
                Try
                    ' A true result only means some connection exists. Whether the message host
                    ' can be reached is found out only by the request below.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg9.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 9 leaves this screen's ticker showing whatever the
                            ' last successful message or offline placeholder was.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' Because this screen's ticker is written first, a failure in the
                                ' front page write below leaves this screen showing file 9 while
                                ' the front page keeps its older text.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        ' After the placeholder is written for value 9, the handler ends. The next
                        ' attempt to reach the network comes on the next tick, whichever value it
                        ' draws.
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' On average value 10 comes up 12 / 60 = 0.2 times an hour, because twelve five-minute
            ' ticks fit in an hour.
            If intgetdatatimer = 10 Then
                Try
                    ' Because this test comes before the request, one tick either shows the
                    ' placeholder or tries the download, never both.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' This address differs from the other blocks only in its final number,
                            ' 10 here. Keeping that number equal to the tested value is what maps
                            ' value 10 to its file.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg10.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' When file 10 has zero length and the front page is hidden as well,
                            ' the tick has no visible effect.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' A request that runs out its timeout ends here the same way as a
                            ' refused connection. The details of the exception are dropped.
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over a full day of 288 ticks, the chance that value 11 is never drawn is
            ' (59/60)^288, about 0.8 percent, so almost every message appears at least once a day.
            If intgetdatatimer = 11 Then
                Try
                    ' The connectivity check is repeated here, and not shared across blocks,
                    ' because only the block that matches the drawn value runs at all.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' Example of the pairing: a draw of 11 builds a request whose address
                            ' ends in 11, and no other draw requests file 11.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg11.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Only the length matters here. A file 11 holding one visible
                            ' character is shown, while a file with no characters at all takes the
                            ' placeholder path.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' The full text of file 11 becomes this screen's ticker text,
                                ' replacing what was there.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        ' Offline, this screen's ticker gets the placeholder for value 11 just as
                        ' for every other value, so the offline result does not depend on the
                        ' number drawn.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The bare Catch here takes every exception type, and the tick ends without
                    ' trying any other path.
                    Exit Sub
                End Try
            End If
            ' The chance that value 12 is drawn on a tick is 1 in 60, about 1.7 percent.
            If intgetdatatimer = 12 Then
                Try
                    ' No request for file 12 is made when this is false, so the tick finishes
                    ' without any network wait.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg12.txt")
                            ' When the response arrives with a success status, file 12 exists and
                            ' was served. Every error status raises an exception here instead.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 12 writes at most to the front page, so the two
                            ' tickers can end up showing different text.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker is set even when the front page is hidden,
                                ' so file 12 is always shown here after a successful non-empty
                                ' read.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The handler returns here, and nothing below in this method runs for
                            ' this tick.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' If the offline write to this screen's ticker throws, the front page write is
                    ' skipped too and the tick ends here.
                    Exit Sub
                End Try
            End If
            ' Over three hours of 36 ticks, the chance that value 13 appears at least once is 1 −
            ' (59/60)^36, about 45 percent.
            If intgetdatatimer = 13 Then
                Try
                    ' The connectivity state is read fresh on this tick, so a connection that
                    ' dropped since the previous tick sends value 13 to the placeholder.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg13.txt")
                            ' A host name that cannot be resolved also raises a WebException here
                            ' and ends the tick through the catch below.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' The empty test is made once, after the whole of file 13 has been
                            ' read.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    ' The placeholder goes to the front page only while it is
                                    ' visible. Otherwise this empty-file path for value 13 changes
                                    ' nothing.
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' After this exit, the tickers hold file 13's text until a later tick
                            ' replaces it.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        ' The offline placeholder for value 13 goes to this screen's ticker
                        ' unconditionally, unlike the empty-file case for the same value.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Value 14 is equally likely with every other value, so the file numbers carry no
            ' priority. File 14 is shown no more often than file 1 or file 60.
            If intgetdatatimer = 14 Then
                Try
                    ' Only the machine's own network state is tested here. The message host for
                    ' file 14 may still be unreachable.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The inner Try starts before the request is created, so an exception
                            ' from creating the request is handled here as well, with the tickers
                            ' left as they were.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg14.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            ' The stream is read to its end before any ticker changes, so the
                            ' tickers never show part of file 14.
                            Dim Data As String = reader.ReadToEnd()
                            ' The whole body is returned as one string, so a file with several
                            ' lines keeps its line breaks in the ticker text.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' A non-empty file 14 replaces this screen's ticker text in one
                                ' assignment.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        ' A machine that is offline when value 14 is drawn shows the placeholder,
                        ' not file 14's old text.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' In an hour of twelve ticks, about 60 × (1 − (59/60)^12) ≈ 11 different messages are
            ' shown on average, so value 15 competes with the other 59 for those slots.
            If intgetdatatimer = 15 Then
                Try
                    ' Value 15 takes the placeholder path only when this is false. A connected
                    ' machine whose request fails keeps its old text instead.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg15.txt")
                            ' A WebException from this call goes to the catch below, and the rest
                            ' of the block is skipped.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' File 15 counts as empty only when ReadToEnd returns a string of
                            ' length zero.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' After this line this screen shows file 15's text exactly as the
                                ' server sent it.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    ' The front page check is made again here rather than reused
                                    ' from the empty branch, because only one of the two branches
                                    ' runs.
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        ' The front page gets the offline placeholder only while it is visible.
                        ' Otherwise it keeps whatever it showed.
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over four hours of 48 ticks, the chance of drawing value 16 at least once is 1 −
            ' (59/60)^48, about 55 percent.
            If intgetdatatimer = 16 Then
                Try
                    ' When this is true the code goes straight to the download. There is no retry
                    ' if it then fails.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 16 ends in 16. If file 16 is removed on the
                            ' server, each draw of 16 raises an exception and leaves the tickers
                            ' unchanged.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg16.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            ' The response stream is consumed fully here, and the resulting text
                            ' is the only data this block keeps.
                            Dim Data As String = reader.ReadToEnd()
                            ' Under Option Compare Text this comparison follows text rules rather
                            ' than comparing raw characters, but the empty string is the only
                            ' value the block treats as empty.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker is the primary target. The front page copy
                                ' below depends on visibility.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' Reached only through an exception outside the download path. The tick ends,
                    ' and value 16 has no further effect on this tick.
                    Exit Sub
                End Try
            End If
            ' A draw of 17 is no more or less likely after a draw of 17 on the previous tick. The
            ' generator keeps no memory between ticks.
            If intgetdatatimer = 17 Then
                Try
                    ' This check is made per tick, so it can differ between two consecutive ticks,
                    ' one showing file 17 and the next the placeholder.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The https scheme in this address is what makes WebRequest.Create
                            ' produce an HttpWebRequest, which the assignment depends on.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg17.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            ' With the body in hand, the rest of the block only decides which
                            ' ticker gets which text.
                            Dim Data As String = reader.ReadToEnd()
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    ' An empty file 17 with a visible front page makes only the
                                    ' front page show the placeholder.
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' The non-empty text of file 17 goes to this screen's ticker
                                ' whether or not the front page is open.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        ' The offline path for value 17 also ends the tick here, and no request is
                        ' made on this tick.
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Half the values, 1 to 30, fall in the lower half of the range, so a draw of 18 is
            ' one of those thirty equally likely low values.
            If intgetdatatimer = 18 Then
                Try
                    ' Checking connectivity first means a disconnected machine goes to the
                    ' placeholder at once instead of waiting for the request to fail.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg18.txt")
                            ' Any status code outside the success range, such as 500, raises a
                            ' WebException here, and the tickers keep their previous text.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' When file 18 is empty, this block does not write this screen's
                            ' ticker.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' At this point the body of file 18 has at least one character.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    ' A hidden front page is left with its previous text, even
                                    ' though this screen now shows file 18.
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        ' No request for file 18 is made on an offline tick, and the handler ends
                        ' here with the placeholder shown.
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over five hours of 60 ticks, the chance that value 19 is drawn at least once is 1 −
            ' (59/60)^60, about 63.5 percent, not certainty.
            If intgetdatatimer = 19 Then
                Try
                    ' If this check throws, the outer catch for value 19 ends the tick without
                    ' writing either ticker.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The request for file 19 is built fresh on each draw. No request
                            ' object is kept or reused between ticks.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg19.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            ' Reading to the end before testing means even a very long file 19 is
                            ' held whole in memory before it is shown.
                            Dim Data As String = reader.ReadToEnd()
                            ' The same empty rule applies to file 19. Only a zero-length result
                            ' leads to the placeholder.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker text becomes file 19's text in a single
                                ' assignment.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' Reached only through an exception in the connectivity check or the offline
                    ' writes for value 19.
                    Exit Sub
                End Try
            End If
            ' Roughly 41 ticks, about 206 minutes, pass before a given value such as 20 has had an
            ' even chance of being drawn, since (59/60)^41 ≈ 0.5.
            If intgetdatatimer = 20 Then
                Try
                    ' A disconnected machine never reaches the request for file 20 and never waits
                    ' on its timeout.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg20.txt")
                            ' Blocking here means the handler returns only when file 20's response
                            ' arrives or an exception ends the wait.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 20 takes this branch, and this screen's ticker is not
                            ' written.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' After this line, this screen's ticker shows file 20 exactly as
                                ' sent.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' The catch leaves both tickers as they were and ends the tick. No
                            ' other file is tried in place of file 20.
                            Exit Sub
                        End Try
                    Else
                        ' Going offline while file 20 was showing replaces it with the placeholder
                        ' on the next tick that draws any value.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' The drawn number only selects which file is fetched. Value 21 is not stored, so
            ' later ticks cannot tell which file was shown last.
            If intgetdatatimer = 21 Then
                Try
                    ' This test depends only on the machine's network state, not on whether file
                    ' 21 exists.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 21 ends in 21. The server must provide a file
                            ' with that number for this draw to show anything new.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg21.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' The empty test for file 21 happens after the read, so an empty file
                            ' still costs one full request.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' The non-empty text of file 21 replaces this screen's ticker text
                                ' even if the front page is hidden.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' This is the only successful exit for value 21. Every other path
                            ' either throws into a catch or takes the offline branch.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' An exception here ends the tick for value 21 with no further writes.
                    Exit Sub
                End Try
            End If
            ' Four of every 60 draws fall between 19 and 22, so over a day of 288 ticks about 19
            ' ticks pick one of those four values, value 22 among them.
            If intgetdatatimer = 22 Then
                Try
                    ' A false result does not throw. It only picks the placeholder path for value
                    ' 22.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg22.txt")
                            ' The request's response status is a success code once this returns,
                            ' because error codes throw instead.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' If file 22 is empty, this screen's ticker keeps its earlier text.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 22 is shown here in full, with its line breaks and spacing
                                ' kept.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Whatever went wrong with file 22, including a read that failed
                            ' halfway, the tickers are left as they were before this tick.
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            ' This offline write reaches the front page only while it is visible.
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Value 23 has exactly the same chance as every other value. No weighting is applied
            ' anywhere.
            If intgetdatatimer = 23 Then
                Try
                    ' Connectivity is tested inside the outer Try, so an exception from this test
                    ' cannot escape the handler.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 23 ends in 23, matching the tested value, and
                            ' that match is the only link between the two.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg23.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 23 leaves this screen's ticker as it was.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker is written first, so file 23 reaches it
                                ' even when the front page write fails.
                                RollingText.Text = Data.ToString
                                ' The front page is written only while visible. Showing it later
                                ' does not pull in file 23. It waits for the next successful tick.
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        ' The tick ends after the offline writes for value 23.
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over six hours of 72 ticks, the chance of drawing value 24 at least once is 1 −
            ' (59/60)^72, about 70 percent.
            If intgetdatatimer = 24 Then
                Try
                    ' When this is true the request for file 24 is attempted even if the
                    ' connection is slow. Only the request timeout bounds the wait.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg24.txt")
                            ' When this call throws, the reader and the ticker writes below are
                            ' skipped.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' If file 24 is empty, this screen's ticker is left alone and only a
                            ' visible front page is written.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' After this write, this screen shows file 24 until the next
                                ' successful non-empty tick or the next offline tick.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' A failed request for file 24 changes nothing, and the next tick
                            ' draws a new number rather than retrying 24.
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The outer catch for value 24 keeps the handler from passing any exception up
                    ' to the timer.
                    Exit Sub
                End Try
            End If
            ' The chance that two ticks one hour apart both draw 25 is (1/60)^2, 1 in 3,600.
            If intgetdatatimer = 25 Then
                Try
                    ' With no connection, value 25 takes the placeholder path and no request is
                    ' made.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 25 ends in 25. Renumbering the files means
                            ' changing this number and the tested value together.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg25.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' A non-empty file 25 skips this branch and goes to the else part
                            ' below.
                            If Data.ToString = "" Then
                                ' An empty file 25 puts the placeholder on the front page only.
                                ' This screen's ticker keeps its text.
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows file 25 after this line.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        ' A hidden front page keeps its old text through an offline tick for value
                        ' 25.
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Any single value, such as 26, is drawn on about 33.6 of the 2,016 ticks in a week,
            ' since 2,016 / 60 = 33.6.
            If intgetdatatimer = 26 Then
                Try
                    ' This check reads the machine's own network state, so it is answered at once
                    ' without contacting any host.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg26.txt")
                            ' A timeout, refusal or error status for file 26 surfaces here as an
                            ' exception, which the catch below absorbs.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Only a zero-length file 26 takes this branch.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' The new text of file 26 replaces this screen's ticker text
                                ' outright.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' An exception anywhere in the download for file 26 ends the tick
                            ' here, with both tickers unchanged.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 26 puts the placeholder on this screen's ticker no matter
                        ' what it showed before.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Two ticks chosen at random are as likely to draw 27 as any other value, so over the
            ' hour file 27 has no set place in the order.
            If intgetdatatimer = 27 Then
                Try
                    ' The outer catch for value 27 handles any exception from this check.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' File 27 is addressed only by this line. No other draw requests it.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg27.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 27 gives the placeholder to a visible front page and
                            ' leaves this screen's ticker alone.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker gets file 27 even when the front page is
                                ' hidden.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The tick ends with file 27 shown. Timer7 triggers the next draw five
                            ' minutes later.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' Only failures in the connectivity check or the offline writes for value 27
                    ' end here.
                    Exit Sub
                End Try
            End If
            ' In an hour of twelve ticks, the chance that all twelve draws are different is about
            ' 31 percent, so most hours repeat at least one file, possibly 28.
            If intgetdatatimer = 28 Then
                Try
                    ' This check is made afresh on each tick that draws 28, so the result can
                    ' change from one draw of 28 to the next.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg28.txt")
                            ' The response for file 28 is awaited here. Any failure skips the rest
                            ' of the block.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' File 28 counts as empty only at zero length.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' The tickers show file 28 in the order this block writes them,
                                ' this screen first.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 28 writes the placeholder to this screen's ticker first,
                        ' then to a visible front page.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The tick ends quietly on any exception outside the download for value 28.
                    Exit Sub
                End Try
            End If
            ' If value 29 were the only value whose file was missing, about 1 tick in 60 would end
            ' in the catch below and leave the tickers unchanged.
            If intgetdatatimer = 29 Then
                Try
                    ' A false result here is the only way value 29 reaches the placeholder path.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 29 ends in 29, and this is the only line that
                            ' names file 29.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg29.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 29 leaves this screen's ticker with its earlier text.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows file 29 after this line whether or
                                ' not the front page is open.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' The catch for value 29 drops the exception and ends the tick with no
                            ' ticker change.
                            Exit Sub
                        End Try
                    Else
                        ' The placeholder replaces this screen's ticker text on an offline tick
                        ' for value 29.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Value 30 marks the midpoint of the range. Draws from 1 to 30 and from 31 to 60 are
            ' equally likely.
            If intgetdatatimer = 30 Then
                Try
                    ' No request is made for file 30 when the machine reports no connection.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg30.txt")
                            ' A WebException here, such as a 404 for a missing file 30, skips the
                            ' reader and the writes.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 30 does not change this screen's ticker.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker gets the whole of file 30, replacing its
                                ' previous text.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' After this exit nothing else runs on this tick, and the next draw
                            ' happens on the next tick.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' If an offline write for value 30 throws, this catch ends the tick with
                    ' whatever text was already written.
                    Exit Sub
                End Try
            End If
            ' Value 31 starts the upper half of the range. Its chance per tick is still 1 in 60.
            If intgetdatatimer = 31 Then
                Try
                    ' A connection that exists but cannot reach the message host still passes this
                    ' test for value 31.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 31 ends in 31. The tested value and the file
                            ' number are kept equal in every block.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg31.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' The empty test decides whether file 31's text or the placeholder is
                            ' used.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 31 appears on this screen even while the front page is
                                ' hidden.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' A failed request for file 31 leaves both tickers as they were.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 31 shows the placeholder on this screen.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over twelve hours of 144 ticks, the chance of drawing value 32 at least once is 1 −
            ' (59/60)^144, about 91 percent.
            If intgetdatatimer = 32 Then
                Try
                    ' This is the only place value 32 tests the network before requesting its
                    ' file.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg32.txt")
                            ' The call for file 32 returns only after the server has answered with
                            ' a success status.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 32 leaves this screen's ticker with its existing text.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker takes file 32 in full.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' After a successful read of file 32, the handler ends here.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' Any exception from the connectivity check or the offline writes for value 32
                    ' ends the tick here.
                    Exit Sub
                End Try
            End If
            ' Value 33 is one of sixty equally likely draws. Nothing in the handler favours recent
            ' or unseen files.
            If intgetdatatimer = 33 Then
                Try
                    ' The network state is checked before file 33 is requested, so offline ticks
                    ' cost no request.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 33 ends in 33. A draw of 33 always requests
                            ' that same file.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg33.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Only a zero-length file 33 counts as empty. Any other content is
                            ' shown.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 33's text replaces this screen's ticker text on every
                                ' successful non-empty read.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' The catch for value 33 drops the error details, so a failure leaves
                            ' no trace beyond unchanged tickers.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 33 writes the placeholder here regardless of the front
                        ' page.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' The chance that value 34 is drawn on one of the next three ticks is 1 − (59/60)^3,
            ' about 4.9 percent.
            If intgetdatatimer = 34 Then
                Try
                    ' When this is false for value 34, the tickers get the placeholder and the
                    ' tick ends.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg34.txt")
                            ' A failed response for file 34 skips the reader entirely and goes to
                            ' the catch below.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 34 means the placeholder can appear on the front page
                            ' only, not here.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' The non-empty text of file 34 is shown on this screen right
                                ' away.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' With file 34 shown, the handler ends and waits for the next tick.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' An exception outside the download for value 34 ends the tick here without
                    ' any further writes.
                    Exit Sub
                End Try
            End If
            ' On average value 35 comes up once per 60 ticks. Actual gaps vary widely, since each
            ' tick draws independently.
            If intgetdatatimer = 35 Then
                Try
                    ' Value 35's placeholder path is chosen only by this test, not by any failure
                    ' of the request.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 35 ends in 35. If the file list on the server
                            ' grows beyond 60, those extra files are never requested.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg35.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Zero-length file 35 is the only content that takes this branch.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows file 35 after this line.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Any exception from the download of file 35 is swallowed here, and
                            ' both tickers keep their text.
                            Exit Sub
                        End Try
                    Else
                        ' The offline placeholder for value 35 is written to this screen's ticker
                        ' first.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Value 36 is drawn on about 4.8 ticks a day, the same average as every other value.
            If intgetdatatimer = 36 Then
                Try
                    ' The machine's network state decides between downloading file 36 and showing
                    ' the placeholder.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg36.txt")
                            ' An answer with an error status for file 36 throws here, so only
                            ' success responses reach the reader.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 36 gives the placeholder to a visible front page only.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 36's text goes to this screen's ticker in full.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The tick ends here with file 36 displayed.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' If the connectivity check for value 36 throws, neither ticker is written and
                    ' the tick ends here.
                    Exit Sub
                End Try
            End If
            ' The chance that value 37 is not drawn in the next hour is (59/60)^12, about 82
            ' percent.
            If intgetdatatimer = 37 Then
                Try
                    ' No request for file 37 is attempted when the machine reports no connection.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 37 ends in 37, which is the only difference
                            ' from the neighbouring blocks.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg37.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' A non-empty file 37 goes to the else part. An empty one leaves this
                            ' screen's ticker unchanged.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 37 replaces this screen's ticker text after a successful
                                ' read.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Failures while fetching or showing file 37 end the tick here without
                            ' further changes.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 37 writes the placeholder to this screen regardless of
                        ' what was shown before.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' A draw of 38 is equally likely on every tick. The interval set at the top does not
            ' affect which value comes up.
            If intgetdatatimer = 38 Then
                Try
                    ' When no connection exists, value 38 goes to the placeholder path below.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg38.txt")
                            ' A WebException for file 38 here means the reader is never created
                            ' and the catch ends the tick.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Only a zero-length file 38 counts as empty.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen shows file 38 even while the front page is hidden.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' After file 38 is shown, the handler ends.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The bare Catch for value 38 ends the tick on any exception from the check or
                    ' the offline writes.
                    Exit Sub
                End Try
            End If
            ' The chance that both of two given ticks draw 39 is 1 in 3,600, the same as for any
            ' other value.
            If intgetdatatimer = 39 Then
                Try
                    ' This network check for value 39 is the only thing that decides the
                    ' placeholder path.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 39 ends in 39 and is used only when 39 is
                            ' drawn.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg39.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 39 leaves this screen's ticker with its old text.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker takes the full text of file 39.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' The catch ends the tick if anything fails while fetching or showing
                            ' file 39.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 39 sets this screen's ticker to the placeholder.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over a day, value 40 is expected about 4.8 times, but the chance it never comes up
            ' in a day is still about 0.8 percent.
            If intgetdatatimer = 40 Then
                Try
                    ' A false result skips the request for file 40 and writes the placeholder
                    ' instead.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg40.txt")
                            ' The call blocks until the server answers for file 40, or throws on
                            ' failure.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 40 writes only to a visible front page.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 40's text becomes this screen's ticker text.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The handler ends after showing file 40.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' Reached only when the check or an offline write for value 40 throws. The
                    ' tick then ends quietly.
                    Exit Sub
                End Try
            End If
            ' Value 41 is drawn with probability 1/60 per tick, like each of the other values.
            If intgetdatatimer = 41 Then
                Try
                    ' The network state is read once for value 41, and the choice between download
                    ' and placeholder follows from it.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 41 ends in 41. A missing file 41 on the server
                            ' makes every draw of 41 end in the catch below.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg41.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' A zero-length file 41 is shown as the placeholder on a visible front
                            ' page only.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows file 41 after this assignment.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Any failure for file 41 is dropped here, and the tickers stay as
                            ' they were.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 41 writes the placeholder to this screen's ticker.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over thirty minutes the chance of drawing value 42 at least once is about 9.6
            ' percent, the same as for any value.
            If intgetdatatimer = 42 Then
                Try
                    ' When no connection exists, file 42 is not requested and the placeholder is
                    ' used.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg42.txt")
                            ' An error response for file 42 throws here and skips the rest of the
                            ' block.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Only an empty file 42 takes this branch. Any text at all is shown
                            ' instead.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows file 42 whether or not the front page
                                ' is visible.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' With file 42 shown, the handler ends for this tick.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The outer catch for value 42 ends the tick after any exception in the check
                    ' or offline writes.
                    Exit Sub
                End Try
            End If
            ' Value 43 has no special role. Its block is the same as its neighbours apart from the
            ' number.
            If intgetdatatimer = 43 Then
                Try
                    ' This check sends value 43 to either the download or the placeholder path,
                    ' never both.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 43 ends in 43, which is the only place file 43
                            ' is named.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg43.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 43 leaves this screen's ticker unchanged.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 43 replaces this screen's ticker text in full.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' A failure for file 43 ends the tick with the tickers unchanged.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 43 puts the placeholder on this screen's ticker.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over four hours of 48 ticks, value 44 has about a 55 percent chance of being drawn
            ' at least once.
            If intgetdatatimer = 44 Then
                Try
                    ' If no connection exists, the request for file 44 is never attempted.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg44.txt")
                            ' A server answer with an error code for file 44 raises an exception
                            ' here.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' A zero-length file 44 writes only to a visible front page.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows file 44 in full after this line.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The tick ends after file 44 is shown.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' Any exception from the check or the offline writes for value 44 ends the
                    ' tick here.
                    Exit Sub
                End Try
            End If
            ' Three-quarters of all draws fall in 1 to 45, so value 45 is the last of those
            ' forty-five equally likely values.
            If intgetdatatimer = 45 Then
                Try
                    ' A false result here sends value 45 to the placeholder without any request.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 45 ends in 45. The value and file number
                            ' change together or not at all.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg45.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 45 is the only case where this screen's ticker is
                            ' skipped after a successful read.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 45's text is written to this screen's ticker.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Failures while fetching or showing file 45 end the tick here.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 45 writes the placeholder to this screen's ticker first.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' The chance that value 46 is drawn on a given tick is 1 in 60, about 1.7 percent.
            If intgetdatatimer = 46 Then
                Try
                    ' When no network is present, value 46 goes straight to the placeholder.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg46.txt")
                            ' A failed response for file 46 skips the reader and goes to the
                            ' catch.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 46 changes only a visible front page.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows the text of file 46.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The handler ends here once file 46 is shown.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The tick ends here if the check or an offline write for value 46 throws.
                    Exit Sub
                End Try
            End If
            ' The chance that value 47 comes up at least once in a day is about 99.2 percent.
            If intgetdatatimer = 47 Then
                Try
                    ' The network check for value 47 is made before any request is built.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 47 ends in 47 and is used only for that draw.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg47.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 47 does not change this screen's ticker.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 47 replaces this screen's ticker text.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Any exception from the download of file 47 ends the tick with no
                            ' change.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 47 sets this screen's ticker to the placeholder.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Value 48 has the same equal chance as every other draw. The handler keeps no record
            ' of which values were used.
            If intgetdatatimer = 48 Then
                Try
                    ' A false result for value 48 skips the request and writes the placeholder.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg48.txt")
                            ' An error status or timeout for file 48 throws here and ends the
                            ' download path.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Only a zero-length file 48 counts as empty.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker takes the whole of file 48.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The handler ends here after file 48 is shown.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The outer catch for value 48 ends the tick quietly on any exception.
                    Exit Sub
                End Try
            End If
            ' The chance that value 49 is drawn on both of two consecutive ticks is 1 in 3,600.
            If intgetdatatimer = 49 Then
                Try
                    ' Value 49 takes the placeholder path only when no connection exists.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 49 ends in 49, matching the value tested
                            ' above.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg49.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 49 writes the placeholder only to a visible front
                            ' page.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 49 is shown on this screen regardless of the front page.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Failures while fetching file 49 end the tick here without changing
                            ' either ticker.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 49 writes the placeholder to this screen's ticker.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over five hours, value 50 is drawn at least once with a chance of about 63.5
            ' percent.
            If intgetdatatimer = 50 Then
                Try
                    ' No request for file 50 is made when this reports no connection.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg50.txt")
                            ' An error response for file 50 throws here, so the reader is never
                            ' created.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 50 leaves this screen's ticker with its earlier text.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows file 50 in full.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The tick ends once file 50 is displayed.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' Any exception from the check or offline writes for value 50 ends the tick
                    ' here.
                    Exit Sub
                End Try
            End If
            ' Value 51 is one of the last ten values. Those ten together are drawn on one tick in
            ' six.
            If intgetdatatimer = 51 Then
                Try
                    ' Offline ticks for value 51 go to the placeholder without contacting the
                    ' server.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 51 ends in 51. That number is the only link
                            ' between this draw and its file.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg51.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Only a zero-length file 51 takes the placeholder path.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 51's text replaces this screen's ticker text.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' A failure with file 51 ends the tick with both tickers unchanged.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 51 writes the placeholder to this screen's ticker.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' The chance that value 52 is drawn in the next two hours is about 33 percent.
            If intgetdatatimer = 52 Then
                Try
                    ' Value 52 checks the network before building its request.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg52.txt")
                            ' An error or timeout for file 52 throws here and skips to the catch.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 52 changes only a visible front page.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows file 52 after this line.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The handler ends after file 52 is shown.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The outer catch for value 52 ends the tick on any exception from the check
                    ' or offline writes.
                    Exit Sub
                End Try
            End If
            ' Value 53 is drawn with the same 1 in 60 chance as the rest, independent of earlier
            ' ticks.
            If intgetdatatimer = 53 Then
                Try
                    ' When no connection exists, value 53 shows the placeholder instead of
                    ' requesting its file.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 53 ends in 53, the same number as the tested
                            ' value.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg53.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 53 does not update this screen's ticker.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 53's text is written to this screen's ticker in full.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Any failure for file 53 ends the tick here, and the tickers keep
                            ' their text.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 53 writes the placeholder to this screen's ticker.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' Over a week of 2,016 ticks, value 54 is expected about 33.6 times.
            If intgetdatatimer = 54 Then
                Try
                    ' A false result here sends value 54 to the placeholder path.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg54.txt")
                            ' A failed response for file 54 throws here and goes to the catch.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Only an empty file 54 leads to the front-page-only placeholder.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows file 54 in full.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' With file 54 shown, the handler ends.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The outer catch for value 54 ends the tick on any exception in the check or
                    ' offline writes.
                    Exit Sub
                End Try
            End If
            ' Value 55 is drawn on average 0.2 times an hour, like every other value.
            If intgetdatatimer = 55 Then
                Try
                    ' Value 55 makes no request when the machine has no connection.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 55 ends in 55 and is requested only on that
                            ' draw.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg55.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 55 leaves this screen's ticker as it was.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 55's text replaces this screen's ticker text.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Failures while fetching file 55 end the tick with no ticker change.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 55 writes the placeholder to this screen's ticker.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' The chance of value 56 in the next hour is about 18 percent, the same as for any
            ' value.
            If intgetdatatimer = 56 Then
                Try
                    ' A false result for value 56 goes straight to the placeholder writes.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg56.txt")
                            ' An error status for file 56 throws here and skips the reader.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 56 writes only to a visible front page.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows the whole of file 56.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' The tick ends once file 56 is shown.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The outer catch for value 56 ends the tick quietly on any exception.
                    Exit Sub
                End Try
            End If
            ' Value 57 is one of the last four values. Together those four are drawn on one tick
            ' in fifteen.
            If intgetdatatimer = 57 Then
                Try
                    ' No request for file 57 is made while the machine reports no connection.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 57 ends in 57, which is the only difference
                            ' from the blocks around it.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg57.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' Only a zero-length file 57 is treated as empty.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 57's text goes to this screen's ticker.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Any failure for file 57 leaves the tickers unchanged and ends the
                            ' tick.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 57 writes the placeholder to this screen's ticker.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' The chance that value 58 is drawn on a given tick is 1 in 60, about 1.7 percent.
            If intgetdatatimer = 58 Then
                Try
                    ' Value 58 takes the placeholder path only when no network is present.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg58.txt")
                            ' An error or timeout for file 58 throws here, before any text is
                            ' read.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 58 does not touch this screen's ticker.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows file 58 in full.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            ' After file 58 is shown, the handler ends.
                            Exit Sub
                        Catch ex As Exception
                            Exit Sub
                        End Try
                    Else
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' The outer catch for value 58 ends the tick on any exception from the check
                    ' or offline writes.
                    Exit Sub
                End Try
            End If
            ' Value 59 is one of the last two possible draws. Together they come up on one tick in
            ' thirty.
            If intgetdatatimer = 59 Then
                Try
                    ' A false result for value 59 writes the placeholder without contacting the
                    ' server.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 59 ends in 59 and is used only for that draw.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg59.txt")
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 59 writes the placeholder only to a visible front
                            ' page.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' File 59's text replaces this screen's ticker text.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' Any failure while fetching file 59 ends the tick with both tickers
                            ' unchanged.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 59 writes the placeholder to this screen's ticker.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            End If
            ' 60 is the highest value Next(1, 61) can return, so this is the last branch. A larger
            ' range would need more branches and more files.
            If intgetdatatimer = 60 Then
                ' Outer guard for value 60. It catches exceptions from the connectivity check and
                ' the offline writes, as in the other blocks.
                Try
                    ' When no connection exists, file 60 is not requested and the placeholder is
                    ' shown.
                    If My.Computer.Network.IsAvailable Then
                        Try
                            ' The address for value 60 ends in 60, the highest file number this
                            ' handler ever requests.
                            Dim request As HttpWebRequest = WebRequest.Create("https://news.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg60.txt")
                            ' An error status or timeout for file 60 throws here and skips the
                            ' reader and the writes.
                            Dim response As HttpWebResponse = request.GetResponse()
                            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                            Dim Data As String = reader.ReadToEnd()
                            ' An empty file 60 leaves this screen's ticker as it was and writes
                            ' only to a visible front page.
                            If Data.ToString = "" Then
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = "dordaRix"
                                End If
                            Else
                                ' This screen's ticker shows the full text of file 60.
                                RollingText.Text = Data.ToString
                                If FrontPage.Visible Then
                                    FrontPage.RollingText.Text = Data.ToString
                                End If
                            End If
                            Exit Sub
                        Catch ex As Exception
                            ' A failure with file 60 ends the tick here, and the tickers keep
                            ' their earlier text.
                            Exit Sub
                        End Try
                    Else
                        ' Offline, value 60 writes the placeholder to this screen's ticker, like
                        ' every other value.
                        RollingText.Text = "dordaRix"
                        If FrontPage.Visible Then
                            FrontPage.RollingText.Text = "dordaRix"
                        End If
                        Exit Sub
                    End If
                Catch
                    ' After this block the method has only the outer Catch and End Sub left, so an
                    ' exception here ends the tick without any further writes.
                    Exit Sub
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
