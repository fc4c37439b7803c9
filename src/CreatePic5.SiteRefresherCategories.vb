Option Compare Text
Imports System.Runtime.CompilerServices
Imports System.Net.Mime.MediaTypeNames
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the sixty radio-button captions from text files on the web server. It makes one
    ''' request per button, one after another, in button order from RadioButton1 to RadioButton60.
    ''' Every control Text assignment happens inside this method, so it has to run on the thread
    ''' that owns the form, because Windows Forms controls are bound to the thread that created
    ''' them. With default HttpWebRequest settings, each GetResponse may wait up to 100 seconds.
    ''' Sixty unreachable files can therefore hold the caller for 60 × 100 = 6,000 seconds, about
    ''' 100 minutes.
    ''' </summary>
    Public Sub SiteRefresher()
        ' The outer handler only sees exceptions that escape the per-button blocks, since each of
        ' those catches Exception itself. One example is a failure of the availability check.
        ' Reaching this handler ends the method with the remaining captions unchanged.
        Try
            ' GetIsNetworkAvailable only reports that some interface other than loopback or tunnel
            ' is up; it does not prove the server can be reached. When it returns False, no button
            ' is touched, and every caption keeps whatever text it had before, whether from the
            ' designer or from an earlier call. When it returns True, all sixty buttons are
            ' assigned, either the downloaded text or a blank.
            If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then
                ' Each file sits in its own Try, so a failed download blanks only its own button
                ' and the remaining blocks still run. Within a block the steps are fixed: create
                ' the request, wait for the response, read the whole body, then set the caption.
                ' An exception at any step skips straight to the blank.
                Try

                    ' WebRequest.Create picks the request class from the URI scheme, and the CType
                    ' to HttpWebRequest only succeeds for http and https. A malformed address or
                    ' any other scheme throws here, and the Catch turns that into a blank caption.
                    ' A mistyped path therefore shows up as an empty button rather than as an
                    ' error.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/MIX/MIX.txt"), System.Net.HttpWebRequest)
                    ' GetResponse throws a WebException for any status outside the success range,
                    ' so a missing file or a server error never reaches the reader, and the button
                    ' is blanked. Redirects are followed by default before that check. The call
                    ' waits up to the default Timeout of 100,000 ms before giving up.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    ' The single-argument StreamReader decodes as UTF-8 unless the body starts
                    ' with a byte-order mark. It does not look at the charset in the Content-Type
                    ' header. Non-ASCII text saved in a single-byte code page therefore comes out
                    ' with replacement characters in the caption.
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    ' ReadToEnd returns the whole body as one string, and returns an empty string
                    ' rather than Nothing when the body has no bytes. A connection that drops
                    ' while reading throws here and blanks the button, so a half-read caption is
                    ' never assigned.
                    Dim rs1 As String = sr.ReadToEnd
                    ' Option Compare Text makes this = a culture-aware, case-insensitive
                    ' comparison rather than a length check, so case plays no part in the test. An
                    ' empty file takes this branch and sets the same blank that a failed download
                    ' sets, so the button cannot tell the two apart.
                    If rs1.ToLower = "" Then
                        ' Assigning the blank explicitly also clears any caption left from an
                        ' earlier call, matching what the Catch does on failure.
                        RadioButton1.Text = ""
                    Else
                        ' The body becomes the caption verbatim, with no trimming or splitting. A
                        ' trailing line break, or several lines in the file, are carried into the
                        ' button text.
                        RadioButton1.Text = rs1
                    End If

                Catch ex As Exception
                    ' Blanking on failure means that, once the network is reported available, a
                    ' button never keeps a caption from an earlier call. Old text is replaced even
                    ' when the new download fails.
                    RadioButton1.Text = ""
                End Try
                ' Each Try declares its own myWebRequest, myWebResponse, sr and rs1. A variable
                ' declared with Dim inside a Try block is visible only inside that block, so all
                ' sixty blocks can reuse the same names without clashing. Nothing read for
                ' RadioButton1 can leak into this block's test or caption.
                Try

                    ' This is the only caption read from outside the CATEGORIES tree. Its file
                    ' name does not repeat its folder name the way the others do, so it does not
                    ' fit the path pattern used by the blocks that follow.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/NewsClic/CatNews.txt"), System.Net.HttpWebRequest)
                    ' The request goes out with the HttpWebRequest defaults: method GET, no
                    ' credentials, no extra headers and the system proxy. A file that demands
                    ' authentication therefore answers with status 401, GetResponse throws, and
                    ' the news button is blanked like any other failure.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    ' ToLower only shapes the value being tested. The Else branch assigns rs1
                    ' itself, so the caption keeps its original case. ToLower uses the current
                    ' culture, but no culture turns a non-empty string into an empty one, so
                    ' lowering never changes which branch runs.
                    If rs1.ToLower = "" Then
                        RadioButton2.Text = ""
                    Else
                        ' Worked case: a news file holding the ten characters Local News makes the
                        ' test above False, and RadioButton2 shows exactly those ten characters.
                        RadioButton2.Text = rs1
                    End If

                Catch ex As Exception
                    ' The news caption is blanked on failure the same way as the category
                    ' captions; nothing in this block treats it differently.
                    RadioButton2.Text = ""
                End Try
                ' No failure carries from one block to the next. If the news request above waited
                ' its full 100 seconds and failed, this block still builds a new request with its
                ' own full timeout, so slow blocks add up rather than cutting the run short.
                Try

                    ' From here the CATL files fill buttons at a fixed offset: CATLn goes to
                    ' RadioButton(n + 2). CATL1 lands on RadioButton3, and CATL18 on
                    ' RadioButton20. Every path in the series repeats the folder name as the file
                    ' name, in the form CATLn/CATLn.txt.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL1/CATL1.txt"), System.Net.HttpWebRequest)
                    ' HttpWebRequest follows redirects until MaximumAutomaticRedirections, 50 by
                    ' default, is exceeded. A longer chain throws a WebException and blanks
                    ' RadioButton3. When a redirect succeeds, the caption is the body served at
                    ' the final location, not at the address written in this block.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    ' When the body begins with a UTF-8 or UTF-16 byte-order mark, the reader uses
                    ' the mark to choose the decoding and leaves it out of the returned string.
                    ' The mark itself therefore never appears in the caption.
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    ' Only a body that compares equal to the empty string takes this branch. A
                    ' file holding three spaces is not equal to "" under the text comparison, so
                    ' it goes to the Else branch. RadioButton3 then gets a three-character caption
                    ' that looks blank but is not the empty string the other paths set.
                    If rs1.ToLower = "" Then
                        RadioButton3.Text = ""
                    Else
                        ' While UseMnemonic keeps its default of True, an ampersand in the file is
                        ' read as a mnemonic marker. For example, Arts&Crafts shows as ArtsCrafts
                        ' with the C underlined, and a file has to contain && to show a single
                        ' ampersand.
                        RadioButton3.Text = rs1
                    End If


                Catch ex As Exception
                    ' An exception thrown inside a Catch is not handled by the same Try. If this
                    ' assignment itself threw, for example because the method was running on a
                    ' thread other than the form's, control would pass straight to the outer
                    ' handler. RadioButton4 through RadioButton60 would then keep their old
                    ' captions.
                    RadioButton3.Text = ""
                End Try
                ' Worked mapping: CATL2 plus the offset of 2 gives RadioButton4, which this block
                ' names in its empty, success and failure assignments.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL2/CATL2.txt"), System.Net.HttpWebRequest)
                    ' The Catch takes a WebException that carries a response, such as a 404 for a
                    ' missing file, and also one that carries none, such as a failed name lookup.
                    ' ex is never read, so every cause produces the same blank and nothing records
                    ' which one happened.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    ' ReadToEnd is bounded by the request's ReadWriteTimeout, 300,000 ms by
                    ' default, rather than by the 100-second Timeout that covers GetResponse. A
                    ' server that sends its headers and then stalls can hold this line for up to
                    ' five minutes. The read then fails and RadioButton4 is blanked.
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton4.Text = ""
                    Else
                        RadioButton4.Text = rs1
                    End If


                Catch ex As Exception
                    RadioButton4.Text = ""
                End Try
                ' CATL3 plus 2 gives RadioButton5. All three assignments in this block have to
                ' name that button for the mapping to hold.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL3/CATL3.txt"), System.Net.HttpWebRequest)
                    ' Success is judged by status code alone. Suppose the server answers a missing
                    ' file with status 200 and an error page. GetResponse returns normally, and
                    ' that page's text becomes the caption of RadioButton5, because nothing here
                    ' checks the Content-Type or the shape of the body.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    ' ReadToEnd has no size limit and keeps reading until the body ends. A file of
                    ' several kilobytes therefore becomes a caption of the same length, all of it
                    ' placed on one radio button.
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton5.Text = ""
                    Else
                        RadioButton5.Text = rs1
                    End If


                Catch ex As Exception
                    RadioButton5.Text = ""
                End Try
                ' CATL4 plus 2 gives RadioButton6.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL4/CATL4.txt"), System.Net.HttpWebRequest)
                    ' A 204 No Content reply counts as success. GetResponse returns normally,
                    ' ReadToEnd yields an empty string, and the If below takes the blank branch,
                    ' giving RadioButton6 the same result as a failed request.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    ' A new reader is built for each file, so the choice between mark-driven
                    ' decoding and the UTF-8 default is made file by file. A file saved as UTF-16
                    ' with a mark and another saved as plain UTF-8 are both decoded correctly in
                    ' the same run.
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    ' Because the comparison is culture-aware, a body made only of characters that
                    ' the culture comparison ignores, such as soft hyphens, can compare equal to
                    ' "". Such a body takes the blank branch even though rs1 has a length above
                    ' zero.
                    If rs1.ToLower = "" Then
                        RadioButton6.Text = ""
                    Else
                        RadioButton6.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton6.Text = ""
                End Try
                ' CATL5 plus 2 gives RadioButton7.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL5/CATL5.txt"), System.Net.HttpWebRequest)
                    ' Over https, certificate validation happens while GetResponse runs. A
                    ' certificate that fails validation raises a WebException on this line and
                    ' RadioButton7 is blanked, since nothing in this method replaces the default
                    ' validation.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton7.Text = ""
                    Else
                        RadioButton7.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton7.Text = ""
                End Try
                ' CATL6 plus 2 gives RadioButton8.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL6/CATL6.txt"), System.Net.HttpWebRequest)
                    ' The availability check ran once, before the first block. If the network
                    ' drops partway through, say right after this block, each later block fails on
                    ' its own and blanks its button. One run can therefore leave the earlier
                    ' captions filled and the later ones empty.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton8.Text = ""
                    Else
                        ' Setting Text does not touch Checked. If RadioButton8 was the selected
                        ' button, it stays selected whether it receives new text here or a blank
                        ' in the Catch.
                        RadioButton8.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton8.Text = ""
                End Try
                Try

                    ' Offset check for the middle of the CATL run: CATL7 plus 2 gives
                    ' RadioButton9.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL7/CATL7.txt"), System.Net.HttpWebRequest)
                    ' The 100-second wait applies only when a request goes unanswered. A server
                    ' that refuses the connection makes GetResponse throw almost at once, so sixty
                    ' refusals finish far sooner than the worst case of sixty silent requests.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton9.Text = ""
                    Else
                        RadioButton9.Text = rs1
                    End If


                Catch ex As Exception
                    RadioButton9.Text = ""
                End Try
                ' CATL8 plus 2 gives RadioButton10. No block reads anything another block writes,
                ' so reordering the blocks would change only the order in which buttons are filled
                ' and the timing, not the captions.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL8/CATL8.txt"), System.Net.HttpWebRequest)
                    ' The CType on the response cannot fail for a request created as
                    ' HttpWebRequest, because its GetResponse returns an HttpWebResponse. Failures
                    ' on this line come from the network call itself, not from the conversion.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton10.Text = ""
                    Else
                        RadioButton10.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton10.Text = ""
                End Try
                ' CATL9 plus 2 gives RadioButton11, the last single-digit file of the CATL series.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL9/CATL9.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    ' When the server sends the body in chunks instead of declaring a
                    ' Content-Length, ReadToEnd keeps reading until the final chunk. The caption
                    ' holds the whole body either way.
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton11.Text = ""
                    Else
                        RadioButton11.Text = rs1
                    End If


                Catch ex As Exception
                    RadioButton11.Text = ""
                End Try
                Try

                    ' Two-digit file numbers keep the same offset: CATL10 plus 2 gives
                    ' RadioButton12.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL10/CATL10.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    ' The empty test looks at the decoded text, not the raw bytes. A file
                    ' containing only a UTF-8 byte-order mark decodes to an empty string because
                    ' the reader drops the mark. It therefore takes this branch and RadioButton12
                    ' is blanked.
                    If rs1.ToLower = "" Then
                        RadioButton12.Text = ""
                    Else
                        RadioButton12.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton12.Text = ""
                End Try
                ' CATL11 plus 2 gives RadioButton13.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL11/CATL11.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton13.Text = ""
                    Else
                        ' The caption is whatever the server returns at the moment of the request,
                        ' and nothing in this method keeps a previous copy. A file edited on the
                        ' server between two calls changes RadioButton13 on the next call.
                        RadioButton13.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton13.Text = ""
                End Try
                ' CATL12 plus 2 gives RadioButton14.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL12/CATL12.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton14.Text = ""
                    Else
                        RadioButton14.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton14.Text = ""
                End Try
                ' CATL13 plus 2 gives RadioButton15.
                Try

                    ' A misspelled host name still forms a valid Uri, so Create succeeds here. The
                    ' failure comes one line later, from GetResponse, as a name-resolution error,
                    ' and the button is blanked by the Catch.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL13/CATL13.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton15.Text = ""
                    Else
                        RadioButton15.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton15.Text = ""
                End Try
                ' CATL14 plus 2 gives RadioButton16.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL14/CATL14.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton16.Text = ""
                    Else
                        RadioButton16.Text = rs1
                    End If


                Catch ex As Exception
                    RadioButton16.Text = ""
                End Try
                ' CATL15 plus 2 gives RadioButton17.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL15/CATL15.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton17.Text = ""
                    Else
                        RadioButton17.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton17.Text = ""
                End Try
                ' CATL16 plus 2 gives RadioButton18.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL16/CATL16.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton18.Text = ""
                    Else
                        RadioButton18.Text = rs1
                    End If


                Catch ex As Exception
                    RadioButton18.Text = ""
                End Try
                ' CATL17 plus 2 gives RadioButton19, the second-to-last button of the CATL series.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL17/CATL17.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton19.Text = ""
                    Else
                        RadioButton19.Text = rs1
                    End If


                Catch ex As Exception
                    RadioButton19.Text = ""
                End Try
                Try

                    ' CATL18 ends the first series, and RadioButton20 is the last button it fills.
                    ' The next block starts the CAT series at RadioButton21.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATL18/CATL18.txt"), System.Net.HttpWebRequest)
                    ' Worst-case timing at this point: twenty buttons have been handled. If every
                    ' GetResponse so far waited its full 100 seconds, 20 × 100 = 2,000 seconds,
                    ' about 33 minutes, pass before RadioButton21 is reached.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton20.Text = ""
                    Else
                        RadioButton20.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton20.Text = ""
                End Try
                Try

                    ' The CAT series uses an offset of 20: CATn goes to RadioButton(n + 20). CAT1
                    ' fills RadioButton21 and CAT10 fills RadioButton30. The names CAT1 and CATL1
                    ' differ by one letter, and mixing them up points a button at the other
                    ' series' file.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CAT1/CAT1.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton21.Text = ""
                    Else
                        RadioButton21.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton21.Text = ""
                End Try
                ' CAT2 plus 20 gives RadioButton22. The CAT blocks follow the CATL path pattern
                ' with one letter fewer and a larger offset.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CAT2/CAT2.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton22.Text = ""
                    Else
                        RadioButton22.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton22.Text = ""
                End Try
                ' CAT3 plus 20 gives RadioButton23.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CAT3/CAT3.txt"), System.Net.HttpWebRequest)
                    ' While GetResponse waits here, the form's thread is busy inside this method,
                    ' so the window processes no messages. It cannot repaint, move or answer
                    ' clicks until all sixty blocks have finished.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton23.Text = ""
                    Else
                        RadioButton23.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton23.Text = ""
                End Try
                ' CAT4 plus 20 gives RadioButton24.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CAT4/CAT4.txt"), System.Net.HttpWebRequest)
                    ' No User-Agent header is sent, since HttpWebRequest.UserAgent is Nothing by
                    ' default. A server that refuses such requests answers with an error status,
                    ' GetResponse throws, and RadioButton24 is blanked.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton24.Text = ""
                    Else
                        RadioButton24.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton24.Text = ""
                End Try
                ' CAT5 plus 20 gives RadioButton25, halfway through the ten CAT files.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CAT5/CAT5.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton25.Text = ""
                    Else
                        RadioButton25.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton25.Text = ""
                End Try
                ' CAT6 plus 20 gives RadioButton26.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CAT6/CAT6.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton26.Text = ""
                    Else
                        RadioButton26.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton26.Text = ""
                End Try
                ' CAT7 plus 20 gives RadioButton27.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CAT7/CAT7.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton27.Text = ""
                    Else
                        RadioButton27.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton27.Text = ""
                End Try
                ' CAT8 plus 20 gives RadioButton28.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CAT8/CAT8.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton28.Text = ""
                    Else
                        RadioButton28.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton28.Text = ""
                End Try
                ' CAT9 plus 20 gives RadioButton29.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CAT9/CAT9.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton29.Text = ""
                    Else
                        RadioButton29.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton29.Text = ""
                End Try
                Try

                    ' Last file of the CAT series: 10 plus the offset of 20 gives RadioButton30.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CAT10/CAT10.txt"), System.Net.HttpWebRequest)
                    ' If every request so far, this one included, waited its full 100 seconds,
                    ' then 30 × 100 = 3,000 seconds, or 50 minutes, have passed when this line
                    ' gives up. The CATB series has not yet begun at that point.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton30.Text = ""
                    Else
                        RadioButton30.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton30.Text = ""
                End Try
                Try

                    ' The CATB series uses an offset of 30: CATBn goes to RadioButton(n + 30).
                    ' CATB1 fills RadioButton31, and CATB30 fills RadioButton60, the last button.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB1/CATB1.txt"), System.Net.HttpWebRequest)
                    ' The blocks run in button order, and only the outer handler can end the
                    ' method early. A run cut short therefore leaves buttons updated from
                    ' RadioButton1 up to some point and unchanged captions after it, never a
                    ' scattered mix.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton31.Text = ""
                    Else
                        RadioButton31.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton31.Text = ""
                End Try
                ' CATB2 plus 30 gives RadioButton32.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB2/CATB2.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton32.Text = ""
                    Else
                        RadioButton32.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton32.Text = ""
                End Try
                ' CATB3 plus 30 gives RadioButton33.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB3/CATB3.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton33.Text = ""
                    Else
                        RadioButton33.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton33.Text = ""
                End Try
                ' CATB4 plus 30 gives RadioButton34.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB4/CATB4.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton34.Text = ""
                    Else
                        RadioButton34.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton34.Text = ""
                End Try
                ' CATB5 plus 30 gives RadioButton35.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB5/CATB5.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton35.Text = ""
                    Else
                        RadioButton35.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton35.Text = ""
                End Try
                ' CATB6 plus 30 gives RadioButton36.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB6/CATB6.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton36.Text = ""
                    Else
                        RadioButton36.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton36.Text = ""
                End Try
                ' CATB7 plus 30 gives RadioButton37.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB7/CATB7.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton37.Text = ""
                    Else
                        RadioButton37.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton37.Text = ""
                End Try
                ' CATB8 plus 30 gives RadioButton38.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB8/CATB8.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton38.Text = ""
                    Else
                        RadioButton38.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton38.Text = ""
                End Try
                ' CATB9 plus 30 gives RadioButton39.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB9/CATB9.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton39.Text = ""
                    Else
                        RadioButton39.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton39.Text = ""
                End Try
                Try

                    ' Midpoint check for the CATB series: CATB10 plus 30 gives RadioButton40.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB10/CATB10.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    ' A file saved as UTF-16 without a byte-order mark is still decoded as UTF-8.
                    ' For plain Latin letters, rs1 then holds each letter followed by a null
                    ' character instead of the intended text.
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton40.Text = ""
                    Else
                        RadioButton40.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton40.Text = ""
                End Try
                ' CATB11 plus 30 gives RadioButton41.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB11/CATB11.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton41.Text = ""
                    Else
                        RadioButton41.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton41.Text = ""
                End Try
                ' CATB12 plus 30 gives RadioButton42.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB12/CATB12.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton42.Text = ""
                    Else
                        RadioButton42.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton42.Text = ""
                End Try
                ' CATB13 plus 30 gives RadioButton43.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB13/CATB13.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton43.Text = ""
                    Else
                        RadioButton43.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton43.Text = ""
                End Try
                ' CATB14 plus 30 gives RadioButton44.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB14/CATB14.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    ' GetResponse on the line above returns as soon as the status line and headers
                    ' arrive, and the body is read here through sr. A failure in the body
                    ' therefore surfaces on this line or the next, not in GetResponse.
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton44.Text = ""
                    Else
                        RadioButton44.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton44.Text = ""
                End Try
                ' CATB15 plus 30 gives RadioButton45.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB15/CATB15.txt"), System.Net.HttpWebRequest)
                    ' When the system proxy is in use and it demands its own authentication, it
                    ' answers with status 407. No proxy credentials are set on the request, so
                    ' GetResponse throws and RadioButton45 is blanked.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton45.Text = ""
                    Else
                        RadioButton45.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton45.Text = ""
                End Try
                ' CATB16 plus 30 gives RadioButton46.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB16/CATB16.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton46.Text = ""
                    Else
                        RadioButton46.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton46.Text = ""
                End Try
                Try

                    ' CATB17 goes to RadioButton47 by the same offset of 30.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB17/CATB17.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton47.Text = ""
                    Else
                        RadioButton47.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton47.Text = ""
                End Try
                ' CATB18 plus 30 gives RadioButton48.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB18/CATB18.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton48.Text = ""
                    Else
                        RadioButton48.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton48.Text = ""
                End Try
                ' CATB19 plus 30 gives RadioButton49.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB19/CATB19.txt"), System.Net.HttpWebRequest)
                    ' For https, the TLS versions offered come from
                    ' ServicePointManager.SecurityProtocol for the whole process. A server that
                    ' accepts none of the enabled versions fails the handshake inside GetResponse,
                    ' and RadioButton49 is blanked.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton49.Text = ""
                    Else
                        RadioButton49.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton49.Text = ""
                End Try
                ' CATB20 plus 30 gives RadioButton50, two-thirds of the way through the CATB
                ' files.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB20/CATB20.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton50.Text = ""
                    Else
                        RadioButton50.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton50.Text = ""
                End Try
                ' CATB21 plus 30 gives RadioButton51.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB21/CATB21.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton51.Text = ""
                    Else
                        RadioButton51.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton51.Text = ""
                End Try
                ' CATB22 plus 30 gives RadioButton52.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB22/CATB22.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        ' For a zero-length rs1, both branches assign the same empty string. The
                        ' two branches give different captions only when rs1 has characters but
                        ' the text comparison still finds it equal to "", as with the ignorable
                        ' characters noted earlier.
                        RadioButton52.Text = ""
                    Else
                        RadioButton52.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton52.Text = ""
                End Try
                ' CATB23 plus 30 gives RadioButton53.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB23/CATB23.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton53.Text = ""
                    Else
                        RadioButton53.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton53.Text = ""
                End Try
                ' CATB24 plus 30 gives RadioButton54.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB24/CATB24.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton54.Text = ""
                    Else
                        RadioButton54.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton54.Text = ""
                End Try
                ' CATB25 plus 30 gives RadioButton55.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB25/CATB25.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton55.Text = ""
                    Else
                        RadioButton55.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton55.Text = ""
                End Try
                ' CATB26 plus 30 gives RadioButton56.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB26/CATB26.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton56.Text = ""
                    Else
                        RadioButton56.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton56.Text = ""
                End Try
                ' CATB27 plus 30 gives RadioButton57.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB27/CATB27.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton57.Text = ""
                    Else
                        RadioButton57.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton57.Text = ""
                End Try
                ' CATB28 plus 30 gives RadioButton58.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB28/CATB28.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton58.Text = ""
                    Else
                        RadioButton58.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton58.Text = ""
                End Try
                ' Counting the series: MIX and the news file take buttons 1 and 2, CATL1 to CATL18
                ' take 3 to 20, CAT1 to CAT10 take 21 to 30, and CATB1 to CATB30 take 31 to 60.
                ' That is 2 + 18 + 10 + 30 = 60 blocks, one request each.
                Try

                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB29/CATB29.txt"), System.Net.HttpWebRequest)
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton59.Text = ""
                    Else
                        RadioButton59.Text = rs1
                    End If

                Catch ex As Exception
                    RadioButton59.Text = ""
                End Try
                Try

                    ' Last request of the method. Each block writes out its file-to-button pairing
                    ' by hand rather than computing it. Adding a caption means a new block that
                    ' names its own button in the empty, success and blank-on-failure lines.
                    ' Moving an existing file to another button means editing those same three
                    ' lines in its block.
                    Dim myWebRequest As System.Net.HttpWebRequest = CType(System.Net.WebRequest.Create("https://files.example/ClicBrowse/CATEGORIES/CATB30/CATB30.txt"), System.Net.HttpWebRequest)
                    ' This is the sixtieth request. In the worst case it starts after 59 × 100 =
                    ' 5,900 seconds and adds up to 100 more of its own, which reaches the
                    ' 6,000-second total of the whole method.
                    Dim myWebResponse As System.Net.HttpWebResponse = CType(myWebRequest.GetResponse(), System.Net.HttpWebResponse)
                    Dim sr As New System.IO.StreamReader(myWebResponse.GetResponseStream)
                    Dim rs1 As String = sr.ReadToEnd
                    If rs1.ToLower = "" Then
                        RadioButton60.Text = ""
                    Else
                        ' This line and the Catch below are the last places the method changes a
                        ' caption. The caller gets control back only after one of them has run.
                        RadioButton60.Text = rs1
                    End If

                Catch ex As Exception
                    ' The method takes no arguments, returns nothing and lets no exception reach
                    ' its caller. The captions are the only record of each outcome, so a caller
                    ' that needs to know whether the downloads worked has to read the button texts
                    ' afterwards.
                    RadioButton60.Text = ""
                End Try
            End If
        Catch nb As Exception

        End Try
    End Sub
End Class
