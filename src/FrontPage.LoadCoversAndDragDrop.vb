Option Compare Text

Imports System.IO
Imports System.Net

Partial Public Class FrontPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form first loads, before it is shown. It makes the three picture boxes drop
    ''' targets and hides the form at opacity 0 so FrontPage_Shown can fade it in. It then reads one
    ''' remote selector file for the left side and another for the right side, and the text of each
    ''' selector decides what that side displays. Last, it creates the local folders and the folders
    ''' on E: and F:. Every stage sits inside the outer Try and every exception is swallowed, so
    ''' loading never reports an error.
    ''' </summary>
    Private Sub FrontPage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            AllowTransparency = False

            ' pcolors is called here and again after the panel background images are cleared
            ' below, so whatever it sets is applied both before and after that clearing.
            Call pcolors()

            ' The DragEnter and DragDrop handlers further down fire only for controls whose
            ' AllowDrop is True, so these three lines are what turn on dropping a file onto each
            ' picture box.
            CreatePictureBox1.AllowDrop = True
            FrontLeftPic.AllowDrop = True
            FrontRightPic.AllowDrop = True

            ' At opacity 0 the form stays invisible during the blocking network calls that follow.
            ' FrontPage_Shown later raises it step by step to full opacity.
            Me.Opacity = 0

            ' The panels' background images are cleared before the form is shown, so only their
            ' colours show.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Call pcolors()

            Try
                ' Option Compare Text makes every "=" test on the selector text case-insensitive,
                ' so "picture1" matches "Picture1". The whole response body must equal the
                ' keyword, so a trailing space or line break matches nothing.
                ' GetIsNetworkAvailable only says some interface is up; an unreachable host still
                ' throws, and the inner catch swallows it.
                If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then
                    ' Any failure from here on, such as an unreachable host or an HTTP error
                    ' status (GetResponse throws a WebException for those), jumps to the empty
                    ' catch. The remaining left-side steps are then skipped, and the left controls
                    ' keep their designer state.
                    Try

                        Dim strURL As String
                        Dim theRequest As HttpWebRequest
                        Dim theResponse As HttpWebResponse
                        Dim theReader As StreamReader

                        'Create request
                        theRequest = HttpWebRequest.Create("https://files.photoboard.example/ClicBrowse/PROMOPICS/FrontPageSelector/FrontPageLeftSelection.txt")
                        'Get the response
                        theResponse = theRequest.GetResponse
                        'Place in a stream 
                        theReader = New System.IO.StreamReader(theResponse.GetResponseStream)
                        'Place the remote file contents in a string variable
                        strURL = theReader.ReadToEnd()
                        '----------------------------------------------------
                        If (strURL.ToString = "") Then
                            ' An empty selector body shows the built-in art, and the picture box's
                            ' visibility and docking are left as designed. The keywords "",
                            ' "Picture1", "WebText1", "Web1" and "PDF1" all differ, so at most one
                            ' block in this section runs, and any other text changes nothing.
                            FrontLeftPic.Image = My.Resources.FinalArt2
                        ElseIf (strURL.ToString = "Picture1") Then
                            ' For "Picture1" the picture box is shown and made to fill its
                            ' container before the cover is downloaded. If the download throws,
                            ' the box stays visible with whatever image it already had.
                            FrontLeftPic.Visible = True
                            FrontLeftPic.Dock = DockStyle.Fill
                            ' GDI+ needs the source stream for as long as the bitmap lives, so
                            ' this MemoryStream must not be disposed while the image is shown. The
                            ' download runs on the UI thread, and the form does not respond until
                            ' it finishes.
                            FrontLeftPic.Image = New Bitmap(New MemoryStream(New WebClient().DownloadData("https://files.photoboard.example/ClicBrowse/PROMOPICS/ClicNewsCover1.jpg")))
                        End If
                        '----------------------------------------------------
                        If (strURL.ToString = "WebText1") Then
                            ' "WebText1" fetches a second file and shows its whole body as the
                            ' left text. The same case-insensitive, whole-body test against "None"
                            ' decides whether the text is hidden instead.
                            Dim strURL2 As String
                            Dim theRequest2 As HttpWebRequest
                            Dim theResponse2 As HttpWebResponse
                            Dim theReader2 As StreamReader

                            'Create request
                            theRequest2 = HttpWebRequest.Create("https://files.photoboard.example/ClicBrowse/PROMOPICS/IndividualSelectors/FrontPageLeftText.txt")
                            'Get the response
                            theResponse2 = theRequest2.GetResponse
                            'Place in a stream 
                            theReader2 = New System.IO.StreamReader(theResponse2.GetResponseStream)
                            'Place the remote file contents in a string variable
                            strURL2 = theReader2.ReadToEnd()
                            '----------------------------------------------------
                            If (strURL2.ToString = "None") Then
                                ' Hiding the label leaves the docking of TableLayoutPanel3
                                ' untouched; only the else branch docks it to fill.
                                FrontPageTxt1.Visible = False
                            Else
                                FrontPageTxt1.Visible = True
                                TableLayoutPanel3.Dock = DockStyle.Fill
                                ' The body is shown verbatim, including any line breaks, so a
                                ' multi-line file gives multi-line text.
                                FrontPageTxt1.Text = strURL2.ToString
                                FrontPageTxt1.ForeColor = GetRandomColor()
                            End If
                        End If
                        '----------------------------------------------------
                        If (strURL.ToString = "Web1") Then
                            ' The browser is shown and docked before its address is read. If the
                            ' second request fails, the browser stays visible but this method
                            ' never navigates it.
                            WebBrowser1.Visible = True
                            WebBrowser1.Dock = DockStyle.Fill
                            Dim strURL2 As String
                            Dim theRequest2 As HttpWebRequest
                            Dim theResponse2 As HttpWebResponse
                            Dim theReader2 As StreamReader

                            theRequest2 = HttpWebRequest.Create("https://files.photoboard.example/ClicBrowse/PROMOPICS/IndividualSelectors/FrontPageLeftWebPage.txt")
                            ' GetResponse blocks until the server answers, and it runs on the UI
                            ' thread during Load, while the form is still at opacity 0.
                            theResponse2 = theRequest2.GetResponse
                            theReader2 = New System.IO.StreamReader(theResponse2.GetResponseStream)
                            strURL2 = theReader2.ReadToEnd()

                            ' "None" falls back to the home page. Otherwise the URL is kept in
                            ' WebPageNav, and the browser navigates to that label's text.
                            If (strURL2.ToString = "None") Then
                                WebBrowser1.Navigate("http://www.photoboard.example")
                            Else
                                WebPageNav.Text = strURL2.ToString
                                WebBrowser1.Navigate(WebPageNav.Text)
                            End If


                        End If
                        '----------------------------------------------------
                        If (strURL.ToString = "PDF1") Then
                            ' "PDF1" follows the same path as "Web1". It shows the same
                            ' WebBrowser1 and uses the same WebPageNav label, and differs only in
                            ' which selector file supplies the address.
                            WebBrowser1.Visible = True
                            WebBrowser1.Dock = DockStyle.Fill
                            Dim strURL2 As String
                            Dim theRequest2 As HttpWebRequest
                            Dim theResponse2 As HttpWebResponse
                            Dim theReader2 As StreamReader

                            theRequest2 = HttpWebRequest.Create("https://files.photoboard.example/ClicBrowse/PROMOPICS/IndividualSelectors/FrontPageLeftPDF.txt")
                            theResponse2 = theRequest2.GetResponse
                            theReader2 = New System.IO.StreamReader(theResponse2.GetResponseStream)
                            strURL2 = theReader2.ReadToEnd()

                            If (strURL2.ToString = "None") Then
                                ' A "None" body opens the home page instead of a document.
                                WebBrowser1.Navigate("http://www.photoboard.example")
                            Else
                                WebPageNav.Text = strURL2.ToString
                                WebBrowser1.Navigate(WebPageNav.Text)
                            End If
                        End If
                        '----------------------------------------------------

                    Catch ex As Exception

                    End Try
                Else
                    ' When offline, both panels fall back to the built-in art and the scrolling
                    ' text shows the fixed name.
                    RollingText.Text = "u C l i c"
                    FrontLeftPic.Image = My.Resources.FinalArt2
                End If
            Catch ex As Exception

            End Try

            ' The right panel has its own try block, so a failed left lookup does not stop this
            ' one. Both lookups are caught inside the outer Try, so the folders below are still
            ' created when offline.
            If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable() = True Then
                ' The right side mirrors the left, using its own selector file and the controls
                ' ending in 2. One difference: "Picture2" also hides and undocks WebBrowser2,
                ' while "Picture1" leaves WebBrowser1 as it is.
                Try
                    Dim strURL As String
                    Dim theRequest As HttpWebRequest
                    Dim theResponse As HttpWebResponse
                    Dim theReader As StreamReader

                    'Create request
                    theRequest = HttpWebRequest.Create("https://files.photoboard.example/ClicBrowse/PROMOPICS/FrontPageSelector/FrontPageRightSelection.txt")
                    'Get the response
                    theResponse = theRequest.GetResponse
                    'Place in a stream 
                    theReader = New System.IO.StreamReader(theResponse.GetResponseStream)
                    'Place the remote file contents in a string variable
                    strURL = theReader.ReadToEnd()
                    '----------------------------------------------------
                    If (strURL.ToString = "") Then
                        ' An empty body gives the built-in art on the right. As on the left, the
                        ' keywords are distinct, so at most one block below runs.
                        FrontRightPic.Image = My.Resources.FinalArt2
                    ElseIf (strURL.ToString = "Picture2") Then
                        FrontRightPic.Visible = True
                        FrontRightPic.Dock = DockStyle.Fill
                        ' Hiding and undocking the browser leaves the picture box as the only
                        ' control filling the area.
                        WebBrowser2.Visible = False
                        WebBrowser2.Dock = DockStyle.None
                        ' As with the left cover, the bitmap keeps using this MemoryStream, and
                        ' the download blocks the UI thread until it ends.
                        FrontRightPic.Image = New Bitmap(New MemoryStream(New WebClient().DownloadData("https://files.photoboard.example/ClicBrowse/PROMOPICS/ClicNewsCover2.jpg")))
                    End If
                    '----------------------------------------------------
                    If (strURL.ToString = "WebText2") Then
                        ' "WebText2" fetches the right-side text file. A body of "None" hides
                        ' FrontPageTxt2; any other body is shown as is, with TableLayoutPanel4
                        ' docked to fill.
                        Dim strURL2 As String
                        Dim theRequest2 As HttpWebRequest
                        Dim theResponse2 As HttpWebResponse
                        Dim theReader2 As StreamReader

                        'Create request
                        theRequest2 = HttpWebRequest.Create("https://files.photoboard.example/ClicBrowse/PROMOPICS/IndividualSelectors/FrontPageRightText.txt")
                        'Get the response
                        theResponse2 = theRequest2.GetResponse
                        'Place in a stream 
                        theReader2 = New System.IO.StreamReader(theResponse2.GetResponseStream)
                        'Place the remote file contents in a string variable
                        strURL2 = theReader2.ReadToEnd()
                        '----------------------------------------------------
                        If (strURL2.ToString = "None") Then
                            FrontPageTxt2.Visible = False
                        Else
                            FrontPageTxt2.Visible = True
                            TableLayoutPanel4.Dock = DockStyle.Fill
                            FrontPageTxt2.Text = strURL2.ToString
                            FrontPageTxt2.ForeColor = GetRandomColor()
                        End If
                    End If
                    '----------------------------------------------------
                    If (strURL.ToString = "Web2") Then
                        ' As with "Web1", the browser is made visible before the address file is
                        ' read. A failed second request leaves it visible, and this method does
                        ' not navigate it.
                        WebBrowser2.Visible = True
                        WebBrowser2.Dock = DockStyle.Fill
                        Dim strURL2 As String
                        Dim theRequest2 As HttpWebRequest
                        Dim theResponse2 As HttpWebResponse
                        Dim theReader2 As StreamReader

                        theRequest2 = HttpWebRequest.Create("https://files.photoboard.example/ClicBrowse/PROMOPICS/IndividualSelectors/FrontPageRightWebPage.txt")
                        theResponse2 = theRequest2.GetResponse
                        theReader2 = New System.IO.StreamReader(theResponse2.GetResponseStream)
                        strURL2 = theReader2.ReadToEnd()

                        ' "None" falls back to the home page. Otherwise the URL goes through
                        ' WebPageNav2, as on the left side.
                        If (strURL2.ToString = "None") Then
                            WebBrowser2.Navigate("http://www.photoboard.example")
                        Else
                            WebPageNav2.Text = strURL2.ToString
                            WebBrowser2.Navigate(WebPageNav2.Text)
                        End If
                    End If
                    '----------------------------------------------------
                    If (strURL.ToString = "PDF2") Then
                        ' "PDF2" repeats the "Web2" steps with its own address file, sharing
                        ' WebBrowser2 and WebPageNav2.
                        WebBrowser2.Visible = True
                        WebBrowser2.Dock = DockStyle.Fill
                        Dim strURL2 As String
                        Dim theRequest2 As HttpWebRequest
                        Dim theResponse2 As HttpWebResponse
                        Dim theReader2 As StreamReader

                        theRequest2 = HttpWebRequest.Create("https://files.photoboard.example/ClicBrowse/PROMOPICS/IndividualSelectors/FrontPageRightPDF.txt")
                        theResponse2 = theRequest2.GetResponse
                        theReader2 = New System.IO.StreamReader(theResponse2.GetResponseStream)
                        strURL2 = theReader2.ReadToEnd()

                        If (strURL2.ToString = "None") Then
                            WebBrowser2.Navigate("http://www.photoboard.example")
                        Else
                            WebPageNav2.Text = strURL2.ToString
                            WebBrowser2.Navigate(WebPageNav2.Text)
                        End If
                    End If
                    '----------------------------------------------------

                Catch ex As Exception

                End Try
            Else
                ' When offline, the right side also gets the built-in art. The rolling text is set
                ' to the same value a second time, so the left branch's setting is unchanged.
                RollingText.Text = "u C l i c"
                FrontRightPic.Image = My.Resources.FinalArt2
            End If

            ' Folder creation runs inside the outer Try, so if any CreateDirectory throws (for
            ' example, access denied on C:\), every later folder is silently skipped.
            If My.Computer.FileSystem.DirectoryExists("C:\CmMusic") = True Then

            Else
                ' Each folder is created only when DirectoryExists reports it missing, so folders
                ' that already exist, and their contents, are left alone.
                My.Computer.FileSystem.CreateDirectory("C:\CmMusic")
            End If

            If My.Computer.FileSystem.DirectoryExists("C:\CmPictures") = True Then

            Else
                My.Computer.FileSystem.CreateDirectory("C:\CmPictures")
            End If

            If My.Computer.FileSystem.DirectoryExists("C:\CmFiles") = True Then

            Else
                ' C:\CmFiles is where Help_Click writes the user's guide before opening it.
                My.Computer.FileSystem.CreateDirectory("C:\CmFiles")
            End If


            ' DirectoryExists on a drive root is true only when that drive is present and ready.
            ' CreateDirectory also creates the missing CmMusic parent.
            If My.Computer.FileSystem.DirectoryExists("E:\") = True Then

                ' The same check-then-create step repeats for ClicSelections1 through
                ' ClicSelections10, ten folders under E:\CmMusic.
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections1") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections1")
                End If

                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections2") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections2")
                End If

                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections3") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections3")
                End If

                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections4") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections4")
                End If

                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections5") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections5")
                End If

                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections6") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections6")
                End If

                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections7") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections7")
                End If

                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections8") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections8")
                End If

                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections9") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections9")
                End If

                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections10") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections10")
                End If

            End If

            ' F: gets the same ten ClicSelections folders as E:. All of this runs in one Try, so a
            ' CreateDirectory failure on E:, for example on a read-only drive, also skips every F:
            ' folder.
            If My.Computer.FileSystem.DirectoryExists("F:\") = True Then

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections1") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections1")
                End If

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections2") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections2")
                End If

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections3") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections3")
                End If

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections4") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections4")
                End If

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections5") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections5")
                End If

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections6") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections6")
                End If

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections7") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections7")
                End If

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections8") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections8")
                End If

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections9") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections9")
                End If

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections10") = True Then

                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections10")
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs once the form is first displayed, after FrontPage_Load has set its opacity to 0. It
    ''' raises the opacity to full in a loop that blocks the UI thread.
    ''' </summary>
    Private Sub FrontPage_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try

            ' Balance is a Double, so repeated additions of 0.1 drift. After ten additions it
            ' holds 0.9999999999999999, just under 1, and the 1.1 limit allows one more step at
            ' about 1.1, which reaches full opacity.
            Dim Balance As Double = 0

            ' The form fades in from 0 in steps of 0.1, 100 ms apart, which takes roughly 1.2 s.
            ' The last step can pass 1.0, and Form.Opacity clamps that to fully opaque. Sleep
            ' blocks the message loop, so Refresh is what repaints each step.
            Do While Balance <= 1.1
                Me.Opacity = Balance
                Me.Refresh()
                Threading.Thread.Sleep(100)
                Balance = Balance + 0.1
            Loop

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only file-list drags are accepted. For anything else the Effect stays None, so the cursor
    ''' shows the no-drop sign and the drop is refused.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        '-----------------------------------------------------------------
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Without setting an effect here, the drop is refused and DragDrop never fires.
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
        '-----------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Loads the first dropped file into CreatePictureBox1, then replaces it with a 320 by 240
    ''' copy. Any failure, such as a file that is not an image or an Image still Nothing when read
    ''' back, is swallowed by the catch.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        '-----------------------------------------------------------------
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim files() As String = e.Data.GetData(DataFormats.FileDrop)
                ' Only the first dropped file is used; any other files in the same drop are
                ' ignored.
                Dim fileName As String = files(0)
                '-----------------------------------------------------------------------------
                CreatePictureBox1.ImageLocation = fileName
                '-----------------------------------------------------------------------------
                Dim img As New Bitmap(CreatePictureBox1.Image, New Size(320, 240))
                ' The Bitmap constructor on the line before scales to exactly 320 by 240 whatever
                ' the source's shape, so a 1600 by 900 photo is squeezed from 16:9 to 4:3.
                ' SetResolution changes only the stored DPI, to 320 horizontal and 240 vertical;
                ' the pixels are not resampled again.
                img.SetResolution(320, 240)
                ' The picture box now shows the scaled copy; the dropped file on disk is not
                ' changed.
                CreatePictureBox1.Image = img
                '-----------------------------------------------------------------------------

            End If
        Catch ex As Exception

        End Try
        '-----------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' A double-click on CreatePictureBox1 opens the site. If starting the browser fails, the
    ''' exception is swallowed and nothing is shown.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        '-----------------------------------------------------------------'

        Try

            ' The site opens in the user's default browser.
            System.Diagnostics.Process.Start("http://www.photoboard.example")

        Catch ex As Exception

        End Try

        '----------------------------------------------------------------'
    End Sub

    ''' <summary>
    ''' Applies the same steps as CreatePictureBox1_DragDrop to the left front picture. Only the
    ''' first file is used; it is loaded and then swapped for a 320 by 240 copy with its DPI set to
    ''' 320 by 240.
    ''' </summary>
    Private Sub FrontLeftPic_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FrontLeftPic.DragDrop
        '-----------------------------------------------------------------
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim files() As String = e.Data.GetData(DataFormats.FileDrop)
                Dim fileName As String = files(0)
                '-----------------------------------------------------------------------------
                FrontLeftPic.ImageLocation = fileName
                '-----------------------------------------------------------------------------
                Dim img As New Bitmap(FrontLeftPic.Image, New Size(320, 240))
                img.SetResolution(320, 240)
                FrontLeftPic.Image = img
                '-----------------------------------------------------------------------------

            End If
        Catch ex As Exception

        End Try
        '-----------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Without this handler, the left picture box refuses file drops even though FrontPage_Load
    ''' sets AllowDrop.
    ''' </summary>
    Private Sub FrontLeftPic_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FrontLeftPic.DragEnter
        '-----------------------------------------------------------------
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
        '-----------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Double-clicking Panel4 recolours all four panels with the one chosen colour, not only
    ''' Panel4.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick

        '----------------------------------------------------------------------
        Try

            ' Cancel resets the dialog and keeps the current panel colours.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ' Reset returns the dialog's Color to its default, so the next time it opens it
                ' does not start at the colour picked last.
                ColorDialog1.Reset()
                Exit Sub
            End If
            '-----------------------------------------------------------------------------
            Panel1.BackgroundImage = Nothing
            ' The background images are cleared first because a panel's BackgroundImage is painted
            ' over its BackColor and would hide the chosen colour.
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            '-----------------------------------------------------------------------------
            Panel1.BackColor = Me.ColorDialog1.Color
            Panel2.BackColor = Me.ColorDialog1.Color
            Panel3.BackColor = Me.ColorDialog1.Color
            Panel4.BackColor = Me.ColorDialog1.Color
            '----------------------------------------------------------------------
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When the cursor hovers over the right picture, the form fades down and EnterMenuStrip then
    ''' opens at the cursor. The loop blocks the UI thread for the whole fade.
    ''' </summary>
    Private Sub FrontRightPic_MouseHover(sender As Object, e As System.EventArgs) Handles FrontRightPic.MouseHover
        Try

            ' The form fades from 0.8 down to 0.1 in 8 steps of 50 ms (about 0.4 s) before the
            ' menu opens at the cursor. MouseLeave brings it back to full opacity.
            Dim i As Integer = 80

            While i >= 10
                ' i is an Integer, but VB's "/" always yields a Double, so 80 / 100 gives 0.8.
                ' Integer division with "\" would give 0 at every step.
                Me.Opacity = (i / 100)
                Me.Refresh()
                Threading.Thread.Sleep(50)
                i = i - 10
            End While

            ' Control.MousePosition is read after the fade, in screen coordinates, so the menu
            ' opens where the cursor is at that moment.
            EnterMenuStrip.Show(Control.MousePosition)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Brings the form back to full opacity in 50 ms steps. It starts from 0, not from the 0.1 the
    ''' hover fade left, so the form briefly goes fully transparent. With twelve steps of 0.1, the
    ''' fade takes about 0.6 s.
    ''' </summary>
    Private Sub FrontRightPic_MouseLeave(sender As Object, e As System.EventArgs) Handles FrontRightPic.MouseLeave

        Try

            Dim Balance As Double = 0

            Do While Balance <= 1.1
                Me.Opacity = Balance
                Me.Refresh()
                Threading.Thread.Sleep(50)
                Balance = Balance + 0.1
            Loop

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fades this form out, hides it, fades CreatePic5 in, and then starts that form's Timer11.
    ''' Everything runs on the UI thread, so input is not handled during the roughly 0.45 s fade-out
    ''' and 1.2 s fade-in.
    ''' </summary>
    Private Sub FrontRightPic_Click(sender As Object, e As System.EventArgs) Handles FrontRightPic.Click
        Try
            '----------------------------Proceed with the Fading-------------------
            Dim i As Integer = 90
            ' The fade starts at 0.9 and stops after 0.1, which makes nine steps of 50 ms each.
            While i >= 10
                Me.Opacity = (i / 100)
                Me.Refresh()
                Threading.Thread.Sleep(50)
                i = i - 10
            End While
            ' The form is hidden, not closed, so FrontPage_FormClosing and its fade do not run
            ' here.
            Me.Visible = False
            CreatePic5.WebPreviewDisplay.Visible = True
            ' CreatePic5 is set to opacity 0 before it is made visible, so it does not appear at
            ' full opacity before the fade-in starts.
            CreatePic5.Opacity = 0
            CreatePic5.Visible = True

            Dim Balance As Double = 0

            Do While Balance <= 1.1
                CreatePic5.Opacity = Balance
                CreatePic5.Refresh()
                Threading.Thread.Sleep(100)
                Balance = Balance + 0.1
            Loop
            ' Form.Opacity clamps values above 1.0, so 100 leaves CreatePic5 fully opaque, the
            ' same as 1.
            CreatePic5.Opacity = 100
            '-------------------------------------
            CreatePic5.Visible = True
            ' Timer11 is started only after CreatePic5 is made visible.
            CreatePic5.Timer11.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the same drop steps as the other two picture boxes, to FrontRightPic.
    ''' </summary>
    Private Sub FrontRightPic_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FrontRightPic.DragDrop

        '-----------------------------------------------------------------
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                Dim files() As String = e.Data.GetData(DataFormats.FileDrop)

                Dim fileName As String = files(0)

                '-----------------------------------------------------------------------------

                FrontRightPic.ImageLocation = fileName

                '-----------------------------------------------------------------------------

                Dim img As New Bitmap(FrontRightPic.Image, New Size(320, 240))
                img.SetResolution(320, 240)

                FrontRightPic.Image = img

                '-----------------------------------------------------------------------------

            End If

        Catch ex As Exception

        End Try

        '-----------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Lets the right picture accept file drops; without it, FrontRightPic_DragDrop never runs.
    ''' </summary>
    Private Sub FrontRightPic_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FrontRightPic.DragEnter
        '-----------------------------------------------------------------
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
        '-----------------------------------------------------------------
    End Sub

    ''' <summary>
    ''' Each tick shifts RollingText left. StartMsg_Click and PauseMsg_Click start and stop Timer5,
    ''' and the text stands still while the timer is disabled.
    ''' </summary>
    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick

        Try

            ' The text moves 5 px left per tick. Once it is a full form width past the left edge,
            ' it restarts at the right edge. With an 800 px form, it wraps at Left = -800 and
            ' restarts at 800.
            RollingText.Left -= 5

            If RollingText.Left <= -Me.Width Then
                RollingText.Left = Me.Width
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub StartMsg_Click(sender As System.Object, e As System.EventArgs) Handles StartMsg.Click
        Try
            ' Both timers are always started and stopped together.
            Timer5.Enabled = True
            Timer6.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Disabling the timers keeps RollingText at its current Left, so StartMsg_Click later resumes
    ''' the scroll from that spot rather than from the right edge.
    ''' </summary>
    Private Sub PauseMsg_Click(sender As System.Object, e As System.EventArgs) Handles PauseMsg.Click
        Try
            Timer5.Enabled = False
            Timer6.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes the embedded guide to disk through SaveResources and then opens it. Every click
    ''' repeats the write to the same path.
    ''' </summary>
    Private Sub Help_Click(sender As System.Object, e As System.EventArgs) Handles Help.Click
        Try
            ' The guide path is in C:\CmFiles, which FrontPage_Load creates. Process.Start opens
            ' the file with the PDF viewer associated with it.
            Call SaveResources("C:\CmFiles\ClicUsersGuide.pdf", My.Resources.ClicUsersGuide)
            System.Diagnostics.Process.Start("C:\CmFiles\ClicUsersGuide.pdf")
        Catch ex As Exception
            ' Any failure to write or open the guide shows this download hint in English and
            ' Spanish.
            MsgBox("You can also download it at: http://www.photoboard.example or write us so we can send it to you threw email." & Chr(13) & Chr(13) & "Tambien lo puedes descargar en: http://www.photoboard.example o escribirnos para enviárselo através de correo electrónico.")
        End Try
    End Sub

    ''' <summary>
    ''' Fades the form from 0.9 to 0.1 in nine 50 ms steps as it closes, blocking for about 0.45 s.
    ''' This handler never sets e.Cancel, so it does not stop the close, whether the loop finishes
    ''' or throws.
    ''' </summary>
    Private Sub FrontPage_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            '----------------------------Proceed with the Opacity decrease----------------
            Dim i As Integer = 90
            While i >= 10
                Me.Opacity = (i / 100)
                Me.Refresh()
                Threading.Thread.Sleep(50)
                i = i - 10
            End While

        Catch ex As Exception

        End Try
    End Sub


End Class
