Option Compare Text
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one timer tick. It draws a number, asks the content server for the marker file
    ''' GamePicN.txt that belongs to that number, and then either shows a downloaded picture or puts
    ''' the MrClic resource image into all eight slots. Every network call here is synchronous, so
    ''' the handler does not return until each request has finished or failed.
    ''' </summary>
    Private Sub Timer248_Tick(sender As System.Object, e As System.EventArgs) Handles Timer248.Tick
        ' The outer Try has an empty catch. Anything that escapes the inner handlers is dropped
        ' without a trace and the handler returns normally. One example is an exception thrown
        ' while assigning the fallback images.
        Try
            ' Number is tested only by the If and ElseIf chain below, and that chain has no Else.
            ' Next(1, 11) never returns a value outside 1 to 10, so every tick enters exactly one
            ' branch and makes exactly one marker request.
            Dim Number As Integer
            ' Only one value is drawn from this instance before it goes out of scope. The
            ' parameterless constructor seeds it from the system clock, so the sequence of picked
            ' pictures is not repeatable between runs.
            Dim Generator As System.Random = New System.Random()
            ' Random.Next treats its upper bound as exclusive, so Next(1, 11) returns 1 through 10.
            ' Each of those ten values comes up on about one tick in ten, roughly 10 percent.
            ' Branches are matched on this exact integer, so any change to the arguments changes
            ' which branches can be chosen and how often.
            Number = Generator.Next(1, 11)

            ' All branches repeat the same steps and differ only in the file names they request.
            ' The marker address for a branch is GamePicN.txt, where N is the drawn number. A
            ' change to the request, the empty test or the fallback has to be made in every branch
            ' to keep them behaving alike.
            If Number = 1 Then
                ' Each branch has its own inner Try. A failed request or decode is handled inside
                ' the branch, where the slots are reset, and does not reach the outer empty catch.
                ' Code placed after this End Try still runs after such a failure.
                Try
                    ' These names end in 1 in every branch and are declared inside the Try block,
                    ' so they are scoped to it. That is why each of the ten branches can declare
                    ' the same names again without a conflict.
                    Dim wrGETURL1 As System.Net.HttpWebRequest
                    ' WebRequest.Create is typed to return the base WebRequest. Storing it in an
                    ' HttpWebRequest variable is an implicit narrowing conversion, which compiles
                    ' only while Option Strict is Off. It succeeds at run time because an https
                    ' address produces an HttpWebRequest.
                    wrGETURL1 = System.Net.WebRequest.Create("https://content.example/gamepics/GamePic1.txt")
                    ' GetResponse throws a WebException for any non-success HTTP status, such as
                    ' 404 for a missing marker file, and for DNS, connection, TLS or timeout
                    ' failures. That exception, not the empty-text test below, is what sends an
                    ' absent marker to the catch block and so to the default images. The call
                    ' blocks until the server answers or HttpWebRequest's default Timeout of 100
                    ' seconds runs out.
                    Dim myHttpWebResponse1 As System.Net.HttpWebResponse = _
                    wrGETURL1.GetResponse()
                    ' The StreamReader(Stream) constructor detects and skips a byte order mark. A
                    ' marker file holding nothing but a byte order mark therefore reads back as an
                    ' empty string and is treated as empty.
                    Dim objStream1 As New IO.StreamReader(myHttpWebResponse1.GetResponseStream)
                    ' The whole body is read into memory here, before the response is closed. The
                    ' reader pulls from the response stream, so moving Close above this line would
                    ' leave nothing to read, and the resulting exception would land in the catch
                    ' block.
                    Dim Total1 As String = objStream1.ReadToEnd 'get all text
                    ' After this point the branch needs only the text in Total1. SetGamePic is
                    ' handed its own picture address, so no connection from the marker request has
                    ' to stay open.
                    myHttpWebResponse1.Close()

                    ' ReadToEnd returns an empty string, never Nothing, when the body has no
                    ' characters, so no null check is needed. A marker that exists but is empty
                    ' gets the same result as a missing one. Any content at all counts as present,
                    ' even a single space or line break. The text is used only for this test.
                    If Total1.ToString = "" Then
                        ' This list of defaults must stay the same as the one in the catch block
                        ' below. If slots are added or removed, update both lists, or the
                        ' empty-marker and error paths will leave different slots showing old
                        ' pictures.
                        GamePictureBox1.Image = My.Resources.MrClic
                        ' Hidden slots are reset here too. A slot that is shown later then
                        ' displays the default image rather than a picture left over from an
                        ' earlier tick.
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else

                        ' On success, only the slot assigned here changes. The other slots receive
                        ' the default image only on the empty-marker and error paths. A successful
                        ' tick therefore leaves every other slot with whatever image it already
                        ' had.
                        If GamePictureBox1.Visible = True Then
                            ' The picture is fetched in a second, separate request, made only
                            ' after the marker check passes. If the marker exists but the PNG does
                            ' not, DownloadData throws a WebException. If the bytes are not a
                            ' valid image, the Bitmap constructor throws an ArgumentException.
                            ' Either way the catch block resets every slot. The MemoryStream is
                            ' never closed. GDI+ may read from a Bitmap's source stream for as
                            ' long as the Bitmap lives, so closing it while the image is on screen
                            ' can make later drawing fail.
                            SetGamePic(GamePictureBox1, "https://content.example/gamepics/GamePic1.png")

                        ElseIf GamePictureBox2.Visible = True Then
                            ' Reached only when GamePictureBox1 is not visible. The Windows Forms
                            ' Visible getter also returns False while any parent, such as the form
                            ' itself, is hidden. On a hidden form no test in this chain matches,
                            ' so a successful marker check changes nothing.
                            SetGamePic(GamePictureBox2, "https://content.example/gamepics/GamePic1.png")
                        ElseIf GamePictureBox3.Visible = True Then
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
                            ' This is the last test in the chain. When all eight boxes report not
                            ' visible, none of these calls runs and no picture is downloaded. No
                            ' slot is reset either, because this outcome is not the empty-marker
                            ' path and throws nothing.
                            SetGamePic(GamePictureBox8, "https://content.example/gamepics/GamePic1.png")
                        End If

                    End If
                Catch ex As Exception
                    ' A failure at any step in this branch resets all eight slots, hidden ones
                    ' included. That covers the request, the status, the read, the picture
                    ' download and the image decoding. After a failed tick, no slot keeps a
                    ' promotional picture from an earlier tick.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic

                End Try
            ElseIf Number = 2 Then
                ' Taken when Next returns 2. The steps match the first branch exactly, and only
                ' the marker GamePic2.txt and the picture GamePic2.png differ. The notes on the
                ' request, the read, the test and the fallback there apply here unchanged.
                Try
                    Dim wrGETURL1 As System.Net.HttpWebRequest
                    ' The marker and the picture are separate files with separate literal
                    ' addresses. Renaming files on the server means editing this .txt address and
                    ' all eight .png addresses below together. Otherwise the marker can pass while
                    ' the picture request fails and resets every slot.
                    wrGETURL1 = System.Net.WebRequest.Create("https://content.example/gamepics/GamePic2.txt")
                    Dim myHttpWebResponse1 As System.Net.HttpWebResponse = _
                    wrGETURL1.GetResponse()
                    Dim objStream1 As New IO.StreamReader(myHttpWebResponse1.GetResponseStream)
                    Dim Total1 As String = objStream1.ReadToEnd 'get all text
                    myHttpWebResponse1.Close()

                    ' Option Compare Text at the top makes the = operator compare strings
                    ' case-insensitively, but against an empty string that changes nothing: only
                    ' text of length zero matches. Calling ToString on a String gives back the
                    ' same text.
                    If Total1.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else

                        If GamePictureBox1.Visible = True Then
                            ' Worked case for this branch: with boxes 1 and 4 both visible, only
                            ' box 1 receives GamePic2.png, because the chain stops at the first
                            ' visible box. Box 4 can receive a picture only on a tick when boxes 1
                            ' to 3 are all hidden.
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

                    End If
                Catch ex As Exception
                    ' This catch also receives anything thrown inside the SetGamePic call above. A
                    ' problem with the picture itself therefore resets all eight slots, including
                    ' a slot that showed a picture loaded successfully on an earlier tick.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic

                End Try
            ElseIf Number = 3 Then
                ' Taken when Next returns 3, for GamePic3.txt and GamePic3.png. The marker request
                ' alone can hold the handler for up to the 100 second timeout, and the picture
                ' request in SetGamePic starts only after that one has finished.
                Try
                    Dim wrGETURL1 As System.Net.HttpWebRequest
                    wrGETURL1 = System.Net.WebRequest.Create("https://content.example/gamepics/GamePic3.txt")
                    Dim myHttpWebResponse1 As System.Net.HttpWebResponse = _
                    wrGETURL1.GetResponse()
                    ' No encoding is given, so the reader decodes as UTF-8 unless a byte order
                    ' mark names another encoding. The decoded text matters only in whether it is
                    ' empty.
                    Dim objStream1 As New IO.StreamReader(myHttpWebResponse1.GetResponseStream)
                    Dim Total1 As String = objStream1.ReadToEnd 'get all text
                    myHttpWebResponse1.Close()

                    ' Whitespace counts as content. A marker holding just a line break has length
                    ' one, fails this test and sends the branch on to fetch GamePic3.png.
                    If Total1.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else

                        If GamePictureBox1.Visible = True Then
                            ' The picture address uses the same number as the marker above it: the
                            ' drawn 3 picks both GamePic3.txt and GamePic3.png. A marker therefore
                            ' never clears the way for a picture with a different number.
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

                    End If
                Catch ex As Exception
                    ' This catch and the empty-text test above end in the same eight assignments.
                    ' A tick that draws 3 while the marker is missing, empty or unreadable leaves
                    ' the grid looking the same in each case.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic

                End Try
            ElseIf Number = 4 Then
                ' Taken when Next returns 4. The numbered files run from 1 to 10 with no zero
                ' padding, so this branch's addresses end in GamePic4 while the tenth branch uses
                ' GamePic10.
                Try
                    Dim wrGETURL1 As System.Net.HttpWebRequest
                    ' Creating the request parses the address but sends nothing. The request goes
                    ' out only when GetResponse is called on the next line. A malformed address
                    ' would throw here instead, which is still inside this branch's Try.
                    wrGETURL1 = System.Net.WebRequest.Create("https://content.example/gamepics/GamePic4.txt")
                    Dim myHttpWebResponse1 As System.Net.HttpWebResponse = _
                    wrGETURL1.GetResponse()
                    Dim objStream1 As New IO.StreamReader(myHttpWebResponse1.GetResponseStream)
                    Dim Total1 As String = objStream1.ReadToEnd 'get all text
                    myHttpWebResponse1.Close()

                    ' Any character at all counts as present. A marker whose body is the single
                    ' letter x passes exactly like a long one, since the text is never parsed or
                    ' compared with anything but the empty string.
                    If Total1.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else

                        If GamePictureBox1.Visible = True Then
                            ' On a tick that draws 4 with box 1 visible, box 1's image is replaced
                            ' by GamePic4.png even if it already held another numbered picture.
                            ' Slots are overwritten, never stacked or queued.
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

                    End If
                Catch ex As Exception
                    ' The catch lists are identical to each other and to the empty-marker lists,
                    ' in all ten branches. A slot added to the form needs a line in all twenty of
                    ' these reset blocks.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic

                End Try
            ElseIf Number = 5 Then
                ' Taken when Next returns 5. Nothing records which number was drawn last, so the
                ' same number, and the same two requests, can come up on consecutive ticks.
                Try
                    Dim wrGETURL1 As System.Net.HttpWebRequest
                    wrGETURL1 = System.Net.WebRequest.Create("https://content.example/gamepics/GamePic5.txt")
                    ' GetResponse is typed as WebResponse and is narrowed to HttpWebResponse here
                    ' in the same implicit way as the request on the line before.
                    Dim myHttpWebResponse1 As System.Net.HttpWebResponse = _
                    wrGETURL1.GetResponse()
                    Dim objStream1 As New IO.StreamReader(myHttpWebResponse1.GetResponseStream)
                    Dim Total1 As String = objStream1.ReadToEnd 'get all text
                    myHttpWebResponse1.Close()

                    ' Worked case: a zero-byte GamePic5.txt returns a success status, and
                    ' ReadToEnd gives a string of length zero. This test then sends the branch to
                    ' the resets below without any picture request.
                    If Total1.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else

                        If GamePictureBox1.Visible = True Then
                            ' While box 1 is visible, it is the only box that can receive
                            ' GamePic5.png on this path. Each of the other seven boxes gets a
                            ' picture from these chains only while every box before it is hidden.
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

                    End If
                Catch ex As Exception
                    ' If one branch's reset list drifted from the others, the grid after a failed
                    ' tick would depend on which number was drawn. Keeping this list equal to the
                    ' other nineteen avoids that.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic

                End Try
            ElseIf Number = 6 Then
                ' Taken when Next returns 6, for GamePic6.txt and GamePic6.png, with the same
                ' steps as the branches before it.
                Try
                    Dim wrGETURL1 As System.Net.HttpWebRequest
                    wrGETURL1 = System.Net.WebRequest.Create("https://content.example/gamepics/GamePic6.txt")
                    Dim myHttpWebResponse1 As System.Net.HttpWebResponse = _
                    wrGETURL1.GetResponse()
                    ' Closing the response two lines below also closes the stream this reader
                    ' draws from. By then the text is already held in Total1.
                    Dim objStream1 As New IO.StreamReader(myHttpWebResponse1.GetResponseStream)
                    Dim Total1 As String = objStream1.ReadToEnd 'get all text
                    myHttpWebResponse1.Close()

                    ' Reached only when the server answered with a success status for
                    ' GamePic6.txt. An error status never gets this far, because GetResponse
                    ' throws first.
                    If Total1.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else

                        If GamePictureBox1.Visible = True Then
                            ' Box 1 is tested first on every tick. While it stays visible, it is
                            ' the only slot that the success path of any branch writes to, in this
                            ' branch with GamePic6.png.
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

                    End If
                Catch ex As Exception
                    ' These are the resets for branch 6. The outer empty catch gives them no
                    ' second chance: if one assignment throws, the rest of this list is skipped
                    ' and those slots keep their previous images.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic

                End Try
            ElseIf Number = 7 Then
                ' Taken when Next returns 7, for GamePic7.txt and GamePic7.png. Like every branch
                ' but the last, it leaves Timer248 running, so another tick and another draw
                ' follow.
                Try
                    Dim wrGETURL1 As System.Net.HttpWebRequest
                    wrGETURL1 = System.Net.WebRequest.Create("https://content.example/gamepics/GamePic7.txt")
                    Dim myHttpWebResponse1 As System.Net.HttpWebResponse = _
                    wrGETURL1.GetResponse()
                    Dim objStream1 As New IO.StreamReader(myHttpWebResponse1.GetResponseStream)
                    Dim Total1 As String = objStream1.ReadToEnd 'get all text
                    myHttpWebResponse1.Close()

                    ' Total1 is used only for this test, so changing the marker's contents on the
                    ' server has no effect on the picture chosen. What matters is only whether
                    ' GamePic7.txt has at least one character.
                    If Total1.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else

                        If GamePictureBox1.Visible = True Then
                            ' The picture address carries the same number as the marker. Moving
                            ' this branch to a different file number means changing the marker
                            ' address and these eight picture addresses together.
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

                    End If
                Catch ex As Exception
                    ' Branch 7's fallback, identical to the others. It is reached for a failure in
                    ' the marker request, the read or the SetGamePic call for GamePic7.png.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic

                End Try
            ElseIf Number = 8 Then
                ' Taken when Next returns 8. The 8 here is only the file suffix and has no tie to
                ' GamePictureBox8, which is chosen by visibility like every other slot.
                Try
                    Dim wrGETURL1 As System.Net.HttpWebRequest
                    wrGETURL1 = System.Net.WebRequest.Create("https://content.example/gamepics/GamePic8.txt")
                    Dim myHttpWebResponse1 As System.Net.HttpWebResponse = _
                    wrGETURL1.GetResponse()
                    Dim objStream1 As New IO.StreamReader(myHttpWebResponse1.GetResponseStream)
                    Dim Total1 As String = objStream1.ReadToEnd 'get all text
                    myHttpWebResponse1.Close()

                    ' Worked case: a GamePic8.txt that answers with a success status and a
                    ' three-character body passes this test. The tick then goes on to fetch
                    ' GamePic8.png for the first visible box.
                    If Total1.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else

                        If GamePictureBox1.Visible = True Then
                            ' Worked case: boxes 1 and 2 hidden, box 3 visible. The first two
                            ' tests fail and the third matches, so only box 3 is handed
                            ' GamePic8.png. GamePictureBox8 itself is used only when boxes 1 to 7
                            ' are all hidden.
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

                    End If
                Catch ex As Exception
                    ' These are the resets for branch 8. They run for the same causes and in the
                    ' same order as in the other nine branches.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic

                End Try
            ElseIf Number = 9 Then
                ' Taken when Next returns 9, for GamePic9.txt and GamePic9.png. Over many ticks
                ' each branch, this one included, is chosen about a tenth of the time, so each
                ' marker is polled at roughly the same rate.
                Try
                    Dim wrGETURL1 As System.Net.HttpWebRequest
                    wrGETURL1 = System.Net.WebRequest.Create("https://content.example/gamepics/GamePic9.txt")
                    Dim myHttpWebResponse1 As System.Net.HttpWebResponse = _
                    wrGETURL1.GetResponse()
                    Dim objStream1 As New IO.StreamReader(myHttpWebResponse1.GetResponseStream)
                    Dim Total1 As String = objStream1.ReadToEnd 'get all text
                    myHttpWebResponse1.Close()

                    ' Reaching the Else below takes three things in order: a success status for
                    ' GamePic9.txt, a completed read, and at least one character in the text.
                    If Total1.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else

                        If GamePictureBox1.Visible = True Then
                            ' If SetGamePic throws for GamePic9.png, control jumps straight to
                            ' this branch's catch. A failed picture request and a failed marker
                            ' therefore look the same on screen.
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

                    End If
                Catch ex As Exception
                    ' Branch 9's resets, kept identical to those of the other branches.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic

                End Try
            ElseIf Number = 10 Then
                ' Taken when Next returns 10, about one tick in ten. It runs the same marker check
                ' as the others, for GamePic10.txt, but it is also the only branch that stops the
                ' timer afterwards.
                Try
                    Dim wrGETURL1 As System.Net.HttpWebRequest
                    ' The two-digit suffix is the only textual difference from the other marker
                    ' addresses. The request, timeout and status handling are the same.
                    wrGETURL1 = System.Net.WebRequest.Create("https://content.example/gamepics/GamePic10.txt")
                    Dim myHttpWebResponse1 As System.Net.HttpWebResponse = _
                    wrGETURL1.GetResponse()
                    Dim objStream1 As New IO.StreamReader(myHttpWebResponse1.GetResponseStream)
                    Dim Total1 As String = objStream1.ReadToEnd 'get all text
                    myHttpWebResponse1.Close()

                    ' As in every branch, whitespace counts: a GamePic10.txt holding one space
                    ' passes this test and leads to a GamePic10.png request.
                    If Total1.ToString = "" Then
                        GamePictureBox1.Image = My.Resources.MrClic
                        GamePictureBox2.Image = My.Resources.MrClic
                        GamePictureBox3.Image = My.Resources.MrClic
                        GamePictureBox4.Image = My.Resources.MrClic
                        GamePictureBox5.Image = My.Resources.MrClic
                        GamePictureBox6.Image = My.Resources.MrClic
                        GamePictureBox7.Image = My.Resources.MrClic
                        GamePictureBox8.Image = My.Resources.MrClic
                    Else

                        If GamePictureBox1.Visible = True Then
                            ' Whatever is set here stays on screen after this tick, because the
                            ' tick that reaches this branch disables Timer248 just after this Try
                            ' ends.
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
                    ' These resets are likewise the state the grid is left in, since the timer
                    ' stops right after this catch.
                    GamePictureBox1.Image = My.Resources.MrClic
                    GamePictureBox2.Image = My.Resources.MrClic
                    GamePictureBox3.Image = My.Resources.MrClic
                    GamePictureBox4.Image = My.Resources.MrClic
                    GamePictureBox5.Image = My.Resources.MrClic
                    GamePictureBox6.Image = My.Resources.MrClic
                    GamePictureBox7.Image = My.Resources.MrClic
                    GamePictureBox8.Image = My.Resources.MrClic

                End Try
                ' This runs after the inner Try whether the marker was present, empty or failed,
                ' because the inner catch absorbs errors. Only a draw of 10 gets here, so ticks
                ' keep firing until the first 10. At one chance in ten per tick that takes ten
                ' ticks on average, and the timer stays off unless Enabled is set back to True.
                Timer248.Enabled = False
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
