Option Compare Text

Imports System.Windows.Forms
Imports System.IO
Imports System.IO.Packaging
Imports System.Security
Imports System
Imports System.Resources
Imports Microsoft.Win32
Imports System.Diagnostics
Imports System.Drawing.Image
Imports System.Runtime.InteropServices.Marshal
Imports System.Diagnostics.Process
Imports System.Convert
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic
Imports System.Net
Imports System.Data.OleDb


Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Searches the web for the text of the chosen scrolling line, or of the current page display,
    ''' with a randomly picked engine. It first reads a status file online. If that file is empty,
    ''' it opens the address from a second online file, and no search is made.
    ''' </summary>
    Sub doIt()
        ' Any failure here, such as a network error in either GetResponse or a failed read, ends
        ' the method without a message. Nothing is opened in that case.
        Try
            ' InFile gets the status body. ReadToEnd returns an empty string at end of stream,
            ' never Nothing, so the ToString call in the test below returns the same text and
            ' cannot fail on a null.
            Dim InFile As String

            ' WebRequest.Create returns an HttpWebRequest for an https address, so the assignment
            ' to an HttpWebRequest variable holds. The status file is fetched again on every call,
            ' before any control on the form is looked at, so each search costs one network
            ' request first.
            Dim myHttpWebRequest3 As HttpWebRequest = WebRequest.Create("https://downloads.example/links/search/SearchEngineStatus.txt")
            ' GetResponse is synchronous, so the calling thread waits here until the server
            ' answers. A reply with an error status such as 404 raises a WebException instead of
            ' returning. A missing status file therefore ends the method through the outer Catch,
            ' with neither search nor redirect.
            Dim myHttpWebResponse3 As HttpWebResponse = myHttpWebRequest3.GetResponse()
            ' This constructor detects a byte order mark and strips it from the text it returns. A
            ' status file holding nothing but a UTF-8 byte order mark therefore reads as empty and
            ' takes the redirect path.
            Dim myStreamReader3 As New StreamReader(myHttpWebResponse3.GetResponseStream())
            ' The whole body of the status file is kept. Only whether it is empty is checked,
            ' never what it says.
            InFile = myStreamReader3.ReadToEnd()

            ' Only a body of zero length counts as empty. A status file holding just a space or a
            ' line break takes the search path below, not the redirect. Option Compare Text does
            ' not change that for an empty string.
            If (InFile.ToString = "") Then

                Dim lol As String

                ' This second fetch follows the same pattern as the status fetch. If the status
                ' file is reachable and empty but this file fails or returns an error status, the
                ' outer Catch takes it and nothing is opened at all.
                Dim myHttpWebRequest As HttpWebRequest = WebRequest.Create("https://downloads.example/links/search/SearchEngine.txt")
                Dim myHttpWebResponse As HttpWebResponse = myHttpWebRequest.GetResponse()
                Dim myStreamReader As New StreamReader(myHttpWebResponse.GetResponseStream())
                ' The body is used as it is read, with nothing trimmed, so stray whitespace or a
                ' line break goes into the address built below.
                lol = myStreamReader.ReadToEnd()

                ' searchEngineUri stays Nothing unless TryCreate fills it. The AndAlso chain stops
                ' before Scheme or Host is read when parsing fails, so the Nothing value is never
                ' dereferenced.
                Dim searchEngineUri As Uri = Nothing
                If Uri.TryCreate("http://" + lol.ToString, UriKind.Absolute, searchEngineUri) AndAlso searchEngineUri.Scheme = Uri.UriSchemeHttp AndAlso Not String.IsNullOrEmpty(searchEngineUri.Host) Then
                    ' AbsoluteUri is the parsed, normalized form, so the shell gets the address as
                    ' Uri understands it rather than the raw file text. This launch has no inner
                    ' Try, unlike the search launches, so a failure here goes to the outer Catch.
                    Process.Start(searchEngineUri.AbsoluteUri)
                End If

            Else


                ' The ElseIf chain means only the first checked radio button counts, in order
                ' RBText1 to RBText8, then RBTextTop. If none is checked, nothing is opened.
                If (RBText1.Checked = True) Then
                    ' A search is made only when RBTextSearch is also checked. Otherwise this
                    ' branch does nothing, even when a line is chosen.
                    If (RBTextSearch.Checked = True) Then
                        ' The generator is created at each call, so it is seeded from the clock at
                        ' that moment.
                        Dim randomNumbergen As New Random
                        ' Only one draw is made per call. Each of the If tests below compares
                        ' against that single value, so at most one engine matches.
                        Dim randomNumberfrombeyond As Integer
                        ' Next(1, 7) returns 1 to 6 because the upper bound is exclusive. Across
                        ' those six values Google gets 1 and 6 and Bing gets 2 and 5, so each has
                        ' a 2 in 6 chance. Dogpile (3) and DuckDuckGo (4) each have 1 in 6.
                        randomNumberfrombeyond = randomNumbergen.Next(1, 7)

                        ' The engine tests are separate If blocks, not ElseIf, but the value does
                        ' not change between them, so at most one search opens per call. Each
                        ' branch keeps its own copy of this table. To change the odds, edit the
                        ' bounds passed to Next and the values tested, in all nine branches.
                        If (randomNumberfrombeyond = 1) Then
                            ' Each launch has its own Try. If the browser fails to start, the
                            ' error is ignored here and never reaches the outer handler.
                            Try
                                ' The control text is escaped into the query string, so an
                                ' ampersand, hash or plus stays part of the search. The same rule
                                ' holds for every engine address in this method.
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText1.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        ' A draw of 2 picks Bing. The fixed qs and form parameters after the query
                        ' never change; only the q value depends on the control text.
                        If (randomNumberfrombeyond = 2) Then
                            ' EscapeDataString runs inside this Try, so an exception from escaping
                            ' the text is swallowed here too, not only a failure to start the
                            ' browser.
                            Try
                                ' Worked example: a line reading cats & dogs is sent as
                                ' q=cats%20%26%20dogs, so the ampersand does not start a new
                                ' parameter. An empty line gives an empty q value, and the engine
                                ' page still opens.
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText1.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        ' A draw of 3 sends the query to Dogpile. Its fixed fcoid, fcop and fpid
                        ' values are passed through as they stand.
                        If (randomNumberfrombeyond = 3) Then
                            Try
                                ' Here the query sits in the middle of the address, after the
                                ' fixed parameters and before an empty ql. A raw ampersand in the
                                ' text would cut the q value short; the escaping turns it into %26
                                ' instead.
                                Process.Start("http://www.dogpile.com/search/web?fcoid=417&fcop=topnav&fpid=27&q=" + Uri.EscapeDataString(RollingText1.Text) + "&ql=")
                            Catch ex As Exception

                            End Try
                        End If
                        ' A draw of 4 picks DuckDuckGo, the only engine in this table whose
                        ' address uses https.
                        If (randomNumberfrombeyond = 4) Then
                            Try
                                ' The query is followed by an empty ia parameter. A plus sign in
                                ' the text is sent as %2B, so the engine sees a plus rather than a
                                ' space.
                                Process.Start("https://duckduckgo.com/?q=" + Uri.EscapeDataString(RollingText1.Text) + "&ia=")
                            Catch ex As Exception

                            End Try
                        End If
                        ' A draw of 5 repeats the Bing address from the draw of 2, which is how
                        ' Bing gets its second share of the range.
                        If (randomNumberfrombeyond = 5) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText1.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        ' A draw of 6 repeats the Google address from the draw of 1, which gives
                        ' Google its second share of the range.
                        If (randomNumberfrombeyond = 6) Then
                            Try
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText1.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 7) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText1.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                ElseIf (RBText2.Checked = True) Then
                    ' Same engine table and odds as the RBText1 branch, with RollingText2 as the
                    ' query.
                    If (RBTextSearch.Checked = True) Then
                        ' This branch declares its own generator and draw inside its If block, so
                        ' the names can repeat from branch to branch without clashing. Only one
                        ' branch runs per call, so only one draw is made.
                        Dim randomNumbergen As New Random
                        Dim randomNumberfrombeyond As Integer
                        ' Same 1 to 6 range as above: Google on 1 and 6, Bing on 2 and 5.
                        randomNumberfrombeyond = randomNumbergen.Next(1, 7)

                        If (randomNumberfrombeyond = 1) Then
                            Try
                                ' Text is read from the control when this line runs, so the search
                                ' uses what RollingText2 shows at that moment. Later changes to
                                ' the control do not touch an address already handed to
                                ' Process.Start.
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText2.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 2) Then
                            Try
                                ' Leading and trailing spaces in the control text are not trimmed.
                                ' Each one becomes %20 in the query, so a value with a space on
                                ' both sides of a word is sent as %20word%20.
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText2.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 3) Then
                            Try
                                ' Letters beyond ASCII are escaped as their UTF-8 bytes, so é is
                                ' sent as %C3%A9, which the engine reads back as the same letter.
                                Process.Start("http://www.dogpile.com/search/web?fcoid=417&fcop=topnav&fpid=27&q=" + Uri.EscapeDataString(RollingText2.Text) + "&ql=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 4) Then
                            Try
                                ' Line breaks are escaped as well: a carriage return and line feed
                                ' become %0D%0A. A multi-line value therefore stays inside the
                                ' single q parameter.
                                Process.Start("https://duckduckgo.com/?q=" + Uri.EscapeDataString(RollingText2.Text) + "&ia=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 5) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText2.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 6) Then
                            Try
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText2.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 7) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText2.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                ElseIf (RBText3.Checked = True) Then
                    ' Same engine table and odds as the RBText1 branch, with RollingText3 as the
                    ' query.
                    If (RBTextSearch.Checked = True) Then
                        ' RBText3 is tested only after RBText1 and RBText2 are found unchecked. If
                        ' an earlier one is also checked, that earlier line is searched and this
                        ' one is ignored.
                        Dim randomNumbergen As New Random
                        Dim randomNumberfrombeyond As Integer
                        ' Same 1 to 6 range as above: Google on 1 and 6, Bing on 2 and 5.
                        randomNumberfrombeyond = randomNumbergen.Next(1, 7)

                        If (randomNumberfrombeyond = 1) Then
                            Try
                                ' Each call that reaches a launch makes a new Process.Start call,
                                ' so running doIt again opens another search rather than reusing
                                ' the last one.
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText3.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 2) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText3.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 3) Then
                            Try
                                Process.Start("http://www.dogpile.com/search/web?fcoid=417&fcop=topnav&fpid=27&q=" + Uri.EscapeDataString(RollingText3.Text) + "&ql=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 4) Then
                            Try
                                ' Every branch builds the DuckDuckGo address the same way, and
                                ' only the control whose Text is escaped differs. A change to any
                                ' engine address has to be made in all nine branches to keep them
                                ' alike.
                                Process.Start("https://duckduckgo.com/?q=" + Uri.EscapeDataString(RollingText3.Text) + "&ia=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 5) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText3.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 6) Then
                            Try
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText3.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 7) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText3.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                    End If

                ElseIf (RBText4.Checked = True) Then
                    ' Same engine table and odds as the RBText1 branch, with RollingText4 as the
                    ' query.
                    If (RBTextSearch.Checked = True) Then
                        ' The status check above runs before any radio button is read, so this
                        ' branch is reached only when the status file had content. An empty status
                        ' file opens the redirect whatever RBText4 and RBTextSearch say.
                        Dim randomNumbergen As New Random
                        Dim randomNumberfrombeyond As Integer
                        ' Same 1 to 6 range as above: Google on 1 and 6, Bing on 2 and 5.
                        randomNumberfrombeyond = randomNumbergen.Next(1, 7)

                        If (randomNumberfrombeyond = 1) Then
                            Try
                                ' Google comes up on a draw of 1 or 6, as in the other branches.
                                ' Nothing stops the same engine from coming up on several calls in
                                ' a row.
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText4.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 2) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText4.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 3) Then
                            Try
                                Process.Start("http://www.dogpile.com/search/web?fcoid=417&fcop=topnav&fpid=27&q=" + Uri.EscapeDataString(RollingText4.Text) + "&ql=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 4) Then
                            Try
                                ' The escaped text goes between q= and &ia=. A line such as x=1 is
                                ' sent as x%3D1, so the equals sign does not split the parameter.
                                Process.Start("https://duckduckgo.com/?q=" + Uri.EscapeDataString(RollingText4.Text) + "&ia=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 5) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText4.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 6) Then
                            Try
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText4.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 7) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText4.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                    End If

                ElseIf (RBText5.Checked = True) Then
                    ' Same engine table and odds as the RBText1 branch, with RollingText5 as the
                    ' query.
                    If (RBTextSearch.Checked = True) Then
                        ' The RBTextSearch test sits inside each branch. With RBText5 checked and
                        ' RBTextSearch unchecked, the later branches are still skipped, so no
                        ' other line is tried instead.
                        Dim randomNumbergen As New Random
                        Dim randomNumberfrombeyond As Integer
                        ' Same 1 to 6 range as above: Google on 1 and 6, Bing on 2 and 5.
                        randomNumberfrombeyond = randomNumbergen.Next(1, 7)

                        If (randomNumberfrombeyond = 1) Then
                            Try
                                ' A launch failure, such as no handler registered for http
                                ' addresses, is caught by this inner Try. The remaining If blocks
                                ' still run, but none matches, so the method returns with nothing
                                ' opened.
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText5.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 2) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText5.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 3) Then
                            Try
                                Process.Start("http://www.dogpile.com/search/web?fcoid=417&fcop=topnav&fpid=27&q=" + Uri.EscapeDataString(RollingText5.Text) + "&ql=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 4) Then
                            Try
                                Process.Start("https://duckduckgo.com/?q=" + Uri.EscapeDataString(RollingText5.Text) + "&ia=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 5) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText5.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 6) Then
                            Try
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText5.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 7) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText5.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                ElseIf (RBText6.Checked = True) Then
                    ' Same engine table and odds as the RBText1 branch, with RollingText6 as the
                    ' query.
                    If (RBTextSearch.Checked = True) Then
                        Dim randomNumbergen As New Random
                        Dim randomNumberfrombeyond As Integer
                        ' Same 1 to 6 range as above: Google on 1 and 6, Bing on 2 and 5.
                        randomNumberfrombeyond = randomNumbergen.Next(1, 7)

                        If (randomNumberfrombeyond = 1) Then
                            Try
                                ' Question marks and hashes in RollingText6 are escaped as %3F and
                                ' %23. The engine receives them as part of the search words, not
                                ' as the start of a new address part.
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText6.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 2) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText6.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 3) Then
                            Try
                                Process.Start("http://www.dogpile.com/search/web?fcoid=417&fcop=topnav&fpid=27&q=" + Uri.EscapeDataString(RollingText6.Text) + "&ql=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 4) Then
                            Try
                                Process.Start("https://duckduckgo.com/?q=" + Uri.EscapeDataString(RollingText6.Text) + "&ia=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 5) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText6.Text) + "&qs=ds&form=QBLH")

                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 6) Then
                            Try
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText6.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 7) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText6.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                ElseIf (RBText7.Checked = True) Then
                    ' Same engine table and odds as the RBText1 branch, with RollingText7 as the
                    ' query.
                    If (RBTextSearch.Checked = True) Then
                        ' RBText7 is the seventh line tested in order, so it is searched only when
                        ' RBText1 to RBText6 are all unchecked.
                        Dim randomNumbergen As New Random
                        Dim randomNumberfrombeyond As Integer
                        ' Same 1 to 6 range as above: Google on 1 and 6, Bing on 2 and 5.
                        randomNumberfrombeyond = randomNumbergen.Next(1, 7)

                        If (randomNumberfrombeyond = 1) Then
                            Try
                                ' The h1, aq and oq parameters are sent unchanged on every Google
                                ' launch; only the q value depends on the control text.
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText7.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 2) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText7.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 3) Then
                            Try
                                Process.Start("http://www.dogpile.com/search/web?fcoid=417&fcop=topnav&fpid=27&q=" + Uri.EscapeDataString(RollingText7.Text) + "&ql=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 4) Then
                            Try
                                Process.Start("https://duckduckgo.com/?q=" + Uri.EscapeDataString(RollingText7.Text) + "&ia=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 5) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText7.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 6) Then
                            Try
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText7.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 7) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText7.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                ElseIf (RBText8.Checked = True) Then
                    ' Same engine table and odds as the RBText1 branch, with RollingText8 as the
                    ' query.
                    If (RBTextSearch.Checked = True) Then
                        ' RBText8 is the last numbered line. If it is unchecked too, only
                        ' RBTextTop remains before the chain ends with nothing opened.
                        Dim randomNumbergen As New Random
                        Dim randomNumberfrombeyond As Integer
                        ' Same 1 to 6 range as above: Google on 1 and 6, Bing on 2 and 5.
                        randomNumberfrombeyond = randomNumbergen.Next(1, 7)

                        If (randomNumberfrombeyond = 1) Then
                            Try
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText8.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 2) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText8.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 3) Then
                            Try
                                Process.Start("http://www.dogpile.com/search/web?fcoid=417&fcop=topnav&fpid=27&q=" + Uri.EscapeDataString(RollingText8.Text) + "&ql=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 4) Then
                            Try
                                Process.Start("https://duckduckgo.com/?q=" + Uri.EscapeDataString(RollingText8.Text) + "&ia=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 5) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText8.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 6) Then
                            Try
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(RollingText8.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 7) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(RollingText8.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                ElseIf (RBTextTop.Checked = True) Then
                    ' This branch searches for the text in CurrentWebPageDisp, not a scrolling
                    ' line. It still needs RBTextSearch to be checked.
                    If (RBTextSearch.Checked = True) Then
                        ' RBTextTop is tested last, so a checked numbered line takes precedence
                        ' over it.
                        Dim randomNumbergen As New Random
                        Dim randomNumberfrombeyond As Integer
                        ' Same 1 to 6 range as above: Google on 1 and 6, Bing on 2 and 5.
                        randomNumberfrombeyond = randomNumbergen.Next(1, 7)

                        If (randomNumberfrombeyond = 1) Then
                            Try
                                ' CurrentWebPageDisp.Text is escaped like the line texts. If it
                                ' holds a full address, the colon and slashes go out as %3A%2F%2F
                                ' inside the query, so the engine treats the address as search
                                ' words.
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(CurrentWebPageDisp.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 2) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(CurrentWebPageDisp.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 3) Then
                            Try
                                Process.Start("http://www.dogpile.com/search/web?fcoid=417&fcop=topnav&fpid=27&q=" + Uri.EscapeDataString(CurrentWebPageDisp.Text) + "&ql=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 4) Then
                            Try
                                Process.Start("https://duckduckgo.com/?q=" + Uri.EscapeDataString(CurrentWebPageDisp.Text) + "&ia=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 5) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(CurrentWebPageDisp.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 6) Then
                            Try
                                ' Each search launch here has its own inner Try, as in the other
                                ' branches. A failed search launch therefore never reaches the
                                ' outer Catch below, which receives failures from the network
                                ' reads and the redirect launch.
                                Process.Start("http://www.google.com/search?h1=en&q=" + Uri.EscapeDataString(CurrentWebPageDisp.Text) + "&aq=f&oq=")
                            Catch ex As Exception

                            End Try
                        End If
                        If (randomNumberfrombeyond = 7) Then
                            Try
                                Process.Start("http://www.bing.com/search?q=" + Uri.EscapeDataString(CurrentWebPageDisp.Text) + "&qs=ds&form=QBLH")
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                End If

            End If
        Catch ex As Exception

        End Try


    End Sub

End Class
