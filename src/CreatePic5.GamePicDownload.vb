Option Compare Text

Imports System.Net
Imports System.IO

Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Picks a number from 1 to 10 and asks the server for the text file that belongs to it. An
    ''' empty file or any failure puts the built-in mascot image in all eight slots. Otherwise the
    ''' matching PNG is downloaded into a slot. This must run on the thread that owns the form,
    ''' because it sets Image on the form's controls directly.
    ''' </summary>
    Public Sub GamePicSelect()
        ' This outer Try swallows anything the inner handlers let through, including a failure
        ' inside one of the Catch blocks, so callers never see an exception from this method.
        Try
            ' The Random object lives only for this call, so each call draws once from a fresh
            ' sequence and nothing from earlier draws carries over. The outcome of one call cannot
            ' influence the next.
            Dim r As New Random
            ' Random.Next excludes its upper bound, so i is a number from 1 to 10. Each call makes
            ' a new Random seeded from the system clock, so two calls made close together in time
            ' can draw the same number.
            Dim i = r.Next(1, 11)
            ' Exactly one of the ten branches runs per call, and they differ only in the number
            ' inside both file names. A draw of 4, for example, touches GamePic4.txt and
            ' GamePic4.png and nothing else. Widening the range passed to Next without adding a
            ' branch would let the extra values fall past every test, and the method would then
            ' return having sent no request and changed no slot.
            If i = 1 Then
                ' This inner Try is what turns a network or decoding failure into the mascot
                ' fallback. The outer handler alone would swallow the same error silently and
                ' leave every slot showing what it showed before.
                Try
                    ' Each run makes two requests in order. This text file decides whether a
                    ' picture is offered, and only then is the PNG fetched. If the text request
                    ' fails, the PNG is never requested.
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://content.example/gamepics/GamePic1.txt")
                    ' GetResponse throws a WebException for error statuses such as 404 or 500, and
                    ' for network or TLS failures. In each case the Catch fills all eight slots
                    ' with the mascot. The call is synchronous, so the calling thread waits for
                    ' the server, by default for up to 100 seconds.
                    Dim response As HttpWebResponse = request.GetResponse
                    ' StreamReader detects a byte order mark at the start of the body and does not
                    ' return it as text. A body made of a UTF-8 mark alone therefore also reads as
                    ' an empty string and takes the mascot path. Zero bytes read as empty under
                    ' any encoding.
                    Dim reader As New StreamReader(response.GetResponseStream)
                    ' The body is read only to test whether it is empty; its content is not used
                    ' in any other way.
                    Dim check = reader.ReadToEnd
                    ' Closing the response also closes the stream the reader wraps, which is why
                    ' the reader is not touched after this point. The body was already read in
                    ' full; moving this call above ReadToEnd would make the read fail and send
                    ' control to the Catch.
                    response.Close()
                    ' ReadToEnd returns an empty string, never Nothing, for an empty body, so
                    ' ToString cannot throw here. Only a truly empty body counts as empty: a body
                    ' holding just spaces or a line break does not equal "" and goes on to the
                    ' picture download. Option Compare Text does not change this comparison.
                    If check.ToString = "" Then
                        ' Every slot gets the mascot, not only the visible ones, so a slot that is
                        ' shown later also displays it.
                        GamePictureBox1.Image = My.Resources.MrClic
                        ' Assigning Image here does not dispose the picture the slot showed
                        ' before. SetGamePic differs: it disposes the image it replaces once the
                        ' new one is in place.
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        ' The slot set is fixed at eight. A ninth slot on the form would need its
                        ' own line in this block, in the Catch block and in the visibility chain
                        ' of every branch, or it would never receive either the mascot or a
                        ' picture.
                        GamePictureBox8.Image = My.Resources.MrClic
                        ' Leaves the method at once, which skips the picture download below when
                        ' the text file is empty.
                        Exit Sub
                    End If
                    ' The first visible slot, in order, gets the picture. When every slot is
                    ' hidden, nothing is loaded and each slot keeps whatever image it showed before.
                    If GamePictureBox1.Visible = True Then
                        ' The MemoryStream is not disposed here because a Bitmap built from a
                        ' stream keeps reading from it for as long as the image lives. Closing it
                        ' early would break later drawing. Bytes that are not a valid image make
                        ' the Bitmap constructor throw, and the Catch below handles that.
                        SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic1.png")
                    ElseIf GamePictureBox2.Visible = True Then
                        ' Slot 2 is tried only when slot 1 is hidden. Example: with slots 1 and 2
                        ' hidden and slot 3 visible, the chain skips to the third test and
                        ' downloads into slot 3 alone, while slots 4 to 8 keep their images even
                        ' if visible.
                        SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic1.png")
                    ElseIf GamePictureBox3.Visible = True Then
                        ' Visible reads False for a control whose parent container is hidden, even
                        ' when the control's own flag is set, so a slot inside a hidden panel is
                        ' passed over here just like a slot hidden directly. The same happens to
                        ' every slot while the form itself is not shown, and then every test in
                        ' the chain fails.
                        SetGamePic(GamePictureBox3, "https://content.example/gamepics/GamePic1.png")
                    ElseIf GamePictureBox4.Visible = True Then
                        SetGamePic(GamePictureBox4, "https://content.example/gamepics/GamePic1.png")
                    ElseIf GamePictureBox5.Visible = True Then
                        SetGamePic(GamePictureBox5, "https://content.example/gamepics/GamePic1.png")
                    ElseIf GamePictureBox6.Visible = True Then
                        SetGamePic(GamePictureBox6, "https://content.example/gamepics/GamePic1.png")
                    ElseIf GamePictureBox7.Visible = True Then
                        SetGamePic(GamePictureBox7, "https://content.example/gamepics/GamePic1.png")
                    ElseIf GamePictureBox8.Visible = True Then
                        ' With slots 1 to 7 hidden and slot 8 visible, this is the only download
                        ' made. With slot 8 hidden as well, the chain ends with no download and no
                        ' mascot, so one request is sent and no image changes.
                        SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic1.png")
                    End If
                Catch ex As Exception
                    ' Any failure in the request, the read or the image decoding ends up here. All
                    ' eight slots then show the mascot, including a slot that held a downloaded
                    ' picture before. The exception detail is not kept.
                    GamePictureBox1.Image = My.Resources.MrClic
                    ' A failure inside SetGamePic lands here before that method disposes anything,
                    ' because its disposal runs only after a successful assignment. The slot's old
                    ' image is then simply replaced by the mascot in this block.
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    ' After this last assignment, control passes the inner and outer End Try and
                    ' the method returns normally. The caller therefore cannot tell a failed
                    ' download from a successful one.
                    GamePictureBox8.Image = My.Resources.MrClic
                End Try
            ElseIf i = 2 Then
                ' Same steps as the first branch, using GamePic2.txt and GamePic2.png.
                Try
                    ' HttpWebRequest.Create returns a WebRequest, and storing it in an
                    ' HttpWebRequest variable is an implicit narrowing conversion. The conversion
                    ' succeeds because an https address yields an HttpWebRequest.
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://content.example/gamepics/GamePic2.txt")
                    ' While this call blocks, the form cannot repaint or handle input, since the
                    ' method runs on the thread that owns the form. A slow server therefore
                    ' freezes the whole window, not just the slot.
                    Dim response As HttpWebResponse = request.GetResponse
                    ' The reader is built over the live network stream, and ReadToEnd pulls the
                    ' whole body into memory. A large text file is downloaded completely even
                    ' though only whether it is empty is used.
                    Dim reader As New StreamReader(response.GetResponseStream)
                    Dim check = reader.ReadToEnd
                    response.Close()
                    ' The body has been fully read and the response closed before this test, so
                    ' the mascot path below makes no further network call.
                    If check.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                        ' Exit Sub leaves both the inner and the outer Try directly; neither Catch
                        ' runs, because no exception is involved.
                        Exit Sub
                    End If
                    If GamePictureBox1.Visible = True Then
                        ' The PNG address is fixed in each branch and not read from the text file.
                        ' The text content only decides whether a download happens and cannot
                        ' change which image is fetched.
                        SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic2.png")
                    ElseIf GamePictureBox2.Visible = True Then
                        SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic2.png")
                    ElseIf GamePictureBox3.Visible = True Then
                        SetGamePic(GamePictureBox3, "https://content.example/gamepics/GamePic2.png")
                    ElseIf GamePictureBox4.Visible = True Then
                        SetGamePic(GamePictureBox4, "https://content.example/gamepics/GamePic2.png")
                    ElseIf GamePictureBox5.Visible = True Then
                        SetGamePic(GamePictureBox5, "https://content.example/gamepics/GamePic2.png")
                    ElseIf GamePictureBox6.Visible = True Then
                        SetGamePic(GamePictureBox6, "https://content.example/gamepics/GamePic2.png")
                    ElseIf GamePictureBox7.Visible = True Then
                        SetGamePic(GamePictureBox7, "https://content.example/gamepics/GamePic2.png")
                    ElseIf GamePictureBox8.Visible = True Then
                        SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic2.png")
                    End If
                Catch ex As Exception
                    ' A failure here can come from either of the two requests or from decoding the
                    ' PNG. The Catch treats all three the same, so the slots cannot show which
                    ' step failed.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic
                End Try
            ElseIf i = 3 Then
                ' Same steps as the first branch, using GamePic3.txt and GamePic3.png.
                Try
                    ' Each branch repeats the request code in full, so a change to the request
                    ' settings, the fallback image or the slot order has to be made in all ten
                    ' branches to keep them behaving alike.
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://content.example/gamepics/GamePic3.txt")
                    ' HttpWebRequest follows server redirects by default, so when this address
                    ' redirects, the body tested below is the body of the final response rather
                    ' than of the redirect itself.
                    Dim response As HttpWebResponse = request.GetResponse
                    Dim reader As New StreamReader(response.GetResponseStream)
                    Dim check = reader.ReadToEnd
                    response.Close()
                    If check.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                        ' Returning here also skips the outer Catch. The outer handler only
                        ' matters for an exception that escapes the inner Catch itself.
                        Exit Sub
                    End If
                    If GamePictureBox1.Visible = True Then
                        ' SetGamePic makes a second, separate connection with a WebClient. Nothing
                        ' from the text request above, such as the response or its stream, is
                        ' reused for it.
                        SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic3.png")
                    ElseIf GamePictureBox2.Visible = True Then
                        SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic3.png")
                    ElseIf GamePictureBox3.Visible = True Then
                        SetGamePic(GamePictureBox3, "https://content.example/gamepics/GamePic3.png")
                    ElseIf GamePictureBox4.Visible = True Then
                        SetGamePic(GamePictureBox4, "https://content.example/gamepics/GamePic3.png")
                    ElseIf GamePictureBox5.Visible = True Then
                        SetGamePic(GamePictureBox5, "https://content.example/gamepics/GamePic3.png")
                    ElseIf GamePictureBox6.Visible = True Then
                        SetGamePic(GamePictureBox6, "https://content.example/gamepics/GamePic3.png")
                    ElseIf GamePictureBox7.Visible = True Then
                        SetGamePic(GamePictureBox7, "https://content.example/gamepics/GamePic3.png")
                    ElseIf GamePictureBox8.Visible = True Then
                        SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic3.png")
                    End If
                Catch ex As Exception
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic
                End Try
            ElseIf i = 4 Then
                ' Same steps as the first branch, using GamePic4.txt and GamePic4.png.
                Try
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://content.example/gamepics/GamePic4.txt")
                    ' A status such as 204 No Content is not an error for GetResponse, so it
                    ' returns normally with an empty body. The empty-body test below then sends
                    ' all eight slots to the mascot.
                    Dim response As HttpWebResponse = request.GetResponse
                    Dim reader As New StreamReader(response.GetResponseStream)
                    Dim check = reader.ReadToEnd
                    response.Close()
                    ' Example: a body of the single character 1 has length 1, so the test fails
                    ' and GamePic4.png is fetched; the character itself is never interpreted.
                    If check.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                        Exit Sub
                    End If
                    If GamePictureBox1.Visible = True Then
                        ' Only the first visible slot is filled per call. Showing pictures in
                        ' several slots takes several calls, and each call may draw a different
                        ' number and fetch a different picture.
                        SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic4.png")
                    ElseIf GamePictureBox2.Visible = True Then
                        SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic4.png")
                    ElseIf GamePictureBox3.Visible = True Then
                        SetGamePic(GamePictureBox3, "https://content.example/gamepics/GamePic4.png")
                    ElseIf GamePictureBox4.Visible = True Then
                        SetGamePic(GamePictureBox4, "https://content.example/gamepics/GamePic4.png")
                    ElseIf GamePictureBox5.Visible = True Then
                        SetGamePic(GamePictureBox5, "https://content.example/gamepics/GamePic4.png")
                    ElseIf GamePictureBox6.Visible = True Then
                        SetGamePic(GamePictureBox6, "https://content.example/gamepics/GamePic4.png")
                    ElseIf GamePictureBox7.Visible = True Then
                        SetGamePic(GamePictureBox7, "https://content.example/gamepics/GamePic4.png")
                    ElseIf GamePictureBox8.Visible = True Then
                        SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic4.png")
                    End If
                Catch ex As Exception
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic
                End Try
            ElseIf i = 5 Then
                ' Same steps as the first branch, using GamePic5.txt and GamePic5.png.
                Try
                    ' Each branch holds its address as a literal instead of building it from i.
                    ' Renaming a file on the server therefore means editing both the text and the
                    ' PNG address in that one branch.
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://content.example/gamepics/GamePic5.txt")
                    Dim response As HttpWebResponse = request.GetResponse
                    Dim reader As New StreamReader(response.GetResponseStream)
                    Dim check = reader.ReadToEnd
                    response.Close()
                    If check.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                        ' Because the mascot path returns here, the visibility chain below runs
                        ' only for a non-empty body that reached this line without an exception.
                        Exit Sub
                    End If
                    If GamePictureBox1.Visible = True Then
                        SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic5.png")
                    ElseIf GamePictureBox2.Visible = True Then
                        SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic5.png")
                    ElseIf GamePictureBox3.Visible = True Then
                        SetGamePic(GamePictureBox3, "https://content.example/gamepics/GamePic5.png")
                    ElseIf GamePictureBox4.Visible = True Then
                        SetGamePic(GamePictureBox4, "https://content.example/gamepics/GamePic5.png")
                    ElseIf GamePictureBox5.Visible = True Then
                        SetGamePic(GamePictureBox5, "https://content.example/gamepics/GamePic5.png")
                    ElseIf GamePictureBox6.Visible = True Then
                        SetGamePic(GamePictureBox6, "https://content.example/gamepics/GamePic5.png")
                    ElseIf GamePictureBox7.Visible = True Then
                        SetGamePic(GamePictureBox7, "https://content.example/gamepics/GamePic5.png")
                    ElseIf GamePictureBox8.Visible = True Then
                        SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic5.png")
                    End If
                Catch ex As Exception
                    ' These eight lines match the empty-body block above, so the slots look the
                    ' same whether the server reported an error or sent an empty file.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic
                End Try
            ElseIf i = 6 Then
                ' Same steps as the first branch, using GamePic6.txt and GamePic6.png.
                Try
                    ' The request reaches the server only when GetResponse is called on the next
                    ' line; Create itself only prepares the request object.
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://content.example/gamepics/GamePic6.txt")
                    Dim response As HttpWebResponse = request.GetResponse
                    Dim reader As New StreamReader(response.GetResponseStream)
                    Dim check = reader.ReadToEnd
                    response.Close()
                    If check.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                        Exit Sub
                    End If
                    If GamePictureBox1.Visible = True Then
                        ' Example: with i = 6 and slot 1 visible, this call downloads GamePic6.png
                        ' into slot 1 and the remaining seven tests are skipped, whatever the
                        ' visibility of slots 2 to 8.
                        SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic6.png")
                    ElseIf GamePictureBox2.Visible = True Then
                        SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic6.png")
                    ElseIf GamePictureBox3.Visible = True Then
                        SetGamePic(GamePictureBox3, "https://content.example/gamepics/GamePic6.png")
                    ElseIf GamePictureBox4.Visible = True Then
                        SetGamePic(GamePictureBox4, "https://content.example/gamepics/GamePic6.png")
                    ElseIf GamePictureBox5.Visible = True Then
                        SetGamePic(GamePictureBox5, "https://content.example/gamepics/GamePic6.png")
                    ElseIf GamePictureBox6.Visible = True Then
                        SetGamePic(GamePictureBox6, "https://content.example/gamepics/GamePic6.png")
                    ElseIf GamePictureBox7.Visible = True Then
                        SetGamePic(GamePictureBox7, "https://content.example/gamepics/GamePic6.png")
                    ElseIf GamePictureBox8.Visible = True Then
                        SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic6.png")
                    End If
                Catch ex As Exception
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic
                End Try
            ElseIf i = 7 Then
                ' Same steps as the first branch, using GamePic7.txt and GamePic7.png.
                Try
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://content.example/gamepics/GamePic7.txt")
                    Dim response As HttpWebResponse = request.GetResponse
                    Dim reader As New StreamReader(response.GetResponseStream)
                    ' If the connection drops partway through the body, ReadToEnd throws an
                    ' IOException. The Close on the next line is then skipped and control goes to
                    ' the Catch with the mascot fallback.
                    Dim check = reader.ReadToEnd
                    response.Close()
                    If check.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                        Exit Sub
                    End If
                    If GamePictureBox1.Visible = True Then
                        ' SetGamePic blocks a second time while the PNG downloads, so a call that
                        ' loads a picture waits on two sequential round trips to the server before
                        ' returning.
                        SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic7.png")
                    ElseIf GamePictureBox2.Visible = True Then
                        SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic7.png")
                    ElseIf GamePictureBox3.Visible = True Then
                        SetGamePic(GamePictureBox3, "https://content.example/gamepics/GamePic7.png")
                    ElseIf GamePictureBox4.Visible = True Then
                        SetGamePic(GamePictureBox4, "https://content.example/gamepics/GamePic7.png")
                    ElseIf GamePictureBox5.Visible = True Then
                        SetGamePic(GamePictureBox5, "https://content.example/gamepics/GamePic7.png")
                    ElseIf GamePictureBox6.Visible = True Then
                        SetGamePic(GamePictureBox6, "https://content.example/gamepics/GamePic7.png")
                    ElseIf GamePictureBox7.Visible = True Then
                        SetGamePic(GamePictureBox7, "https://content.example/gamepics/GamePic7.png")
                    ElseIf GamePictureBox8.Visible = True Then
                        SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic7.png")
                    End If
                Catch ex As Exception
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic
                End Try
            ElseIf i = 8 Then
                ' Same steps as the first branch, using GamePic8.txt and GamePic8.png.
                Try
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://content.example/gamepics/GamePic8.txt")
                    Dim response As HttpWebResponse = request.GetResponse
                    Dim reader As New StreamReader(response.GetResponseStream)
                    Dim check = reader.ReadToEnd
                    response.Close()
                    If check.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                        ' This exit is what makes the empty-file case cost one request instead of
                        ' two.
                        Exit Sub
                    End If
                    If GamePictureBox1.Visible = True Then
                        ' The picture is downloaded afresh on each call that reaches this line.
                        ' Nothing is cached, so drawing 8 twice in a row fetches GamePic8.png
                        ' twice.
                        SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic8.png")
                    ElseIf GamePictureBox2.Visible = True Then
                        SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic8.png")
                    ElseIf GamePictureBox3.Visible = True Then
                        SetGamePic(GamePictureBox3, "https://content.example/gamepics/GamePic8.png")
                    ElseIf GamePictureBox4.Visible = True Then
                        SetGamePic(GamePictureBox4, "https://content.example/gamepics/GamePic8.png")
                    ElseIf GamePictureBox5.Visible = True Then
                        SetGamePic(GamePictureBox5, "https://content.example/gamepics/GamePic8.png")
                    ElseIf GamePictureBox6.Visible = True Then
                        SetGamePic(GamePictureBox6, "https://content.example/gamepics/GamePic8.png")
                    ElseIf GamePictureBox7.Visible = True Then
                        SetGamePic(GamePictureBox7, "https://content.example/gamepics/GamePic8.png")
                    ElseIf GamePictureBox8.Visible = True Then
                        SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic8.png")
                    End If
                Catch ex As Exception
                    ' Slots already showing the mascot are given a fresh assignment anyway; the
                    ' block does not check what a slot currently shows.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic
                End Try
            ElseIf i = 9 Then
                ' This branch checks GamePic9.txt, and when that file is not empty it loads
                ' GamePic9.png.
                Try
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://content.example/gamepics/GamePic9.txt")
                    ' If the server answers with an error status, GetResponse throws before any
                    ' body is read. An error page sent with a 404, for example, is never tested
                    ' for emptiness.
                    Dim response As HttpWebResponse = request.GetResponse
                    Dim reader As New StreamReader(response.GetResponseStream)
                    Dim check = reader.ReadToEnd
                    response.Close()
                    If check.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                        Exit Sub
                    End If
                    If GamePictureBox1.Visible = True Then
                        ' When the text file is not empty, slot 1 wins whenever it is visible.
                        ' With all slots visible, every successful call replaces the image in slot
                        ' 1, and slots 2 to 8 are never filled by a download.
                        SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic9.png")
                    ElseIf GamePictureBox2.Visible = True Then
                        SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic9.png")
                    ElseIf GamePictureBox3.Visible = True Then
                        SetGamePic(GamePictureBox3, "https://content.example/gamepics/GamePic9.png")
                    ElseIf GamePictureBox4.Visible = True Then
                        SetGamePic(GamePictureBox4, "https://content.example/gamepics/GamePic9.png")
                    ElseIf GamePictureBox5.Visible = True Then
                        SetGamePic(GamePictureBox5, "https://content.example/gamepics/GamePic9.png")
                    ElseIf GamePictureBox6.Visible = True Then
                        SetGamePic(GamePictureBox6, "https://content.example/gamepics/GamePic9.png")
                    ElseIf GamePictureBox7.Visible = True Then
                        SetGamePic(GamePictureBox7, "https://content.example/gamepics/GamePic9.png")
                    ElseIf GamePictureBox8.Visible = True Then
                        SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic9.png")
                    End If
                Catch ex As Exception
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic
                End Try
            ElseIf i = 10 Then
                ' This branch checks GamePic10.txt, and when that file is not empty it loads
                ' GamePic10.png.
                Try
                    ' This is the only branch whose file names have two digits. It is reached when
                    ' Next returns 10, its highest possible value given the upper bound of 11.
                    Dim request As HttpWebRequest = HttpWebRequest.Create("https://content.example/gamepics/GamePic10.txt")
                    Dim response As HttpWebResponse = request.GetResponse
                    Dim reader As New StreamReader(response.GetResponseStream)
                    Dim check = reader.ReadToEnd
                    response.Close()
                    If check.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else
                        ' Here the download sits in an Else instead of following an Exit Sub. The
                        ' result is the same: nothing is downloaded when the text file is empty.
                        If GamePictureBox1.Visible = True Then
                            ' The download is nested one level deeper here than in the other
                            ' branches. A failure in SetGamePic still propagates to the Catch
                            ' below, because that Catch covers the whole inner Try.
                            SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic10.png")
                        ElseIf GamePictureBox2.Visible = True Then
                            SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic10.png")
                        ElseIf GamePictureBox3.Visible = True Then
                            SetGamePic(GamePictureBox3, "https://content.example/gamepics/GamePic10.png")
                        ElseIf GamePictureBox4.Visible = True Then
                            SetGamePic(GamePictureBox4, "https://content.example/gamepics/GamePic10.png")
                        ElseIf GamePictureBox5.Visible = True Then
                            SetGamePic(GamePictureBox5, "https://content.example/gamepics/GamePic10.png")
                        ElseIf GamePictureBox6.Visible = True Then
                            SetGamePic(GamePictureBox6, "https://content.example/gamepics/GamePic10.png")
                        ElseIf GamePictureBox7.Visible = True Then
                            SetGamePic(GamePictureBox7, "https://content.example/gamepics/GamePic10.png")
                        ElseIf GamePictureBox8.Visible = True Then
                            SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic10.png")
                        End If
                    End If
                Catch ex As Exception
                    ' As in every branch, the mascot written here stays until a later call
                    ' replaces it, since the method keeps no record of the failure and does not
                    ' retry.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic
                End Try
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Downloads the file at url in one blocking call, decodes it into a Bitmap, shows it in box
    ''' and then disposes the image box showed before. A download or decoding exception leaves this
    ''' method before box is touched, so box keeps its old image, still undisposed, and the caller's
    ''' Catch decides what happens next.
    ''' </summary>
    Private Sub SetGamePic(box As PictureBox, url As String)
        ' The old image is captured before the assignment so it can be released afterwards.
        ' Reading box.Image after the assignment would return the new picture instead.
        Dim oldImage As Image = box.Image
        ' The Using block disposes the WebClient as soon as the bytes are in memory. The Bitmap
        ' does not depend on the client, only on the MemoryStream over the byte array.
        Using wc As New WebClient()
            ' DownloadData returns the whole body as one byte array before decoding starts, so the
            ' Bitmap never sees a partial download. A WebException from the download or an
            ' ArgumentException from the Bitmap constructor propagates to GamePicSelect.
            box.Image = New Bitmap(New IO.MemoryStream(wc.DownloadData(url)))
        End Using
        ' Disposing only after the new image is assigned keeps box from ever holding a disposed
        ' image, which would fail the next time the control paints. When box had no image, as on
        ' first use, there is nothing to release.
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

End Class
