' Captures a fixed top-left region of the screen, or of the window under the mouse pointer, into
' the shared bitBuffer bitmap with GDI BitBlt, and handles the category and link buttons of the
' same form. t_Tick stores the window under the pointer in the hwnd field, and btnCrop_Click reads
' that field in window mode, so the capture targets whichever window the last tick found.
' SiteRefreshCat_Click fades the form out, swaps the visible panels for the web preview, fades
' back in, changes which timers run and calls SiteRefresher. Each of the eighteen RadioButton
' handlers sends its caption to the default browser when it contains a listed dotted suffix;
' otherwise it puts the caption in CurrentWebPageDisp and calls doIt. Option Compare Text makes =
' and Like string comparisons in this file ignore case, but it has no effect on String.Contains.
Option Compare Text

Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports System
Imports System.Threading
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Net.Sockets ' For FTP Lib
Imports System.Security.Cryptography ' For Code Encyp
Imports System.Net ' For Web Access
Imports Microsoft.Win32.SafeHandles ' For Big Programming
Imports System.Net.Mail ' For EMail Sends
Imports System.Media.SoundPlayer
Imports WMPLib
Imports Microsoft.VisualBasic.Devices
Imports System.Diagnostics.Process
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms.ToolBarButtonStyle
Imports WMPLib.WindowsMediaPlayer
Imports Microsoft.VisualBasic.Constants
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Net.WebRequestMethods


Imports System.IO.File
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.VisualBasic.MyServices
Imports System.Net.WebRequestMethods.File

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' GetDC returns a device context for a window's client area, or for the whole screen when
    ''' given a zero handle. Each one obtained must be returned with ReleaseDC, which btnCrop_Click
    ''' does after its copy.
    ''' </summary>
    Private Declare Function GetDC Lib "user32" (ByVal hwnd As IntPtr) As Integer
    Private Declare Function ReleaseDC Lib "user32" (ByVal hwnd As IntPtr, ByVal hdc As Integer) As Integer
    ''' <summary>
    ''' WindowFromPoint takes screen coordinates and returns the handle of the window at that point;
    ''' t_Tick stores the result in hwnd for the window capture.
    ''' </summary>
    Private Declare Function WindowFromPoint Lib "user32" (ByVal x As Integer, ByVal y As Integer) As IntPtr
    ''' <summary>
    ''' BitBlt copies an nWidth by nHeight block of pixels from the source DC at (xSrc, ySrc) to the
    ''' destination DC at (x, y), combining them according to dwRop. Because the handle parameters
    ''' are declared as Integer, callers pass dp.ToInt32().
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32" (ByVal hDestDC As Integer, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hSrcDC As Integer, ByVal xSrc As Integer, ByVal ySrc As Integer, ByVal dwRop As Integer) As Integer
    ''' <summary>
    ''' SRCCOPY is the raster operation that writes the source pixels to the destination unchanged.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020
    ' The window under the pointer at the last tick of timerShot, and the crop rectangle's size.
    Private hwnd As IntPtr
    Private cropWidth As Integer, cropHeight As Integer


    ''' <summary>
    ''' Waits one second, clears the preview, then copies the sWidth by sHeight area at the top-left
    ''' of either the last window found under the pointer or the whole screen into bitBuffer through
    ''' a GDI device context. The desktop path also stops timerShot, shows a notice and puts the
    ''' bitmap on the clipboard. Every exception is swallowed, and the Graphics is disposed in
    ''' Finally either way.
    ''' </summary>
    Private Sub btnCrop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCrop.Click

        ' g starts as Nothing so that Finally can tell whether FromImage succeeded before it
        ' disposes anything.
        Dim g As System.Drawing.Graphics = Nothing ' the graphics class aka new drawing surface.
        Try

            Dim dc As Integer     ' Handle (or pointer) to the device context.
            Dim dp As IntPtr     ' Points to the bitmap buffer we are grabbing from the screen.

            Dim t1 As DateTime
            ' HWND_DESKTOP is never assigned, so it keeps IntPtr.Zero. GetDC with a zero handle
            ' returns the device context of the entire screen rather than of one window.
            Dim HWND_DESKTOP As IntPtr
            ' Pumps messages with DoEvents until one second has passed, so the form keeps
            ' responding and queued repaints are handled before the pixels are read. The loop
            ' exits on the first check made at least one second after the click.
            t1 = DateTime.Now.AddSeconds(1)
            Do
                Application.DoEvents()
            Loop While DateTime.Now < t1

            ' The Graphics wraps the shared bitBuffer, so the BitBlt below writes straight into
            ' that bitmap. The bitmap must already exist, and any part of the sWidth by sHeight
            ' copy that falls outside it is clipped.
            g = System.Drawing.Graphics.FromImage(bitBuffer)


            ' Using disposes the preview Graphics at once. Clearing to the Control color blanks
            ' picPreview's surface before the new capture.
            Using gPreview As System.Drawing.Graphics = picPreview.CreateGraphics()
                gPreview.Clear(Color.FromKnownColor(KnownColor.Control))
            End Using

            ' Window mode reads hwnd, which is only as current as the last t_Tick. If no tick has
            ' run, hwnd is IntPtr.Zero, and GetDC then returns the screen context, so this branch
            ' copies the screen just as the desktop branch does.
            If rbWindow.Checked Then

                dc = GetDC(hwnd)
                ' GetHdc locks g for GDI use until g.ReleaseHdc near the end, so no GDI+ drawing
                ' may be done on g between the two calls.
                dp = g.GetHdc()
                'screen buffer to bitmap buffer.
                BitBlt(dp.ToInt32(), 0, 0, sWidth, sHeight, dc, 0, 0, SRCCOPY)
                'then you can either assign a normal picture box 'image' to this bitmap buffer and display the image 
                'or you can copy the buffer to another bitmap and paint it with your own picture box using the code in the text box 
                'above the piccanvas. Currently using the image method. 
                'then if all goes well you have finished. 
            ElseIf rbDesktop.Checked Then

                ' The copy starts at screen coordinate (0, 0), so with a 1024 by 768 sWidth and
                ' sHeight only that top-left block of a larger screen is captured.
                dc = GetDC(HWND_DESKTOP)
                dp = g.GetHdc()

                'screen buffer to bitmap buffer.
                BitBlt(dp.ToInt32(), 0, 0, sWidth, sHeight, dc, 0, 0, SRCCOPY)
                'then you can either assign a normal picture box 'image' to this bitmap buffer and display the image 
                'or you can copy the buffer to another bitmap and paint it with your own picture box using the code in the text box 
                'above the piccanvas. Currently using the image method. 
                'then if all goes well you have finished. 


                timerShot.Enabled = False
                ' timerShot is switched off just above, before the notice appears, and neither it
                ' nor doPause (set to 1 here) is restored anywhere in this handler.
                doPause = 1
                Dim iVar As Integer = 0 ' Output Storage Variable

                ' The box has only an OK button, so Show returns DialogResult.OK. The comparison
                ' with Yes below is therefore false, and the Else branch is the one that places
                ' the snapshot on the clipboard.
                iVar = MessageBox.Show("A Snap Shot of your Desktop has been taken." + vbCr + vbCr + _
                   "Paste on your Favorite Picture Editor." + vbCr + vbCr + _
                   "Una Fotografía de su Pantalla ah sido tomada." + vbCr + _
                   "Copiar al Editor de Fotografias de su Predilección.", _
                         "dordaRix", MessageBoxButtons.OK, _
                                MessageBoxIcon.Question)

                If iVar = System.Windows.Forms.DialogResult.Yes Then ' Yes or Ja Action

                    ' This tests the form's own DialogResult property, not iVar; Reset() runs only
                    ' when that property is Cancel.
                    If DialogResult = System.Windows.Forms.DialogResult.Cancel Then
                        Reset()
                    End If

                Else : ' No or Nein Action
                    ' The single-argument SetDataObject does not keep the data after the
                    ' application exits, so the snapshot can be pasted only while dordaRix is still
                    ' running. Placing an empty string first replaces whatever the clipboard held
                    ' before.
                    Clipboard.SetDataObject("")
                    Clipboard.SetDataObject(bitBuffer)

                End If

            End If

            'get rid of the screen context. (need to release the context handle.)
            If rbDesktop.Checked Then ReleaseDC(HWND_DESKTOP, dc) Else ReleaseDC(hwnd, dc)
            ' Closes the GetHdc taken on g so that g can be disposed in Finally. The screen
            ' context is released on the line above, using the handle chosen by rbDesktop, which
            ' is the same test that decided which handle dc came from.
            g.ReleaseHdc(dp)


        Catch
        Finally
            ' Disposing in Finally frees the Graphics even when an earlier step threw and the
            ' empty Catch swallowed the error.
            If g IsNot Nothing Then g.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reads the pointer's screen position and stores the window under it in hwnd for
    ''' btnCrop_Click's window mode. It then shows the position in lblPos and the handle in the
    ''' active form's caption.
    ''' </summary>
    Private Sub t_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try

            ' hwnd is reassigned on the next line, so the value this handler leaves in the field
            ' is the window under the pointer, not the one at (cropWidth, cropHeight).
            hwnd = WindowFromPoint(cropWidth, cropHeight)

            hwnd = WindowFromPoint(Cursor.Position.X, Cursor.Position.Y)

            ' Cursor.Position is in screen coordinates, the same space WindowFromPoint expects, so
            ' the text shown matches the point used for the lookup.
            lblPos.Text = Cursor.Position.ToString()
            ' Form.ActiveForm is Nothing when no form of the application has focus. The resulting
            ' exception is swallowed by the empty Catch, so only the caption update is lost,
            ' because lblPos was set first.
            Form.ActiveForm.Text = " cs Desktop/Window Screenshot Example for VB.Net - " & hwnd.ToString

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fades the form out, swaps the menu layout for the web preview, maximizes, fades back in,
    ''' then switches which timers run and refreshes the links (SiteRefresher). Hiding happens
    ''' between the two fades so the panel swap is not seen at full opacity.
    ''' </summary>
    Private Sub SiteRefreshCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteRefreshCat.Click
        ' The Try covers the whole transition, so an error part-way through leaves the form at
        ' whatever opacity and layout it had reached, and nothing is reported.
        Try

            ' Nine steps from 0.9 down to 0.1 opacity, 100 ms apart, take about 0.9 s.
            ' Thread.Sleep blocks the UI thread, so Refresh is needed to paint each level before
            ' the pause.
            For AlphaVar As Integer = 90 To 10 Step -10
                Me.Opacity = AlphaVar / 100
                Me.Refresh()
                Thread.Sleep(100)
            Next

            ' MainMenuLayout is undocked but kept visible while WebPreviewDisplay takes the Fill
            ' dock. The panels and players hidden below leave the web preview as the only docked
            ' view.
            MainMenuLayout.Dock = DockStyle.None
            MainMenuLayout.Visible = True

            WebPreviewDisplay.Dock = DockStyle.Fill
            WebPreviewDisplay.Visible = True


            ' Both category panels are undocked and hidden so that they no longer share the client
            ' area with WebPreviewDisplay.
            CategorySelection.Dock = DockStyle.None
            CategorySelection.Visible = False

            CategorySelection2.Dock = DockStyle.None
            CategorySelection2.Visible = False

            ' The five cmplayer controls are undocked and hidden the same way. Any of them added
            ' to the layout later would need the same pair of lines here.
            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False
            cmplayer2.Dock = DockStyle.None
            cmplayer2.Visible = False
            cmplayer3.Dock = DockStyle.None
            cmplayer3.Visible = False
            cmplayer4.Dock = DockStyle.None
            cmplayer4.Visible = False
            cmplayer5.Dock = DockStyle.None
            cmplayer5.Visible = False

            ' Maximizing while the form is still at 0.1 opacity keeps the resize and re-layout
            ' almost invisible.
            Me.WindowState = FormWindowState.Maximized

            ' The Double counter starts at 0 and climbs by 0.1. Binary rounding makes its last
            ' value land near 1.0 or 1.1, and Opacity clamps anything above 1, so the form ends
            ' fully opaque after about eleven 50 ms steps.
            For AlphaVar As Double = 0 To 1.1 Step 0.1
                Me.Opacity = AlphaVar
                Me.Refresh()
                Thread.Sleep(50)
            Next

            ' Opacity is clamped to the range 0 to 1, so 100 sets the form fully opaque whatever
            ' value the loop ended on.
            Me.Opacity = 100


            ' Timer9 and Timer13 are stopped and Timer2 and Timer18 are started as part of the
            ' switch, and they stay that way after this handler returns.
            Timer9.Enabled = False : Timer2.Enabled = True
            Timer13.Enabled = False : Timer18.Enabled = True
            ' Then the links: the category and juke box captions come from the lists server.
            SiteRefresher()

            ' When FrontPage is hidden, the form takes focus, and CreateText13 then takes it if
            ' its Panel1 is showing. When FrontPage is visible, focus is left where it was.
            If FrontPage.Visible = True Then
            Else : Me.Focus()
                If CreateText13.Panel1.Visible = True Then : CreateText13.Focus() : End If
            End If
        Catch ex As Exception


        End Try

    End Sub
    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        Try


            ' This is a substring test, not an ending check: ".co" also matches ".com" or a
            ' caption like "Soup.cooking", and ".me" matches ".media". Contains is ordinal and
            ' case-sensitive regardless of Option Compare Text, so ".COM" fails. Or evaluates all
            ' seventeen calls, and the result is the same as if any one matched.
            If RadioButton1.Text.Contains(".gov") = True Or RadioButton1.Text.Contains(".int") = True Or RadioButton1.Text.Contains(".mobi") = True Or RadioButton1.Text.Contains(".ca") = True Or RadioButton1.Text.Contains(".es") = True Or RadioButton1.Text.Contains(".tel") = True Or RadioButton1.Text.Contains(".biz") = True Or RadioButton1.Text.Contains(".us") = True Or RadioButton1.Text.Contains(".me") = True Or RadioButton1.Text.Contains(".co") = True Or RadioButton1.Text.Contains(".edu") = True Or RadioButton1.Text.Contains(".com") = True Or RadioButton1.Text.Contains(".org") = True Or RadioButton1.Text.Contains(".net") = True Or RadioButton1.Text.Contains(".tv") = True Or RadioButton1.Text.Contains(".xyz") = True Or RadioButton1.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton1.Text)

            Else

                ' The caption and both options are set before doIt is called, so doIt runs with
                ' this button's text already in CurrentWebPageDisp.
                CurrentWebPageDisp.Text = RadioButton1.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If

        Catch ex As Exception


            ' The Catch covers both branches, so an exception from doIt also ends with the
            ' fallback site opening. If this Process.Start throws too, that exception leaves the
            ' handler.
            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub

    ''' <summary>
    ''' Calls WebCatView1 with every exception swallowed, so a failed load gives the user no
    ''' message.
    ''' </summary>
    Private Sub LoadCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadCategory.Click
        Try

            WebCatView1()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same routing as RadioButton1_Click, applied to RadioButton2.Text. A caption with no listed
    ''' suffix, such as "Jazz Radio", goes to CurrentWebPageDisp and then doIt.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        Try


            ' An empty caption matches none of the suffixes, so it is copied into
            ' CurrentWebPageDisp as an empty string and doIt still runs.
            If RadioButton2.Text.Contains(".gov") = True Or RadioButton2.Text.Contains(".int") = True Or RadioButton2.Text.Contains(".mobi") = True Or RadioButton2.Text.Contains(".ca") = True Or RadioButton2.Text.Contains(".es") = True Or RadioButton2.Text.Contains(".tel") = True Or RadioButton2.Text.Contains(".biz") = True Or RadioButton2.Text.Contains(".us") = True Or RadioButton2.Text.Contains(".me") = True Or RadioButton2.Text.Contains(".co") = True Or RadioButton2.Text.Contains(".edu") = True Or RadioButton2.Text.Contains(".com") = True Or RadioButton2.Text.Contains(".org") = True Or RadioButton2.Text.Contains(".net") = True Or RadioButton2.Text.Contains(".tv") = True Or RadioButton2.Text.Contains(".xyz") = True Or RadioButton2.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton2.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton2.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub


    ''' <summary>
    ''' Same routing, applied to RadioButton3.Text. A caption like "Radio.international" contains
    ''' ".int", so it opens in the browser rather than the search path.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        Try


            If RadioButton3.Text.Contains(".gov") = True Or RadioButton3.Text.Contains(".int") = True Or RadioButton3.Text.Contains(".mobi") = True Or RadioButton3.Text.Contains(".ca") = True Or RadioButton3.Text.Contains(".es") = True Or RadioButton3.Text.Contains(".tel") = True Or RadioButton3.Text.Contains(".biz") = True Or RadioButton3.Text.Contains(".us") = True Or RadioButton3.Text.Contains(".me") = True Or RadioButton3.Text.Contains(".co") = True Or RadioButton3.Text.Contains(".edu") = True Or RadioButton3.Text.Contains(".com") = True Or RadioButton3.Text.Contains(".org") = True Or RadioButton3.Text.Contains(".net") = True Or RadioButton3.Text.Contains(".tv") = True Or RadioButton3.Text.Contains(".xyz") = True Or RadioButton3.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton3.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton3.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        Try


            If RadioButton4.Text.Contains(".gov") = True Or RadioButton4.Text.Contains(".int") = True Or RadioButton4.Text.Contains(".mobi") = True Or RadioButton4.Text.Contains(".ca") = True Or RadioButton4.Text.Contains(".es") = True Or RadioButton4.Text.Contains(".tel") = True Or RadioButton4.Text.Contains(".biz") = True Or RadioButton4.Text.Contains(".us") = True Or RadioButton4.Text.Contains(".me") = True Or RadioButton4.Text.Contains(".co") = True Or RadioButton4.Text.Contains(".edu") = True Or RadioButton4.Text.Contains(".com") = True Or RadioButton4.Text.Contains(".org") = True Or RadioButton4.Text.Contains(".net") = True Or RadioButton4.Text.Contains(".tv") = True Or RadioButton4.Text.Contains(".xyz") = True Or RadioButton4.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton4.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton4.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub


    ''' <summary>
    ''' Same routing, applied to RadioButton5.Text. Upper-case suffixes fail the test, so "Shop.BIZ"
    ''' takes the search path through doIt.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        Try


            If RadioButton5.Text.Contains(".gov") = True Or RadioButton5.Text.Contains(".int") = True Or RadioButton5.Text.Contains(".mobi") = True Or RadioButton5.Text.Contains(".ca") = True Or RadioButton5.Text.Contains(".es") = True Or RadioButton5.Text.Contains(".tel") = True Or RadioButton5.Text.Contains(".biz") = True Or RadioButton5.Text.Contains(".us") = True Or RadioButton5.Text.Contains(".me") = True Or RadioButton5.Text.Contains(".co") = True Or RadioButton5.Text.Contains(".edu") = True Or RadioButton5.Text.Contains(".com") = True Or RadioButton5.Text.Contains(".org") = True Or RadioButton5.Text.Contains(".net") = True Or RadioButton5.Text.Contains(".tv") = True Or RadioButton5.Text.Contains(".xyz") = True Or RadioButton5.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton5.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton5.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub

    ''' <summary>
    ''' Same routing, applied to RadioButton6.Text. ".ca" also matches inside ".cat", so a caption
    ''' like "Pet.catalog" opens in the browser.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        Try


            If RadioButton6.Text.Contains(".gov") = True Or RadioButton6.Text.Contains(".int") = True Or RadioButton6.Text.Contains(".mobi") = True Or RadioButton6.Text.Contains(".ca") = True Or RadioButton6.Text.Contains(".es") = True Or RadioButton6.Text.Contains(".tel") = True Or RadioButton6.Text.Contains(".biz") = True Or RadioButton6.Text.Contains(".us") = True Or RadioButton6.Text.Contains(".me") = True Or RadioButton6.Text.Contains(".co") = True Or RadioButton6.Text.Contains(".edu") = True Or RadioButton6.Text.Contains(".com") = True Or RadioButton6.Text.Contains(".org") = True Or RadioButton6.Text.Contains(".net") = True Or RadioButton6.Text.Contains(".tv") = True Or RadioButton6.Text.Contains(".xyz") = True Or RadioButton6.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton6.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton6.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub
    ''' <summary>
    ''' Same routing, applied to RadioButton7.Text. ".tel" is found inside ".television", so such a
    ''' caption goes to the browser and not to doIt.
    ''' </summary>
    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        Try


            If RadioButton7.Text.Contains(".gov") = True Or RadioButton7.Text.Contains(".int") = True Or RadioButton7.Text.Contains(".mobi") = True Or RadioButton7.Text.Contains(".ca") = True Or RadioButton7.Text.Contains(".es") = True Or RadioButton7.Text.Contains(".tel") = True Or RadioButton7.Text.Contains(".biz") = True Or RadioButton7.Text.Contains(".us") = True Or RadioButton7.Text.Contains(".me") = True Or RadioButton7.Text.Contains(".co") = True Or RadioButton7.Text.Contains(".edu") = True Or RadioButton7.Text.Contains(".com") = True Or RadioButton7.Text.Contains(".org") = True Or RadioButton7.Text.Contains(".net") = True Or RadioButton7.Text.Contains(".tv") = True Or RadioButton7.Text.Contains(".xyz") = True Or RadioButton7.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton7.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton7.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub
    Private Sub RadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        Try


            If RadioButton8.Text.Contains(".gov") = True Or RadioButton8.Text.Contains(".int") = True Or RadioButton8.Text.Contains(".mobi") = True Or RadioButton8.Text.Contains(".ca") = True Or RadioButton8.Text.Contains(".es") = True Or RadioButton8.Text.Contains(".tel") = True Or RadioButton8.Text.Contains(".biz") = True Or RadioButton8.Text.Contains(".us") = True Or RadioButton8.Text.Contains(".me") = True Or RadioButton8.Text.Contains(".co") = True Or RadioButton8.Text.Contains(".edu") = True Or RadioButton8.Text.Contains(".com") = True Or RadioButton8.Text.Contains(".org") = True Or RadioButton8.Text.Contains(".net") = True Or RadioButton8.Text.Contains(".tv") = True Or RadioButton8.Text.Contains(".xyz") = True Or RadioButton8.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton8.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton8.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub

    ''' <summary>
    ''' Same routing, applied to RadioButton9.Text. ".net" also matches ".network", so any caption
    ''' with that word after a dot counts as an address.
    ''' </summary>
    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.Click
        Try


            If RadioButton9.Text.Contains(".gov") = True Or RadioButton9.Text.Contains(".int") = True Or RadioButton9.Text.Contains(".mobi") = True Or RadioButton9.Text.Contains(".ca") = True Or RadioButton9.Text.Contains(".es") = True Or RadioButton9.Text.Contains(".tel") = True Or RadioButton9.Text.Contains(".biz") = True Or RadioButton9.Text.Contains(".us") = True Or RadioButton9.Text.Contains(".me") = True Or RadioButton9.Text.Contains(".co") = True Or RadioButton9.Text.Contains(".edu") = True Or RadioButton9.Text.Contains(".com") = True Or RadioButton9.Text.Contains(".org") = True Or RadioButton9.Text.Contains(".net") = True Or RadioButton9.Text.Contains(".tv") = True Or RadioButton9.Text.Contains(".xyz") = True Or RadioButton9.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton9.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton9.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub

    ''' <summary>
    ''' Same routing, applied to RadioButton10.Text. A caption without any dot can never match, so
    ''' plain words always reach CurrentWebPageDisp and doIt.
    ''' </summary>
    Private Sub RadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.Click
        Try


            If RadioButton10.Text.Contains(".gov") = True Or RadioButton10.Text.Contains(".int") = True Or RadioButton10.Text.Contains(".mobi") = True Or RadioButton10.Text.Contains(".ca") = True Or RadioButton10.Text.Contains(".es") = True Or RadioButton10.Text.Contains(".tel") = True Or RadioButton10.Text.Contains(".biz") = True Or RadioButton10.Text.Contains(".us") = True Or RadioButton10.Text.Contains(".me") = True Or RadioButton10.Text.Contains(".co") = True Or RadioButton10.Text.Contains(".edu") = True Or RadioButton10.Text.Contains(".com") = True Or RadioButton10.Text.Contains(".org") = True Or RadioButton10.Text.Contains(".net") = True Or RadioButton10.Text.Contains(".tv") = True Or RadioButton10.Text.Contains(".xyz") = True Or RadioButton10.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton10.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton10.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub

    ''' <summary>
    ''' Same routing, applied to RadioButton11.Text. ".es" matches inside longer words after a dot,
    ''' such as ".estate", so those captions open in the browser.
    ''' </summary>
    Private Sub RadioButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.Click
        Try


            If RadioButton11.Text.Contains(".gov") = True Or RadioButton11.Text.Contains(".int") = True Or RadioButton11.Text.Contains(".mobi") = True Or RadioButton11.Text.Contains(".ca") = True Or RadioButton11.Text.Contains(".es") = True Or RadioButton11.Text.Contains(".tel") = True Or RadioButton11.Text.Contains(".biz") = True Or RadioButton11.Text.Contains(".us") = True Or RadioButton11.Text.Contains(".me") = True Or RadioButton11.Text.Contains(".co") = True Or RadioButton11.Text.Contains(".edu") = True Or RadioButton11.Text.Contains(".com") = True Or RadioButton11.Text.Contains(".org") = True Or RadioButton11.Text.Contains(".net") = True Or RadioButton11.Text.Contains(".tv") = True Or RadioButton11.Text.Contains(".xyz") = True Or RadioButton11.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton11.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton11.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub
    ''' <summary>
    ''' Same routing, applied to RadioButton12.Text, with any exception from either branch sending
    ''' the user to the fallback site.
    ''' </summary>
    Private Sub RadioButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.Click
        Try

            If RadioButton12.Text.Contains(".gov") = True Or RadioButton12.Text.Contains(".int") = True Or RadioButton12.Text.Contains(".mobi") = True Or RadioButton12.Text.Contains(".ca") = True Or RadioButton12.Text.Contains(".es") = True Or RadioButton12.Text.Contains(".tel") = True Or RadioButton12.Text.Contains(".biz") = True Or RadioButton12.Text.Contains(".us") = True Or RadioButton12.Text.Contains(".me") = True Or RadioButton12.Text.Contains(".co") = True Or RadioButton12.Text.Contains(".edu") = True Or RadioButton12.Text.Contains(".com") = True Or RadioButton12.Text.Contains(".org") = True Or RadioButton12.Text.Contains(".net") = True Or RadioButton12.Text.Contains(".tv") = True Or RadioButton12.Text.Contains(".xyz") = True Or RadioButton12.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton12.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton12.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub
    ''' <summary>
    ''' Same routing, applied to RadioButton13.Text. ".mobi" and ".gov" are matched only in lower
    ''' case, like every other suffix in the list.
    ''' </summary>
    Private Sub RadioButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.Click
        Try


            If RadioButton13.Text.Contains(".gov") = True Or RadioButton13.Text.Contains(".int") = True Or RadioButton13.Text.Contains(".mobi") = True Or RadioButton13.Text.Contains(".ca") = True Or RadioButton13.Text.Contains(".es") = True Or RadioButton13.Text.Contains(".tel") = True Or RadioButton13.Text.Contains(".biz") = True Or RadioButton13.Text.Contains(".us") = True Or RadioButton13.Text.Contains(".me") = True Or RadioButton13.Text.Contains(".co") = True Or RadioButton13.Text.Contains(".edu") = True Or RadioButton13.Text.Contains(".com") = True Or RadioButton13.Text.Contains(".org") = True Or RadioButton13.Text.Contains(".net") = True Or RadioButton13.Text.Contains(".tv") = True Or RadioButton13.Text.Contains(".xyz") = True Or RadioButton13.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton13.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton13.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub

    ''' <summary>
    ''' Same routing, applied to RadioButton14.Text. Setting RBTextTop and RBTextSearch here means
    ''' each search click leaves both options checked, whatever they were before.
    ''' </summary>
    Private Sub RadioButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.Click
        Try


            If RadioButton14.Text.Contains(".gov") = True Or RadioButton14.Text.Contains(".int") = True Or RadioButton14.Text.Contains(".mobi") = True Or RadioButton14.Text.Contains(".ca") = True Or RadioButton14.Text.Contains(".es") = True Or RadioButton14.Text.Contains(".tel") = True Or RadioButton14.Text.Contains(".biz") = True Or RadioButton14.Text.Contains(".us") = True Or RadioButton14.Text.Contains(".me") = True Or RadioButton14.Text.Contains(".co") = True Or RadioButton14.Text.Contains(".edu") = True Or RadioButton14.Text.Contains(".com") = True Or RadioButton14.Text.Contains(".org") = True Or RadioButton14.Text.Contains(".net") = True Or RadioButton14.Text.Contains(".tv") = True Or RadioButton14.Text.Contains(".xyz") = True Or RadioButton14.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton14.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton14.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub

    ''' <summary>
    ''' Same routing, applied to RadioButton15.Text. A caption containing ".edu" anywhere, even
    ''' mid-text, is sent to the browser.
    ''' </summary>
    Private Sub RadioButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.Click
        Try


            If RadioButton15.Text.Contains(".gov") = True Or RadioButton15.Text.Contains(".int") = True Or RadioButton15.Text.Contains(".mobi") = True Or RadioButton15.Text.Contains(".ca") = True Or RadioButton15.Text.Contains(".es") = True Or RadioButton15.Text.Contains(".tel") = True Or RadioButton15.Text.Contains(".biz") = True Or RadioButton15.Text.Contains(".us") = True Or RadioButton15.Text.Contains(".me") = True Or RadioButton15.Text.Contains(".co") = True Or RadioButton15.Text.Contains(".edu") = True Or RadioButton15.Text.Contains(".com") = True Or RadioButton15.Text.Contains(".org") = True Or RadioButton15.Text.Contains(".net") = True Or RadioButton15.Text.Contains(".tv") = True Or RadioButton15.Text.Contains(".xyz") = True Or RadioButton15.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton15.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton15.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub


    Private Sub RadioButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.Click
        Try


            If RadioButton16.Text.Contains(".gov") = True Or RadioButton16.Text.Contains(".int") = True Or RadioButton16.Text.Contains(".mobi") = True Or RadioButton16.Text.Contains(".ca") = True Or RadioButton16.Text.Contains(".es") = True Or RadioButton16.Text.Contains(".tel") = True Or RadioButton16.Text.Contains(".biz") = True Or RadioButton16.Text.Contains(".us") = True Or RadioButton16.Text.Contains(".me") = True Or RadioButton16.Text.Contains(".co") = True Or RadioButton16.Text.Contains(".edu") = True Or RadioButton16.Text.Contains(".com") = True Or RadioButton16.Text.Contains(".org") = True Or RadioButton16.Text.Contains(".net") = True Or RadioButton16.Text.Contains(".tv") = True Or RadioButton16.Text.Contains(".xyz") = True Or RadioButton16.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton16.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton16.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub

    ''' <summary>
    ''' Same routing, applied to RadioButton17.Text. ".xyz" and ".info" are the last two tests, but
    ''' Or still evaluates every test before the branch is chosen.
    ''' </summary>
    Private Sub RadioButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.Click
        Try


            If RadioButton17.Text.Contains(".gov") = True Or RadioButton17.Text.Contains(".int") = True Or RadioButton17.Text.Contains(".mobi") = True Or RadioButton17.Text.Contains(".ca") = True Or RadioButton17.Text.Contains(".es") = True Or RadioButton17.Text.Contains(".tel") = True Or RadioButton17.Text.Contains(".biz") = True Or RadioButton17.Text.Contains(".us") = True Or RadioButton17.Text.Contains(".me") = True Or RadioButton17.Text.Contains(".co") = True Or RadioButton17.Text.Contains(".edu") = True Or RadioButton17.Text.Contains(".com") = True Or RadioButton17.Text.Contains(".org") = True Or RadioButton17.Text.Contains(".net") = True Or RadioButton17.Text.Contains(".tv") = True Or RadioButton17.Text.Contains(".xyz") = True Or RadioButton17.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton17.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton17.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub

    ''' <summary>
    ''' Same routing, applied to RadioButton18.Text, the last of the eighteen link buttons. A change
    ''' to the suffix list or the fallback site must be repeated in each of the eighteen handlers.
    ''' </summary>
    Private Sub RadioButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.Click
        Try


            If RadioButton18.Text.Contains(".gov") = True Or RadioButton18.Text.Contains(".int") = True Or RadioButton18.Text.Contains(".mobi") = True Or RadioButton18.Text.Contains(".ca") = True Or RadioButton18.Text.Contains(".es") = True Or RadioButton18.Text.Contains(".tel") = True Or RadioButton18.Text.Contains(".biz") = True Or RadioButton18.Text.Contains(".us") = True Or RadioButton18.Text.Contains(".me") = True Or RadioButton18.Text.Contains(".co") = True Or RadioButton18.Text.Contains(".edu") = True Or RadioButton18.Text.Contains(".com") = True Or RadioButton18.Text.Contains(".org") = True Or RadioButton18.Text.Contains(".net") = True Or RadioButton18.Text.Contains(".tv") = True Or RadioButton18.Text.Contains(".xyz") = True Or RadioButton18.Text.Contains(".info") = True Then

                System.Diagnostics.Process.Start("http://" + RadioButton18.Text)

            Else

                CurrentWebPageDisp.Text = RadioButton18.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()

            End If
        Catch ex As Exception


            System.Diagnostics.Process.Start("http://www.photo-tool.example")


        End Try
    End Sub
End Class
