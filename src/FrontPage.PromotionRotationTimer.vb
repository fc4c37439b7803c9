Option Compare Text
Imports System.Net
Imports System.Net.NetworkInformation
Partial Public Class FrontPage
    Inherits Form

    ''' <summary>
    ''' Runs on each tick of Timer6 while the form is shown. It picks one of 60 promotions, then
    ''' fills the scrolling text and, for the first 30 of them, both cover pictures. Every failure
    ''' is caught and dropped, so a tick never shows an error. A failed tick just leaves the old
    ''' content on screen until the next one.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' This outer Try only catches what escapes the per-case blocks, such as the visibility
        ' check or the interval change. No exception from this handler reaches the message loop.
        Try

            ' When the form is hidden, the tick returns before the interval is reset. The timer
            ' keeps whatever interval it already had, so a hidden form is polled at that rate and
            ' nothing is downloaded.
            If Not Me.Visible Then
                Exit Sub
            Else
                ' 1800000 ms / 1000 / 60 = 30 minutes between ticks. It is set on every visible
                ' tick, so the first tick can come at a different interval and every later one
                ' comes at half-hour spacing.
                Timer6.Interval = 1800000
                Dim rndNumber As Integer
                ' A new generator is made on each tick and seeded from the clock. Ticks are half
                ' an hour apart, so successive seeds differ.
                Dim rnd As New Random()

                'Generate a random number from 1 to 60
                rndNumber = rnd.Next(1, 61)
                ' Values 1 to 30 replace both cover pictures and the message. Values 31 upward
                ' replace only the message and leave the pictures as they were. Each value has a 1
                ' in 60 chance, so about 30 of every 60 ticks change the pictures.
                Select Case rndNumber
                    ' Cases 1 to 30 follow one sequence: fetch the left cover, fetch the right
                    ' cover, put both in the boxes, shrink both to 320 × 240, dispose the images
                    ' they replaced, then fetch the message. Only the cover and message numbers
                    ' change from case to case, so a change to this sequence has to be made in all
                    ' thirty picture cases.
                    Case 1
                        ' Any exception in this case, from a download, an image decode or a
                        ' resize, is dropped here with nothing logged. What is on screen stays
                        ' until the next tick.
                        Try

                            ' This only reports that some network connection is up, not that the
                            ' server answers. When it is true but the server can't be reached,
                            ' GetResponse throws and the Catch below keeps the old pictures and
                            ' text.
                            If My.Computer.Network.IsAvailable Then
                                ' This stays unassigned until FetchCover returns. If FetchCover
                                ' throws, control goes straight to this case's Catch, and no box
                                ' and no text has changed yet.
                                Dim img As System.Drawing.Image
                                ' In cases 1 to 30 the left cover is number 2 × case − 1. Here
                                ' that is 2 × 1 − 1 = 1. The download runs synchronously inside a
                                ' Windows Forms timer tick, so the form doesn't repaint or take
                                ' input until the response arrives; an HTTP error status such as
                                ' 404 throws a WebException.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover1.jpg")
                                ' The left box gets its new picture only after the right one is
                                ' decoded too. If the right download or decode fails, both boxes
                                ' keep their old pictures and the message isn't fetched.
                                ' The right cover is number 2 × case, here 2 × 1 = 2.
                                Dim img2 As System.Drawing.Image = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover2.jpg")

                                ' The current picture is saved before the box is reassigned so it
                                ' can be disposed once the resized copy is showing. On an earlier
                                ' tick it may have been a resized copy, the built-in fallback
                                ' picture, or Nothing if the box never had an image.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                ' This must be read before the right box is given img2 a few lines
                                ' down. Otherwise it would refer to the new download rather than
                                ' the picture being replaced.
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' Bitmap5 reads the left picture back from this property further
                                ' down, so the new left cover has to be in the box before that
                                ' copy is made.
                                FrontLeftPic.Image = img

                                ' Must come before the copy that follows, which reads
                                ' FrontRightPic.Image. Moving it below would resize the previous
                                ' right picture instead of the new one.
                                FrontRightPic.Image = img2


                                ' Both covers are scaled to exactly 320 × 240 pixels whatever
                                ' their own shape. A 1024 × 768 source keeps its 4:3 look. A 1000
                                ' × 500 source is squeezed from 2:1 to 4:3.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' This copy owns its own pixels and no longer reads from the
                                ' response stream.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)

                                ' Changes only the stored DPI, horizontal 320 and vertical 240.
                                ' The pixel size stays 320 × 240.
                                Bitmap4.SetResolution(320, 240)

                                ' This copy is built from FrontLeftPic.Image, which at this point
                                ' is img, cover 1. A 640 × 480 source becomes 320 × 240 by halving
                                ' each side; a 320 × 240 source keeps its size but is still
                                ' copied.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                ' This makes the same DPI change as on the right copy, so both
                                ' boxes end up with images of matching pixel size and resolution.
                                Bitmap5.SetResolution(320, 240)

                                ' Replaces the full-size downloads with the resized copies. The
                                ' boxes end up holding the copies, not the images first assigned,
                                ' and the full-size and previous pictures are released.
                                FrontRightPic.Image = Bitmap4
                                ' After this assignment neither box holds img or img2 any more.
                                ' That is what allows the next two lines to dispose them.
                                FrontLeftPic.Image = Bitmap5
                                ' This releases the full-size left download. Moving it above the
                                ' two box assignments would leave the left box holding a disposed
                                ' image the next time it paints.
                                img.Dispose()
                                ' This releases the full-size right download. The right box is now
                                ' drawing Bitmap4, not img2.
                                img2.Dispose()
                                ' The Nothing guard covers a box that had no picture before this
                                ' tick. Calling Dispose on Nothing would throw and send this case
                                ' to its Catch before the message is fetched.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' The identity test stops one image that both boxes shared from
                                ' being disposed a second time through oldRight after oldLeft has
                                ' already released it.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()

                                ' The message is fetched only after both pictures succeeded. If
                                ' this request fails, its own Catch keeps the old text while the
                                ' new pictures stay on screen.
                                Try
                                    ' The message number is the case number, here 1, in every
                                    ' case.
                                    ' Decoded as UTF-8 unless the file starts with a byte order
                                    ' mark for another encoding.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg1.txt")
                                    ' Option Compare Text is on for this file, so this is a text
                                    ' comparison. Only a reply with no characters at all takes the
                                    ' fallback. A reply of only spaces is shown as it is.
                                    If mottd.ToString = "" Then
                                        ' Ten spaces plus the nine characters of the name make a
                                        ' 19-character string.
                                        RollingText.Text = Space(10) + "u C l i c"
                                        ' Nothing follows the Select in this method, so leaving
                                        ' here skips nothing that falling through would run.
                                        Exit Sub
                                    Else
                                        ' Any reply that is not empty is shown exactly as read,
                                        ' including line breaks and leading or trailing spaces
                                        ' from the file.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' Offline fallback: the product name in the text, and the same
                                ' built-in picture in both boxes.
                                RollingText.Text = Space(10) + "u C l i c"

                                ' Both boxes are given the same resource image.
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' No request is made on this branch, so the tick ends quickly. New
                                ' covers have to wait for a later picture tick that finds a
                                ' network.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 3 and 4 with message 2, in the same order and with the same failure
                    ' rules as case 1.
                    Case 2
                        ' This is the same per-case guard as in case 1. A failure in either
                        ' download, in either resize or in a box assignment ends case 2 without a
                        ' message.
                        Try

                            ' When this is false, the Else below shows the fallback name and the
                            ' built-in picture instead of leaving the old content in place.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is 2 × 2 − 1 = 3. Declaring img on one line and
                                ' assigning it on the next, unlike case 1, makes no difference at
                                ' run time.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover3.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is 2 × 2 = 4. Both files are fetched before
                                ' either box changes, so a failure here leaves the screen as it
                                ' was.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover4.jpg")

                                ' This may hold the copy placed by an earlier picture tick, which
                                ' this tick disposes once its own copy is showing.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' From here to the second box assignment the boxes briefly hold
                                ' the full-size downloads. The handler keeps the UI thread busy
                                ' the whole time, so no paint can happen in between and the
                                ' full-size images are not drawn.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The target size is created anew in each case, but it has the
                                ' same value, 320 × 240, in all thirty picture cases.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' Reads FrontRightPic.Image, which was just set to the new right
                                ' cover. The assignment has to stay above this line.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                ' Here 320 and 240 are dots per inch, not pixels. They only repeat
                                ' the numbers of the pixel size.
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made after the right one. Both read their
                                ' source from the boxes, so swapping these two lines changes
                                ' nothing, as long as both box assignments above stay before them.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' Both boxes are reassigned before any Dispose call, so at no
                                ' point does a box refer to a released image.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Disposing img here does not affect Bitmap5. The copy constructor
                                ' gave Bitmap5 its own pixels.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' If the left and right pictures were one object, oldLeft already
                                ' released it on the line above, and this test skips a second
                                ' Dispose.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                ' Only the message request is guarded here. A failure in it cannot
                                ' undo the new pictures, which are already set and sized.
                                Try
                                    ' Message 2 goes with covers 3 and 4. Each picture case n
                                    ' shows message n.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg2.txt")
                                    ' mottd cannot be Nothing here. FetchText returns what
                                    ' ReadToEnd read, and ReadToEnd gives an empty string for an
                                    ' empty body.
                                    If mottd.ToString = "" Then
                                        ' The fallback is 10 spaces followed by the 9 characters
                                        ' of the product name, 19 characters in all.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the whole handler. Nothing after the Select
                                        ' runs, and the timer keeps the 30-minute interval set
                                        ' earlier on this tick.
                                        Exit Sub
                                    Else
                                        ' Because a reply of only spaces is not empty, it replaces
                                        ' the text too.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The text is set first. If reading the resource picture below
                                ' throws, the fallback text is already showing.
                                RollingText.Text = Space(10) + "u C l i c"
                                ' Offline, the images these boxes held are not passed through the
                                ' disposal steps of the online path. They are simply replaced.
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The right box gets the same built-in picture as the left, so an
                                ' offline tick never shows two different covers.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If

                        Catch
                        End Try
                    ' Covers 5 and 6 with message 3. A failed right cover leaves both old pictures
                    ' shown and the message unchanged.
                    Case 3
                        ' If cover 5 or 6 cannot be fetched or decoded, this Catch leaves both
                        ' boxes and the text exactly as the previous tick left them.
                        Try

                            ' The check is made once per tick. If the connection drops after it,
                            ' the requests throw and the Catch below keeps the old content.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 5, from 2 × 3 − 1. A 404 for this file
                                ' throws inside FetchCover before any box is touched.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover5.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 6, from 2 × 3. If this fails after
                                ' cover 5 arrived, the decoded left picture is never assigned and
                                ' the boxes keep what they showed.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover6.jpg")

                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                ' This is captured even when the right box will hold a different
                                ' image afterwards, so the disposal at the end always refers to
                                ' the picture that was on screen.
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' Bitmap4 on the next lines copies from this property, so the
                                ' right box has to hold cover 6 before that copy is made.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The copy is scaled from whatever size cover 6 has. A 1280 × 960
                                ' source is reduced by a factor of 4 on each axis, 1280 / 4 = 320
                                ' and 960 / 4 = 240.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' A source smaller than 320 × 240 is enlarged. A 240 × 180 cover
                                ' is stretched by 4/3 on each axis.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' Both copies go into their boxes before anything is disposed.
                                ' This order is what lets the full-size downloads be released on
                                ' the next lines.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Bitmap5 was taken from img, so img is no longer needed for
                                ' drawing once the left box holds the copy.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' Only a second, distinct right picture is released here. If the
                                ' two boxes shared an image, it has already gone through oldLeft.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 3 is fetched only after covers 5 and 6 are showing.
                                    ' A missing message leaves the new covers with the old text.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg3.txt")
                                    ' A message file that exists but is empty gives an empty reply
                                    ' and the fallback. A missing file throws in FetchText, and
                                    ' the old text stays.
                                    If mottd.ToString = "" Then
                                        ' The text is the same padded name as in the offline
                                        ' branch, so an empty message file looks the same as
                                        ' having no network.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The reply is shown as read. Its encoding was decided in
                                        ' FetchText by the byte order mark, defaulting to UTF-8.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' With no network, case 3 still changes the screen, to the
                                ' fallback text and picture, rather than leaving the previous
                                ' message.
                                RollingText.Text = Space(10) + "u C l i c"
                                ' The built-in picture goes in at its own size. It is not passed
                                ' through the 320 × 240 resize that online covers get.
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If

                        Catch
                        End Try
                    ' Covers 7 and 8 with message 4, in the same steps as case 1.
                    Case 4
                        ' This is the same guard as in the other picture cases: any exception from
                        ' covers 7 or 8 or their resize ends case 4 without a message.
                        Try

                            ' True only means that some interface is up. A server that can't be
                            ' reached makes FetchCover throw and sends this case to its Catch.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 7, from 2 × 4 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover7.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 8, from 2 × 4. The two requests run
                                ' one after the other on the UI thread, so their waiting times add
                                ' up.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover8.jpg")

                                ' This holds whatever the left box shows now. It is kept only so
                                ' it can be disposed after the new copy replaces it.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' Setting the left box before the right one matters only in that
                                ' both must be done before the Bitmap copies below read them back.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The size is fixed whatever the covers look like. A 1600 × 1200
                                ' source is scaled down by 5 on each axis.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy comes from FrontRightPic.Image, which here is
                                ' cover 8, just assigned above.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is built from cover 7 through the box rather than
                                ' from img. Both refer to the same object at this point.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' After the swap above, img is referenced only by this local, so
                                ' disposing it frees the full-size left cover without affecting
                                ' the display.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' The identity test keeps a single image shown in both boxes from
                                ' being disposed twice.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 4 pairs with covers 7 and 8.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg4.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This returns from the handler with the new covers
                                        ' showing and the fallback text, because the message file
                                        ' was empty.
                                        Exit Sub
                                    Else
                                        ' Every picture case ends with either this assignment, the
                                        ' fallback above, or an unchanged text if the request
                                        ' threw.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text is the same 19-character string used when a
                                ' message file is empty.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' Both boxes get the resource picture, replacing any covers from
                                ' an earlier online tick.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 9 and 10 with message 5. Both are resized to 320 × 240 only after
                    ' both downloads succeed.
                    Case 5
                        ' A failure inside this Try leaves covers and text unchanged, and the next
                        ' attempt comes on the next tick, 30 minutes later.
                        Try

                            ' The picture steps below run only on this branch. The offline branch
                            ' sets text and the built-in picture directly.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 9, from 2 × 5 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover9.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 10, from 2 × 5. If it fails, cover 9
                                ' has been downloaded but never reaches the box.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover10.jpg")

                                ' This can be the Bitmap5 made on an earlier picture tick. It is
                                ' released at the end of this case once the new copy is showing.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box changes only after both covers have downloaded and
                                ' decoded.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' NewSize is only the pixel size of the copies. The resolution is
                                ' set separately below.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A square 500 × 500 cover becomes 320 × 240, scaled by 0.64
                                ' across and 0.48 down, so it looks wider than before.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is scaled the same way. Both boxes therefore hold
                                ' images of identical pixel size whatever the two sources
                                ' measured.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' Assigning the copies to the boxes before disposal is what keeps
                                ' each box pointing at a live image.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' The left full-size download is released. The left box now draws
                                ' Bitmap5.
                                img.Dispose()
                                img2.Dispose()
                                ' The Nothing guard matters when the left box had no image before
                                ' this tick. Without it this case would jump to its Catch.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 5 is requested only after both covers for case 5 are
                                    ' showing.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg5.txt")
                                    ' With Option Compare Text in force only the empty reply
                                    ' equals "". Case and culture rules do not make any other text
                                    ' equal to it.
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"
                                        ' Exiting here skips nothing, because the End Select and
                                        ' the outer End Try have no code between them and the end
                                        ' of the handler.
                                        Exit Sub
                                    Else
                                        ' A long message is placed in the control as a whole. Any
                                        ' scrolling is left to how RollingText itself displays its
                                        ' text.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline branch needs no disposal steps for downloads, since
                                ' nothing was fetched.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' Both boxes receive the built-in picture, so after an offline
                                ' tick the next online picture case disposes these as its old
                                ' images.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 11 and 12 with message 6, in the same steps as case 1.
                    Case 6
                        ' This is the per-case guard for covers 11 and 12 and their resize. Its
                        ' empty Catch means a failure leaves no trace.
                        Try

                            ' Each visible tick checks the network afresh. An offline tick
                            ' followed by an online one goes straight back to fetching.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 11, from 2 × 6 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover11.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 12, from 2 × 6.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover12.jpg")

                                ' This is saved before reassignment. Reading FrontLeftPic.Image
                                ' after the next lines would give cover 11 instead.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box briefly holds the full-size cover 11 until Bitmap5
                                ' replaces it below within this same handler.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' A 1920 × 1080 source is scaled by 1/6 across and 2/9 down to
                                ' reach 320 × 240, so a widescreen cover looks taller than before.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right box must already hold cover 12 here, since this line
                                ' reads it from the box.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is taken after the right one. The order between
                                ' the two copies is free as long as both box assignments come
                                ' first.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Released only after the left box was given Bitmap5 on the line
                                ' before the right-box swap.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' This skips the Dispose when oldRight is the same object oldLeft
                                ' released one line up.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 6 is fetched last. A failed message request cannot
                                    ' remove covers 11 and 12 from the boxes.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg6.txt")
                                    ' The message number equals the case number, 6, not the cover
                                    ' numbers 11 and 12.
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after showing the fallback name.
                                        ' The pictures stay as set earlier in this case.
                                        Exit Sub
                                    Else
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' No request was made, so this branch finishes without blocking
                                ' the UI thread.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' Offline, case 6 shows the built-in picture rather than any cover
                                ' from the 11 and 12 pair.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 13 and 14 with message 7, from 2 × 7 − 1 = 13 and 2 × 7 = 14.
                    Case 7
                        ' This is the same guard and order of steps as in case 1, applied to
                        ' covers 13 and 14 and message 7.
                        Try

                            ' The other picture cases make the same check. A true result with no
                            ' reachable server costs the time of a failing request.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' This fetches cover 13. FetchCover returns a copy that owns its
                                ' own pixels, so the response stream is already closed when this
                                ' line finishes.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover13.jpg")
                                Dim img2 As System.Drawing.Image
                                ' This fetches cover 14. Both decoded copies exist in memory
                                ' before the boxes change.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover14.jpg")

                                ' If the left box holds the built-in picture from an offline tick,
                                ' this is that image, and it is disposed below.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The full-size covers are put in the boxes only so the Bitmap
                                ' copies below can read them back.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The same fixed size is used as in the other picture cases, so
                                ' every online cover pair is shown at 320 × 240.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A cover already 320 × 240 is copied at the same size. The copy
                                ' is still made so that the box holds a separate image from img2.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The copy of cover 13 is made from the left box.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The resized copy of cover 14 replaces the full-size one in the
                                ' right box.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' This and the next line release the two full-size covers, which
                                ' no box references any more.
                                img.Dispose()
                                img2.Dispose()
                                ' Disposal of the replaced pictures happens only when the whole
                                ' swap succeeded. A failure earlier skips these lines.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 7 for covers 13 and 14.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg7.txt")
                                    If mottd.ToString = "" Then
                                        ' An empty message file turns the text into the padded
                                        ' name even though new covers were just shown.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' This is the normal end of case 7: new covers and the
                                        ' text from message 7.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline fallback is set before the pictures, as in the other
                                ' picture cases.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The right box gets the same built-in picture as the left.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 15 and 16 with message 8, in the same steps as case 1.
                    Case 8
                        ' Any exception from covers 15 and 16 is caught here. The outer Catch of
                        ' the handler is not reached.
                        Try

                            ' Only when this is true are the two covers requested. The offline
                            ' path uses no network at all.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 15, from 2 × 8 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover15.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 16, from 2 × 8.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover16.jpg")

                                ' This may be Nothing on the very first picture tick if the box
                                ' started empty. The guard further down handles that.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' This must stay above the Bitmap4 line, which reads the right box
                                ' back.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' An 800 × 600 source shrinks by 2.5 on each axis, 800 / 2.5 = 320
                                ' and 600 / 2.5 = 240.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' A 2:1 cover would be squeezed into 4:3 here, as the scaling
                                ' ignores the source aspect ratio.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box switches to the resized copy of cover 16.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' The full-size cover 15 is freed now that the left box shows its
                                ' copy.
                                img.Dispose()
                                img2.Dispose()
                                ' The old left picture is released last, after the new one is in
                                ' place.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 8 for covers 15 and 16.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg8.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This returns immediately. The timer interval was already
                                        ' set to 30 minutes at the start of this visible tick.
                                        Exit Sub
                                    Else
                                        ' The text control gets the reply unchanged. No trimming
                                        ' or length limit is applied here.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text is the 19-character padded name.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' Both boxes now hold the built-in picture until an online picture
                                ' case replaces it.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 17 and 18 with message 9. Offline, both boxes get the built-in
                    ' picture.
                    Case 9
                        ' The guard for case 9. An HTTP error, a decode failure or a resize
                        ' failure all end here silently.
                        Try

                            ' Online, covers 17 and 18 are fetched. Offline, both boxes get the
                            ' built-in picture as noted above the case.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 17, from 2 × 9 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover17.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 18, from 2 × 9. Its failure leaves
                                ' cover 17 unused.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover18.jpg")

                                ' The left picture is captured before it changes so that it can be
                                ' released after the swap.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box gets cover 17 at full size for the moment.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The pixel size is fixed, so the display size does not depend on
                                ' the server's files.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy is made from cover 18, read back from the box.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 17 in the same way.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The copies replace the full-size covers in both boxes before any
                                ' disposal.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' This frees cover 17's full-size image. Bitmap5 is independent of
                                ' it.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' Both boxes could hold one shared image only if the same object
                                ' had been assigned to both. The identity test covers that case.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 9 for covers 17 and 18.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg9.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler with the fallback text.
                                        Exit Sub
                                    Else
                                        ' The message is shown as read from the server.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' With no network the text falls back first, then the pictures.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The built-in picture in both boxes replaces covers 17 and 18
                                ' from any earlier tick.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 19 and 20 with message 10, in the same steps as case 1.
                    Case 10
                        ' The guard for case 10, covers 19 and 20 with message 10.
                        Try

                            ' A false result skips all requests and goes to the offline fallback.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 19, from 2 × 10 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover19.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 20, from 2 × 10.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover20.jpg")

                                ' This is saved so the previous left picture can be released after
                                ' the swap.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' The right box takes cover 20 at full size before Bitmap4 copies
                                ' it.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A 960 × 720 source is reduced by 3 on each axis to reach 320 ×
                                ' 240.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy of cover 19 is made at the same fixed size.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box switches to its 320 × 240 copy.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' The full-size cover 19 is freed.
                                img.Dispose()
                                img2.Dispose()
                                ' This skips the Dispose when the left box held nothing.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 10 for covers 19 and 20.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg10.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after an empty message.
                                        Exit Sub
                                    Else
                                        ' Any text that is not empty replaces the previous
                                        ' message.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline branch leaves the timer at 30 minutes, set at the
                                ' top of this tick.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' Both boxes get the built-in picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 21 and 22 with message 11, in the same steps as case 1.
                    Case 11
                        ' The guard for case 11. Its failures are dropped like those of the other
                        ' picture cases.
                        Try

                            ' Covers are fetched only when this is true.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 21, from 2 × 11 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover21.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 22, from 2 × 11.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover22.jpg")

                                ' The left picture on screen is captured before the swap.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box briefly holds full-size cover 21.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The fixed 320 × 240 target is used again.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy of cover 22 is made from the box.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy of cover 21 is made from the box.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' Both boxes take their resized copies before any disposal.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 21 is released.
                                img.Dispose()
                                img2.Dispose()
                                ' The previous left picture is released if there was one.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 11 for covers 21 and 22.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg11.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler after showing the fallback.
                                        Exit Sub
                                    Else
                                        ' The message from file 11 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text fallback is set.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' Both boxes get the built-in picture offline.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 23 and 24 with message 12. An empty message shows the padded product
                    ' name.
                    Case 12
                        ' The guard for case 12, covers 23 and 24.
                        Try

                            ' A true result leads to two cover requests and one message request,
                            ' all on the UI thread.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 23, from 2 × 12 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover23.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 24, from 2 × 12.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover24.jpg")

                                ' This captures the picture that the swap below replaces.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' The right box holds cover 24 before Bitmap4 reads it.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A 640 × 360 widescreen source is scaled by 0.5 across and 2/3
                                ' down to fill 320 × 240.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made the same way from cover 23.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The copies go into the boxes before the full-size images are
                                ' freed.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 23 is released.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' This skips a second Dispose of one shared image.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 12 for covers 23 and 24.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg12.txt")
                                    If mottd.ToString = "" Then
                                        ' An empty message file gives the padded name, as the note
                                        ' above this case says.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This returns from the handler with the new covers and
                                        ' the fallback text.
                                        Exit Sub
                                    Else
                                        ' A message file that is not empty replaces the text.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline fallback is the same as for an empty message.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The right box gets the same built-in picture as the left.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 25 and 26 with message 13, in the same steps as case 1.
                    Case 13
                        ' The guard for case 13, covers 25 and 26 with message 13.
                        Try

                            ' Nothing is fetched when this is false.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 25, from 2 × 13 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover25.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 26, from 2 × 13.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover26.jpg")

                                ' The previous left picture is kept for disposal after the swap.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box takes cover 25 at full size for the resize below.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The same fixed size is used as in the other picture cases.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy is taken from cover 26.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is taken from cover 25.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box now shows the resized cover 26.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 25 is freed.
                                img.Dispose()
                                img2.Dispose()
                                ' The previous left picture is released only if there was one.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 13 is requested after both covers are in place.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg13.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler after an empty message.
                                        Exit Sub
                                    Else
                                        ' The message text is shown as read.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text fallback is set.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' Both boxes show the built-in picture offline.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 27 and 28 with message 14, in the same steps as case 1.
                    Case 14
                        ' The guard for case 14, covers 27 and 28.
                        Try

                            ' The network check decides between fetching and the offline fallback.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 27, from 2 × 14 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover27.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 28, from 2 × 14.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover28.jpg")

                                ' The left picture on screen is captured before the swap.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' Cover 28 must be in the right box before the next copy reads it.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A 1024 × 768 source is reduced by 3.2 on each axis, 1024 / 3.2 =
                                ' 320 and 768 / 3.2 = 240.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made at the same size from cover 27.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The resized copies replace the full-size covers.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 27 is released.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' The identity test avoids releasing a shared image twice.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 14 for covers 27 and 28.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg14.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The message from file 14 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text is set first.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The built-in picture goes into both boxes.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 29 and 30 with message 15, in the same steps as case 1.
                    Case 15
                        ' The guard for case 15, covers 29 and 30.
                        Try

                            ' Nothing is downloaded on the offline branch.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 29, from 2 × 15 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover29.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 30, from 2 × 15.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover30.jpg")

                                ' The old left picture is captured for later disposal.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box holds cover 29 until Bitmap5 replaces it.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The target size is the same 320 × 240.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy is made from cover 30.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 29.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box takes its resized copy.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 29 is freed.
                                img.Dispose()
                                img2.Dispose()
                                ' The previous left picture is freed if present.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 15 for covers 29 and 30.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg15.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler after an empty message.
                                        Exit Sub
                                    Else
                                        ' The message is shown as read.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline fallback text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline fallback picture in the right box.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 31 and 32 with message 16, in the same steps as case 1.
                    Case 16
                        ' The guard for case 16, covers 31 and 32.
                        Try

                            ' This check gates all three requests of this case.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 31, from 2 × 16 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover31.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 32, from 2 × 16.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover32.jpg")

                                ' The old left picture is saved before reassignment.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' The right box holds cover 32 before it is copied.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A 480 × 360 source is reduced by 1.5 on each axis.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 31.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The copies replace the full-size covers.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 31 is released.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' A shared old image is not disposed twice.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 16 for covers 31 and 32.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg16.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler with the fallback text.
                                        Exit Sub
                                    Else
                                        ' The message from file 16 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture in the right box.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 33 and 34 with message 17, in the same steps as case 1.
                    Case 17
                        ' The guard for case 17, covers 33 and 34.
                        Try

                            ' Offline, this case shows the built-in picture and text.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 33, from 2 × 17 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover33.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 34, from 2 × 17.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover34.jpg")

                                ' The old left picture is captured.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box briefly holds full-size cover 33.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The fixed target size again.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy is made from cover 34.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 33.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box switches to its copy.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 33 is freed.
                                img.Dispose()
                                img2.Dispose()
                                ' The old left picture is freed if there was one.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 17 for covers 33 and 34.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg17.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler after an empty message.
                                        Exit Sub
                                    Else
                                        ' The message text is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text fallback.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture fallback.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 35 and 36 with message 18, in the same steps as case 1.
                    Case 18
                        ' The guard for case 18, covers 35 and 36.
                        Try

                            ' Fetching happens only when this is true.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 35, from 2 × 18 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover35.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 36, from 2 × 18.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover36.jpg")

                                ' The old left picture is saved before the swap.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' Cover 36 goes into the right box before Bitmap4 reads it.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A 2048 × 1536 source is reduced by 6.4 on each axis.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 35.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The resized copies go into the boxes.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 35 is released.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' The identity check before releasing the old right picture.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 18 for covers 35 and 36.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg18.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The message from file 18 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture in the right box.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 37 and 38 with message 19, in the same steps as case 1.
                    Case 19
                        ' The guard for case 19, covers 37 and 38.
                        Try

                            ' The network check for case 19.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 37, from 2 × 19 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover37.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 38, from 2 × 19.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover38.jpg")

                                ' The old left picture is captured.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box takes full-size cover 37.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The target size is 320 × 240.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy is made from cover 38.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 37.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box takes its copy.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 37 is freed.
                                img.Dispose()
                                img2.Dispose()
                                ' The old left picture is freed if present.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 19 for covers 37 and 38.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg19.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler after an empty message.
                                        Exit Sub
                                    Else
                                        ' The message from file 19 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 39 and 40 with message 20, in the same steps as case 1.
                    Case 20
                        ' The guard for case 20, covers 39 and 40.
                        Try

                            ' The network check for case 20.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 39, from 2 × 20 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover39.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 40, from 2 × 20.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover40.jpg")

                                ' The old left picture is saved.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' Cover 40 is in the right box before it is copied.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A 160 × 120 source is enlarged by 2 on each axis.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 39.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The copies replace the full-size covers.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 39 is released.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' A shared old image is not disposed twice.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 20 for covers 39 and 40.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg20.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The message from file 20 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 41 and 42 with message 21, in the same steps as case 1.
                    Case 21
                        ' The guard for case 21, covers 41 and 42.
                        Try

                            ' The network check for case 21.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 41, from 2 × 21 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover41.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 42, from 2 × 21.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover42.jpg")

                                ' The old left picture is captured.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box takes full-size cover 41.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The fixed target size.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy is made from cover 42.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 41.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box takes its copy.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 41 is freed.
                                img.Dispose()
                                img2.Dispose()
                                ' The old left picture is freed if present.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 21 for covers 41 and 42.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg21.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler after an empty message.
                                        Exit Sub
                                    Else
                                        ' The message from file 21 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 43 and 44 with message 22, in the same steps as case 1.
                    Case 22
                        ' The guard for case 22, covers 43 and 44.
                        Try

                            ' The network check for case 22.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 43, from 2 × 22 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover43.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 44, from 2 × 22.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover44.jpg")

                                ' The old left picture is saved.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' Cover 44 goes into the right box before Bitmap4 reads it.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A 1280 × 720 source is scaled by 1/4 across and 1/3 down.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 43.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The copies go into the boxes.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 43 is released.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' The identity check before releasing the old right picture.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 22 for covers 43 and 44.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg22.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The message from file 22 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 45 and 46 with message 23, in the same steps as case 1.
                    Case 23
                        ' The guard for case 23, covers 45 and 46.
                        Try

                            ' The network check for case 23.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 45, from 2 × 23 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover45.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 46, from 2 × 23.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover46.jpg")

                                ' The old left picture is captured.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box takes full-size cover 45.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The fixed target size.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy is made from cover 46.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 45.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box takes its copy.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 45 is freed.
                                img.Dispose()
                                img2.Dispose()
                                ' The old left picture is freed if present.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 23 for covers 45 and 46.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg23.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler after an empty message.
                                        Exit Sub
                                    Else
                                        ' The message from file 23 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 47 and 48 with message 24, in the same steps as case 1.
                    Case 24
                        ' The guard for case 24, covers 47 and 48.
                        Try

                            ' The network check for case 24.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 47, from 2 × 24 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover47.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 48, from 2 × 24.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover48.jpg")

                                ' The old left picture is saved.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' Cover 48 is in the right box before it is copied.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A 3200 × 2400 source is reduced by 10 on each axis.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 47.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The copies replace the full-size covers.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 47 is released.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' A shared old image is not disposed twice.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 24 for covers 47 and 48.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg24.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The message from file 24 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 49 and 50 with message 25, in the same steps as case 1.
                    Case 25
                        ' The guard for case 25, covers 49 and 50.
                        Try

                            ' The network check for case 25.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 49, from 2 × 25 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover49.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 50, from 2 × 25.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover50.jpg")

                                ' The old left picture is captured.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box takes full-size cover 49.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The fixed target size.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy is made from cover 50.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 49.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box takes its copy.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 49 is freed.
                                img.Dispose()
                                img2.Dispose()
                                ' The old left picture is freed if present.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 25 for covers 49 and 50.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg25.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler after an empty message.
                                        Exit Sub
                                    Else
                                        ' The message from file 25 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 51 and 52 with message 26, in the same steps as case 1.
                    Case 26
                        ' The guard for case 26, covers 51 and 52.
                        Try

                            ' The network check for case 26.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 51, from 2 × 26 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover51.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 52, from 2 × 26.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover52.jpg")

                                ' The old left picture is saved.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' Cover 52 goes into the right box before Bitmap4 reads it.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A 600 × 800 portrait source is scaled by 0.53 across and 0.3
                                ' down, so it looks much wider than before.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 51.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The copies go into the boxes.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 51 is released.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' The identity check before releasing the old right picture.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 26 for covers 51 and 52.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg26.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The message from file 26 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 53 and 54 with message 27, in the same steps as case 1.
                    Case 27
                        ' The guard for case 27, covers 53 and 54.
                        Try

                            ' The network check for case 27.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 53, from 2 × 27 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover53.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 54, from 2 × 27.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover54.jpg")

                                ' The old left picture is captured.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box takes full-size cover 53.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The fixed target size.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy is made from cover 54.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 53.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box takes its copy.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 53 is freed.
                                img.Dispose()
                                img2.Dispose()
                                ' The old left picture is freed if present.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 27 for covers 53 and 54.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg27.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler after an empty message.
                                        Exit Sub
                                    Else
                                        ' The message from file 27 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 55 and 56 with message 28, in the same steps as case 1.
                    Case 28
                        ' The guard for case 28, covers 55 and 56.
                        Try

                            ' The network check for case 28.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 55, from 2 × 28 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover55.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 56, from 2 × 28.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover56.jpg")

                                ' The old left picture is saved.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' Cover 56 is in the right box before it is copied.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' A 400 × 300 source is reduced by 1.25 on each axis.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 55.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The copies replace the full-size covers.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 55 is released.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' A shared old image is not disposed twice.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 28 for covers 55 and 56.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg28.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The message from file 28 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 57 and 58 with message 29, in the same steps as case 1.
                    Case 29
                        ' The guard for case 29, covers 57 and 58.
                        Try

                            ' The network check for case 29.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 57, from 2 × 29 − 1.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover57.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 58, from 2 × 29.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover58.jpg")

                                ' The old left picture is captured.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                ' The left box takes full-size cover 57.
                                FrontLeftPic.Image = img
                                FrontRightPic.Image = img2
                                ' The fixed target size.
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' The right copy is made from cover 58.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 57.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The right box takes its copy.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 57 is freed.
                                img.Dispose()
                                img2.Dispose()
                                ' The old left picture is freed if present.
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 29 for covers 57 and 58.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg29.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This leaves the handler after an empty message.
                                        Exit Sub
                                    Else
                                        ' The message from file 29 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' Covers 59 and 60 with message 30. This is the last case that changes
                    ' pictures, from 2 × 30 − 1 = 59 and 2 × 30 = 60.
                    Case 30
                        ' The guard for case 30, the last picture case.
                        Try

                            ' The network check for case 30.
                            If My.Computer.Network.IsAvailable Then
                                Dim img As System.Drawing.Image
                                ' The left cover is number 59.
                                img = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover59.jpg")
                                Dim img2 As System.Drawing.Image
                                ' The right cover is number 60, the highest cover number any case
                                ' requests.
                                img2 = FetchCover("https://media.example/ClicBrowse/PROMOPICS/ClicNewsCover60.jpg")

                                ' The old left picture is saved.
                                Dim oldLeft As System.Drawing.Image = FrontLeftPic.Image
                                Dim oldRight As System.Drawing.Image = FrontRightPic.Image
                                FrontLeftPic.Image = img
                                ' Cover 60 goes into the right box before Bitmap4 reads it.
                                FrontRightPic.Image = img2
                                Dim NewSize As New Drawing.Size(320, 240)

                                ' Cover 60 is scaled to 320 × 240 like every other online cover.
                                Dim Bitmap4 As New Drawing.Bitmap(FrontRightPic.Image, NewSize)
                                Bitmap4.SetResolution(320, 240)
                                ' The left copy is made from cover 59.
                                Dim Bitmap5 As New Drawing.Bitmap(FrontLeftPic.Image, NewSize)
                                Bitmap5.SetResolution(320, 240)
                                ' The copies go into the boxes.
                                FrontRightPic.Image = Bitmap4
                                FrontLeftPic.Image = Bitmap5
                                ' Full-size cover 59 is released.
                                img.Dispose()
                                img2.Dispose()
                                If oldLeft IsNot Nothing Then oldLeft.Dispose()
                                ' The identity check before releasing the old right picture.
                                If oldRight IsNot Nothing AndAlso oldRight IsNot oldLeft Then oldRight.Dispose()
                                Try
                                    ' Message 30 is the last message that comes with new pictures.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg30.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The message from file 30 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else

                                ' The offline text.
                                RollingText.Text = Space(10) + "u C l i c"
                                FrontLeftPic.Image = My.Resources.FinalArt2
                                ' The offline picture. Cases after this one never touch the boxes.
                                FrontRightPic.Image = My.Resources.FinalArt2

                            End If
                        Catch
                        End Try
                    ' From here on only the message changes. The cover pictures stay as the last
                    ' picture case or the offline fallback left them.
                    Case 31
                        ' In the message-only cases little can throw outside the inner Try, so
                        ' this guard rarely has anything to catch.
                        Try

                            ' With no network, only the text falls back. Whatever covers are
                            ' showing stay.
                            If My.Computer.Network.IsAvailable Then
                                ' Any request failure is dropped by this Try and the old text
                                ' stays.
                                Try
                                    ' The message number equals the case number, here 31. No cover
                                    ' is requested, so this tick makes a single request.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg31.txt")
                                    ' Only a reply with no characters takes the fallback. A reply
                                    ' of only spaces is shown as it is.
                                    If mottd.ToString = "" Then
                                        ' An empty message file replaces the text with the padded
                                        ' name but leaves the covers alone.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This returns from the handler. Nothing after the Select
                                        ' would have run anyway.
                                        Exit Sub
                                    Else
                                        ' The reply is shown as read. A missing file throws
                                        ' instead and the old text stays.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 32 only. The pictures are not touched, online or offline.
                    Case 32
                        ' This is the same guard as in case 31.
                        Try

                            ' Only the message depends on this check. The boxes are not touched on
                            ' either branch.
                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 32. The request still blocks the UI
                                    ' thread, though only for one file instead of three.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg32.txt")
                                    ' An empty reply is the only one that takes the fallback.
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 32 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 33 only. The pictures are not touched.
                    Case 33
                        ' The guard for case 33.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 33.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg33.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 33 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 34 only. The pictures are not touched.
                    Case 34
                        ' The guard for case 34.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 34. Its failure is dropped by the inner
                                    ' Catch.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg34.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 34 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 35 only. The pictures are not touched.
                    Case 35
                        ' The guard for case 35.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 35.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg35.txt")
                                    ' A reply made only of spaces is not empty, so it is shown as
                                    ' it is.
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 35 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 36 only. The pictures are not touched.
                    Case 36
                        ' The guard for case 36.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 36.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg36.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 36 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 37 only. The pictures are not touched.
                    Case 37
                        ' The guard for case 37.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 37.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg37.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 37 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 38 only. The pictures are not touched.
                    Case 38
                        ' The guard for case 38.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 38.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg38.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 38 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 39 only. The pictures are not touched.
                    Case 39
                        ' The guard for case 39.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 39.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg39.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 39 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 40 only. The pictures are not touched.
                    Case 40
                        ' The guard for case 40.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 40.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg40.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 40 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 41 only. The pictures are not touched.
                    Case 41
                        ' The guard for case 41.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 41.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg41.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 41 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 42 only. The pictures are not touched.
                    Case 42
                        ' The guard for case 42.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 42.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg42.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 42 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 43 only. The pictures are not touched.
                    Case 43
                        ' The guard for case 43.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 43.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg43.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 43 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 44 only. The pictures are not touched.
                    Case 44
                        ' The guard for case 44.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 44.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg44.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 44 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 45 only. The pictures are not touched.
                    Case 45
                        ' The guard for case 45.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 45.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg45.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 45 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 46 only. The pictures are not touched.
                    Case 46
                        ' The guard for case 46.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 46.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg46.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 46 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 47 only. The pictures are not touched.
                    Case 47
                        ' The guard for case 47.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 47.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg47.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 47 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 48 only. The pictures are not touched.
                    Case 48
                        ' The guard for case 48.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 48.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg48.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 48 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 49 only. The pictures are not touched.
                    Case 49
                        ' The guard for case 49.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 49.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg49.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 49 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 50 only. The pictures are not touched.
                    Case 50
                        ' The guard for case 50.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 50.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg50.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 50 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 51 only. The pictures are not touched.
                    Case 51
                        ' The guard for case 51.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 51.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg51.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 51 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 52 only. The pictures are not touched.
                    Case 52
                        ' The guard for case 52.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 52.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg52.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 52 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 53 only. The pictures are not touched.
                    Case 53
                        ' The guard for case 53.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 53.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg53.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 53 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 54 only. The pictures are not touched.
                    Case 54
                        ' The guard for case 54.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 54.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg54.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 54 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 55 only. The pictures are not touched.
                    Case 55
                        ' The guard for case 55.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 55.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg55.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 55 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 56 only. The pictures are not touched.
                    Case 56
                        ' The guard for case 56.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 56.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg56.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 56 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 57 only. The pictures are not touched.
                    Case 57
                        ' The guard for case 57.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 57.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg57.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 57 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 58 only. The pictures are not touched.
                    Case 58
                        ' The guard for case 58.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 58.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg58.txt")
                                    If mottd.ToString = "" Then
                                        ' The fallback name for an empty message file.
                                        RollingText.Text = Space(10) + "u C l i c"

                                        Exit Sub
                                    Else
                                        ' The text of message 58 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' Message 59 only. The pictures are not touched.
                    Case 59
                        ' The guard for case 59.
                        Try

                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 59.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg59.txt")
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 59 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                    ' 60 is the largest value Next(1, 61) can return, so this is the last case.
                    ' Like 31 to 59, it changes only the message and leaves the covers alone.
                    Case 60
                        ' This is the same guard as in the other message-only cases.
                        Try

                            ' Offline, only the text falls back to the padded name.
                            If My.Computer.Network.IsAvailable Then
                                Try
                                    ' This fetches message 60, the highest message number any case
                                    ' requests.
                                    Dim mottd As String = FetchText("https://media.example/ClicBrowse/BODY/Messages/NewsClicFrontMsg60.txt")
                                    ' Only an empty reply takes the fallback.
                                    If mottd.ToString = "" Then
                                        RollingText.Text = Space(10) + "u C l i c"

                                        ' This ends the handler after the fallback.
                                        Exit Sub
                                    Else
                                        ' The text of message 60 is shown.
                                        RollingText.Text = mottd.ToString
                                    End If


                                Catch ex As Exception

                                End Try
                            Else
                                'No network available. Handle gracefully.
                                RollingText.Text = Space(10) + "u C l i c"

                            End If
                        Catch
                        End Try
                End Select
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Downloads a cover. GDI+ keeps reading a bitmap's source stream for as long as the bitmap
    ''' lives, so the decoded picture is copied into one that owns its pixels before the response
    ''' is closed.
    ''' </summary>
    Private Function FetchCover(ByVal url As String) As System.Drawing.Image
        ' GetResponse blocks until the server answers. The Using closes the response even when
        ' decoding below throws, and any exception passes to the calling case's Catch.
        Using response As WebResponse = WebRequest.Create(url).GetResponse()
            ' Bitmap reads the image format from the stream. Content that is not a decodable image
            ' throws here instead of returning a picture.
            Using decoded As New System.Drawing.Bitmap(response.GetResponseStream())
                ' The copy is returned before the two Using blocks dispose decoded and the
                ' response, so the caller gets a picture that stays valid once both are closed.
                Return New System.Drawing.Bitmap(decoded)
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Reads a whole text reply and returns it, or throws on any request or status failure. Every
    ''' caller wraps it in its own Try. The Content-Type charset of the response is not used; the
    ''' reader alone picks the encoding.
    ''' </summary>
    Private Function FetchText(ByVal url As String) As String
        ' The response is closed by this Using whether ReadToEnd returns or throws.
        Using response As WebResponse = WebRequest.Create(url).GetResponse()
            ' The reader decides the encoding from a byte order mark and otherwise reads UTF-8.
            Using reader As New System.IO.StreamReader(response.GetResponseStream())
                ' An empty body gives an empty string, which is what the callers' check for an
                ' empty reply relies on.
                Return reader.ReadToEnd()
            End Using
        End Using
    End Function
End Class
