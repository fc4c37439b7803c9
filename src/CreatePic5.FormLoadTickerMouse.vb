' Runs the main form's startup and its mouse handling. On load it resets saved playback and
' sign-in settings, hides the form, starts FrontPage, timers and loaders, and finally maximizes
' the window. The rolling text labels share one pattern: hovering pauses Timer6,
' PlayerControl.Timer365 and Timer247, leaving resumes them after 50 ms, a right-button press
' checks the matching RBText radio button, and a click either opens the label text as a web
' address or shows SearchitStrip. WebBrowser1 writes its address into CurrentWebPageDisp, the same
' text box the load handler tests. Option Compare Text affects Visual Basic string operators only,
' not String.Contains, so the address tests below are case-sensitive.
Option Compare Text
Imports AxWMPLib
Imports System.Drawing.Graphics
Imports Microsoft.Win32
Imports System.Data.OleDb

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Startup runs in a fixed order: prepare controls, reset settings, hide the window, start the
    ''' other forms and timers, then load music and pictures. The outer Try has an empty Catch, so
    ''' an exception at any step silently skips every step after it, including the later
    ''' FrontPage.Focus.
    ''' </summary>
    Private Sub CreatePic5_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The form is hidden first so none of the setup below is drawn while it runs.
            Me.Visible = False
            ' Drag and drop is enabled on the picture boxes and RunningMan here, so their drag
            ' events can fire as soon as the form is shown.
            Me.CreatePictureBox1.AllowDrop = True
            Me.BorderPictureBox1.AllowDrop = True
            Me.BorderPictureBox2.AllowDrop = True
            Me.BorderPictureBox3.AllowDrop = True
            Me.BorderPictureBox4.AllowDrop = True
            Me.CreatePictureBox1.AllowDrop = True
            Me.CreatePictureBox4.AllowDrop = True
            Me.RunningMan.AllowDrop = True
            ' With Color.Black as TransparencyKey, any pixel of the form painted exactly black is
            ' drawn see-through.
            AllowTransparency = True
            Me.TransparencyKey = Color.Black
            ' These three settings are reset on every start and saved after each assignment, so a
            ' previous session's muted, paused or signed-in state never carries over.
            My.Settings.SoundOff = "No"
            My.Settings.Save()
            My.Settings.Paused = "No"
            My.Settings.Save()
            My.Settings.SignStatus = ""
            My.Settings.Save()

            ' cmplayer1 on this form starts at full volume and the player on the CreatePic12
            ' default instance starts at 0, so only this form's player is heard at first.
            Me.cmplayer1.settings.volume = 100
            CreatePic12.cmplayer12.settings.volume = 0

            ' Both branches end in the same state: minimized, fully transparent and hidden. The
            ' Else branch only has to minimize the window first.
            If Me.WindowState = FormWindowState.Minimized Then
                Me.Opacity = 0
                Me.Visible = False
            Else
                Me.WindowState = FormWindowState.Minimized
                Me.Opacity = 0
                Me.Visible = False
            End If

            ' This inner Try keeps a failure in the address test or the navigation from aborting
            ' the rest of startup.
            Try
                ' The test is a plain substring search, so a match anywhere counts. For example,
                ' "my.cat" contains ".ca" and passes, and "news.company" passes on ".co". Because
                ' VB's Or does not short-circuit, every Contains call runs even after one has
                ' matched. ".xyz" is absent from this list, unlike the label click handlers below.
                If Me.CurrentWebPageDisp.Text.Contains(".gov") Or Me.CurrentWebPageDisp.Text.Contains(".int") Or Me.CurrentWebPageDisp.Text.Contains(".mobi") Or Me.CurrentWebPageDisp.Text.Contains(".ca") Or Me.CurrentWebPageDisp.Text.Contains(".es") Or Me.CurrentWebPageDisp.Text.Contains(".tel") Or Me.CurrentWebPageDisp.Text.Contains(".biz") Or Me.CurrentWebPageDisp.Text.Contains(".us") Or Me.CurrentWebPageDisp.Text.Contains(".me") Or Me.CurrentWebPageDisp.Text.Contains(".co") Or Me.CurrentWebPageDisp.Text.Contains(".edu") Or Me.CurrentWebPageDisp.Text.Contains(".com") Or Me.CurrentWebPageDisp.Text.Contains(".org") Or Me.CurrentWebPageDisp.Text.Contains(".net") Or Me.CurrentWebPageDisp.Text.Contains(".tv") Or Me.CurrentWebPageDisp.Text.Contains(".info") Then
                    Me.WebBrowser2.Navigate("http://www.studiopage.example")
                End If
            Catch ex As Exception
            End Try

            ' The window is maximized here, but Opacity stays 0 and Visible stays False within
            ' this method.
            Me.WindowState = FormWindowState.Maximized

            ' FrontPage is shown and focused before the timers start, so it is the active window
            ' while the rest of startup runs.
            FrontPage.Show()
            FrontPage.Focus()
            Connect()
            ' PlayerControl.Timer365 and Timer247 are the same timers that the hover handlers
            ' below pause and resume. Starting them here, before MusicSelectionsCollage and
            ' GetPictures, means their ticks can run while that content is still loading.
            PlayerControl.Timer365.Start()
            Me.Timer247.Start()
            Me.Timer7.Start()

            Me.MusicSelectionsCollage()
            Me.GetPictures()

            ' webing is called on the PlayerControl default instance after this form's content
            ' loaders have returned.
            PlayerControl.webing()

            ' Focus is given back to FrontPage at the end, since the calls above may have
            ' activated other windows.
            FrontPage.Focus()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows MainMenuOptionsStrip at the cursor. Control.MousePosition is in screen coordinates,
    ''' which is what ContextMenuStrip.Show(Point) expects.
    ''' </summary>
    Private Sub TranspOff_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Me.MainMenuOptionsStrip.Show(Control.MousePosition)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the main menu with the progressload form. The TopMost values are swapped so that
    ''' progressload stays above CreateText14.
    ''' </summary>
    Private Sub SignInToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SignInToolStripMenuItem.Click
        Try
            MainMenuLayout.Visible = False
            progressload.Show()
            progressload.WindowState = FormWindowState.Normal
            CreateText14.TopMost = False
            progressload.TopMost = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Process.Start with an address opens it in the system's default browser. An exception is
    ''' thrown and swallowed if no browser handles it.
    ''' </summary>
    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("http://www.studiopage.example")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Although named WebGoHome, this handler is bound to ProgramExit.Click and closes the form.
    ''' </summary>
    Private Sub WebGoHome_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramExit.Click
        Try
            Me.Close()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The backward and forward buttons do not navigate. They only stop (backward) and restart
    ''' (forward) Timer6.
    ''' </summary>
    Private Sub WebGoBackWard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebGoBackWard.Click
        Try
            Me.Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WebGoFoward_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebGoFoward.Click
        Try
            Me.Timer6.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each finished page load copies WebBrowser1's address into CurrentWebPageDisp, the text that
    ''' CreatePic5_Load tests for a domain suffix. If Url is Nothing, ToString throws and the Catch
    ''' leaves the old text in place.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Try
            CurrentWebPageDisp.Text = WebBrowser1.Url.ToString()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WebBrowser1_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        Try
            ' Cancel is set before any test, so every request to open a new window is refused. The
            ' ReadyState and IsBusy branches only end the handler early and leave Cancel at True.
            e.Cancel = True
            If WebBrowser1.ReadyState <> WebBrowserReadyState.Complete Then
                e.Cancel = True
                Exit Sub
            End If
            If WebBrowser1.IsBusy Then
                e.Cancel = True
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WebPreviewDisplay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebPreviewDisplay.Click

    End Sub

    ''' <summary>
    ''' Hovering over RollingText pauses the three timers and the MouseLeave handler below resumes
    ''' them. The two handlers must stay paired, or the timers stay stopped after the cursor leaves.
    ''' </summary>
    Private Sub RollingText_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText.MouseHover
        Try
            Me.Timer6.Enabled = False
            PlayerControl.Timer365.Enabled = False
            Me.Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the numbered labels, RollingText restarts its timers at once, with no 50 ms sleep.
    ''' </summary>
    Private Sub RollingText_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText.MouseLeave
        Try
            Me.Timer6.Enabled = True
            PlayerControl.Timer365.Enabled = True
            Me.Timer247.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A double-click only enables Timer250; that timer's Tick handler does whatever work follows.
    ''' </summary>
    Private Sub WebPreviewDisplay_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WebPreviewDisplay.MouseDoubleClick
        Try
            Me.Timer250.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub WebPreviewDisplay_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebPreviewDisplay.MouseHover
    End Sub

    ''' <summary>
    ''' Hovering here restores the UserMessage2 default instance if it is minimized. A window in any
    ''' other state is left as it is.
    ''' </summary>
    Private Sub TableLayoutPanel3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableLayoutPanel3.MouseHover
        Try
            If UserMessage2.WindowState = FormWindowState.Minimized Then
                UserMessage2.WindowState = FormWindowState.Normal
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same restore as TableLayoutPanel3_MouseHover, so hovering over the forward button
    ''' also brings UserMessage2 back.
    ''' </summary>
    Private Sub WebGoFoward_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebGoFoward.MouseHover
        Try
            If UserMessage2.WindowState = FormWindowState.Minimized Then
                UserMessage2.WindowState = FormWindowState.Normal
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pauses only Timer365 and Timer247. Timer6 keeps running while the cursor is over the address
    ''' box.
    ''' </summary>
    Private Sub CurrentWebPageDisp_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentWebPageDisp.MouseHover
        Try
            PlayerControl.Timer365.Enabled = False
            Me.Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ExitClic_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitClic.MouseHover

    End Sub

    ''' <summary>
    ''' Hovering over the exit button stops Timer6, and this handler never re-enables it. Timer6
    ''' stays off until another handler, such as WebGoFoward_Click or a label MouseLeave, turns it
    ''' back on.
    ''' </summary>
    Private Sub WebGoHome_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramExit.MouseHover
        Try
            Me.Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike RollingText3 through 8, this click handler does not check RBText1 itself. RBText1 is
    ''' set only by the right-button press in RollingText1_MouseDown.
    ''' </summary>
    Private Sub RollingText1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText1.MouseClick
        Try
            If Me.RollingText1.Text.Contains(".gov") Or Me.RollingText1.Text.Contains(".int") Or Me.RollingText1.Text.Contains(".mobi") Or Me.RollingText1.Text.Contains(".ca") Or Me.RollingText1.Text.Contains(".es") Or Me.RollingText1.Text.Contains(".tel") Or Me.RollingText1.Text.Contains(".biz") Or Me.RollingText1.Text.Contains(".us") Or Me.RollingText1.Text.Contains(".me") Or Me.RollingText1.Text.Contains(".co") Or Me.RollingText1.Text.Contains(".edu") Or Me.RollingText1.Text.Contains(".com") Or Me.RollingText1.Text.Contains(".org") Or Me.RollingText1.Text.Contains(".net") Or Me.RollingText1.Text.Contains(".tv") Or Me.RollingText1.Text.Contains(".xyz") Or Me.RollingText1.Text.Contains(".info") Then
                System.Diagnostics.Process.Start("http://" + Me.RollingText1.Text)
            Else
                ' Any text that is not address-like brings up SearchitStrip at the cursor instead.
                Me.SearchitStrip.Show(Control.MousePosition)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' RBText3 is checked before the branch, so it is marked whichever way the click goes, even
    ''' when the click opens a browser.
    ''' </summary>
    Private Sub RollingText3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText3.MouseClick
        Try
            Me.RBText3.Checked = True
            ' The suffix list and the substring matching are the same as in
            ' RollingText1_MouseClick. For example, "Big.Event" contains ".Ev", not ".ev", and
            ' goes to the search menu because Contains is case-sensitive.
            If Me.RollingText3.Text.Contains(".gov") Or Me.RollingText3.Text.Contains(".int") Or Me.RollingText3.Text.Contains(".mobi") Or Me.RollingText3.Text.Contains(".ca") Or Me.RollingText3.Text.Contains(".es") Or Me.RollingText3.Text.Contains(".tel") Or Me.RollingText3.Text.Contains(".biz") Or Me.RollingText3.Text.Contains(".us") Or Me.RollingText3.Text.Contains(".me") Or Me.RollingText3.Text.Contains(".co") Or Me.RollingText3.Text.Contains(".edu") Or Me.RollingText3.Text.Contains(".com") Or Me.RollingText3.Text.Contains(".org") Or Me.RollingText3.Text.Contains(".net") Or Me.RollingText3.Text.Contains(".tv") Or Me.RollingText3.Text.Contains(".xyz") Or Me.RollingText3.Text.Contains(".info") Then
                System.Diagnostics.Process.Start("http://" + Me.RollingText3.Text)
                Exit Sub
            Else
                Me.SearchitStrip.Show(Control.MousePosition)
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same pattern as RollingText3_MouseClick, with RBText4 marked first.
    ''' </summary>
    Private Sub RollingText4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText4.MouseClick
        Try
            Me.RBText4.Checked = True
            If Me.RollingText4.Text.Contains(".gov") Or Me.RollingText4.Text.Contains(".int") Or Me.RollingText4.Text.Contains(".mobi") Or Me.RollingText4.Text.Contains(".ca") Or Me.RollingText4.Text.Contains(".es") Or Me.RollingText4.Text.Contains(".tel") Or Me.RollingText4.Text.Contains(".biz") Or Me.RollingText4.Text.Contains(".us") Or Me.RollingText4.Text.Contains(".me") Or Me.RollingText4.Text.Contains(".co") Or Me.RollingText4.Text.Contains(".edu") Or Me.RollingText4.Text.Contains(".com") Or Me.RollingText4.Text.Contains(".org") Or Me.RollingText4.Text.Contains(".net") Or Me.RollingText4.Text.Contains(".tv") Or Me.RollingText4.Text.Contains(".xyz") Or Me.RollingText4.Text.Contains(".info") Then
                System.Diagnostics.Process.Start("http://" + Me.RollingText4.Text)
                Exit Sub
            Else
                Me.SearchitStrip.Show(Control.MousePosition)
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same pattern as RollingText3_MouseClick, with RBText5 marked first.
    ''' </summary>
    Private Sub RollingText5_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText5.MouseClick
        Try
            Me.RBText5.Checked = True
            If Me.RollingText5.Text.Contains(".gov") Or Me.RollingText5.Text.Contains(".int") Or Me.RollingText5.Text.Contains(".mobi") Or Me.RollingText5.Text.Contains(".ca") Or Me.RollingText5.Text.Contains(".es") Or Me.RollingText5.Text.Contains(".tel") Or Me.RollingText5.Text.Contains(".biz") Or Me.RollingText5.Text.Contains(".us") Or Me.RollingText5.Text.Contains(".me") Or Me.RollingText5.Text.Contains(".co") Or Me.RollingText5.Text.Contains(".edu") Or Me.RollingText5.Text.Contains(".com") Or Me.RollingText5.Text.Contains(".org") Or Me.RollingText5.Text.Contains(".net") Or Me.RollingText5.Text.Contains(".tv") Or Me.RollingText5.Text.Contains(".xyz") Or Me.RollingText5.Text.Contains(".info") Then
                System.Diagnostics.Process.Start("http://" + Me.RollingText5.Text)
                Exit Sub
            Else
                Me.SearchitStrip.Show(Control.MousePosition)
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same pattern as RollingText3_MouseClick, with RBText6 marked first.
    ''' </summary>
    Private Sub RollingText6_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText6.MouseClick
        Try
            Me.RBText6.Checked = True
            If Me.RollingText6.Text.Contains(".gov") Or Me.RollingText6.Text.Contains(".int") Or Me.RollingText6.Text.Contains(".mobi") Or Me.RollingText6.Text.Contains(".ca") Or Me.RollingText6.Text.Contains(".es") Or Me.RollingText6.Text.Contains(".tel") Or Me.RollingText6.Text.Contains(".biz") Or Me.RollingText6.Text.Contains(".us") Or Me.RollingText6.Text.Contains(".me") Or Me.RollingText6.Text.Contains(".co") Or Me.RollingText6.Text.Contains(".edu") Or Me.RollingText6.Text.Contains(".com") Or Me.RollingText6.Text.Contains(".org") Or Me.RollingText6.Text.Contains(".net") Or Me.RollingText6.Text.Contains(".tv") Or Me.RollingText6.Text.Contains(".xyz") Or Me.RollingText6.Text.Contains(".info") Then
                System.Diagnostics.Process.Start("http://" + Me.RollingText6.Text)
                Exit Sub
            Else
                Me.SearchitStrip.Show(Control.MousePosition)
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same pattern as RollingText3_MouseClick, with RBText7 marked first.
    ''' </summary>
    Private Sub RollingText7_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText7.MouseClick
        Try
            Me.RBText7.Checked = True
            If Me.RollingText7.Text.Contains(".gov") Or Me.RollingText7.Text.Contains(".int") Or Me.RollingText7.Text.Contains(".mobi") Or Me.RollingText7.Text.Contains(".ca") Or Me.RollingText7.Text.Contains(".es") Or Me.RollingText7.Text.Contains(".tel") Or Me.RollingText7.Text.Contains(".biz") Or Me.RollingText7.Text.Contains(".us") Or Me.RollingText7.Text.Contains(".me") Or Me.RollingText7.Text.Contains(".co") Or Me.RollingText7.Text.Contains(".edu") Or Me.RollingText7.Text.Contains(".com") Or Me.RollingText7.Text.Contains(".org") Or Me.RollingText7.Text.Contains(".net") Or Me.RollingText7.Text.Contains(".tv") Or Me.RollingText7.Text.Contains(".xyz") Or Me.RollingText7.Text.Contains(".info") Then
                System.Diagnostics.Process.Start("http://" + Me.RollingText7.Text)
                Exit Sub
            Else
                Me.SearchitStrip.Show(Control.MousePosition)
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same pattern as RollingText3_MouseClick, with RBText8 marked first.
    ''' </summary>
    Private Sub RollingText8_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText8.MouseClick
        Try
            Me.RBText8.Checked = True
            If Me.RollingText8.Text.Contains(".gov") Or Me.RollingText8.Text.Contains(".int") Or Me.RollingText8.Text.Contains(".mobi") Or Me.RollingText8.Text.Contains(".ca") Or Me.RollingText8.Text.Contains(".es") Or Me.RollingText8.Text.Contains(".tel") Or Me.RollingText8.Text.Contains(".biz") Or Me.RollingText8.Text.Contains(".us") Or Me.RollingText8.Text.Contains(".me") Or Me.RollingText8.Text.Contains(".co") Or Me.RollingText8.Text.Contains(".edu") Or Me.RollingText8.Text.Contains(".com") Or Me.RollingText8.Text.Contains(".org") Or Me.RollingText8.Text.Contains(".net") Or Me.RollingText8.Text.Contains(".tv") Or Me.RollingText8.Text.Contains(".xyz") Or Me.RollingText8.Text.Contains(".info") Then
                System.Diagnostics.Process.Start("http://" + Me.RollingText8.Text)
                Exit Sub
            Else
                Me.SearchitStrip.Show(Control.MousePosition)
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' MouseDown fires before MouseClick, so a right click has already checked RBText1 by the time
    ''' the click handler shows SearchitStrip.
    ''' </summary>
    Private Sub RollingText1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText1.MouseDown
        Try
            ' Only the right button marks the radio button here. For RollingText1 a left click
            ' never does.
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Me.RBText1.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pauses all three timers while the cursor rests on the label. RollingText1_MouseLeave turns
    ''' them back on.
    ''' </summary>
    Private Sub RollingText1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText1.MouseHover
        Try
            Me.Timer6.Enabled = False
            PlayerControl.Timer365.Enabled = False
            Me.Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' All three timers are re-enabled on leave, even if some were already off before the hover.
    ''' For example, a Timer6 stopped by WebGoBackWard_Click restarts here.
    ''' </summary>
    Private Sub RollingText1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText1.MouseLeave
        Try
            ' Sleep runs on the UI thread, so the form stops responding for 50 ms before the
            ' timers restart.
            System.Threading.Thread.Sleep(50)
            Me.Timer6.Enabled = True
            PlayerControl.Timer365.Enabled = True
            Me.Timer247.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' This does the same as RollingText1_MouseDown, for RollingText2 and RBText2.
    ''' </summary>
    Private Sub RollingText2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText2.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Me.RBText2.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pauses the same three timers as RollingText1_MouseHover.
    ''' </summary>
    Private Sub RollingText2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText2.MouseHover
        Try
            Me.Timer6.Enabled = False
            PlayerControl.Timer365.Enabled = False
            Me.Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resumes the three timers after the same blocking 50 ms sleep as RollingText1_MouseLeave.
    ''' </summary>
    Private Sub RollingText2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText2.MouseLeave
        Try
            System.Threading.Thread.Sleep(50)
            Me.Timer6.Enabled = True
            PlayerControl.Timer365.Enabled = True
            Me.Timer247.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' For RollingText3, this right-button mark duplicates the unconditional one in its click
    ''' handler.
    ''' </summary>
    Private Sub RollingText3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText3.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Me.RBText3.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pauses the same three timers as the other label hover handlers.
    ''' </summary>
    Private Sub RollingText3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText3.MouseHover
        Try
            Me.Timer6.Enabled = False
            PlayerControl.Timer365.Enabled = False
            Me.Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same 50 ms blocking sleep and restarts all three timers.
    ''' </summary>
    Private Sub RollingText3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText3.MouseLeave
        Try
            System.Threading.Thread.Sleep(50)
            Me.Timer6.Enabled = True
            PlayerControl.Timer365.Enabled = True
            Me.Timer247.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Right-button press marks RBText4 before the click handler runs.
    ''' </summary>
    Private Sub RollingText4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText4.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Me.RBText4.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RollingText4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText4.MouseHover
        Try
            Me.Timer6.Enabled = False
            PlayerControl.Timer365.Enabled = False
            Me.Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Leaving RollingText4 restarts all three timers after 50 ms.
    ''' </summary>
    Private Sub RollingText4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText4.MouseLeave
        Try
            System.Threading.Thread.Sleep(50)
            Me.Timer6.Enabled = True
            PlayerControl.Timer365.Enabled = True
            Me.Timer247.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Right-button press marks RBText5 before the click handler runs.
    ''' </summary>
    Private Sub RollingText5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText5.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Me.RBText5.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RollingText5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText5.MouseHover
        Try
            Me.Timer6.Enabled = False
            PlayerControl.Timer365.Enabled = False
            Me.Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Leaving RollingText5 restarts all three timers after 50 ms.
    ''' </summary>
    Private Sub RollingText5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText5.MouseLeave
        Try
            System.Threading.Thread.Sleep(50)
            Me.Timer6.Enabled = True
            PlayerControl.Timer365.Enabled = True
            Me.Timer247.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Right-button press marks RBText6 before the click handler runs.
    ''' </summary>
    Private Sub RollingText6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText6.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Me.RBText6.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RollingText6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText6.MouseHover
        Try
            Me.Timer6.Enabled = False
            PlayerControl.Timer365.Enabled = False
            Me.Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Leaving RollingText6 restarts all three timers after 50 ms.
    ''' </summary>
    Private Sub RollingText6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText6.MouseLeave
        Try
            System.Threading.Thread.Sleep(50)
            Me.Timer6.Enabled = True
            PlayerControl.Timer365.Enabled = True
            Me.Timer247.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Right-button press marks RBText7 before the click handler runs.
    ''' </summary>
    Private Sub RollingText7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText7.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Me.RBText7.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RollingText7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText7.MouseHover
        Try
            Me.Timer6.Enabled = False
            PlayerControl.Timer365.Enabled = False
            Me.Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Leaving RollingText7 restarts all three timers after 50 ms.
    ''' </summary>
    Private Sub RollingText7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText7.MouseLeave
        Try
            System.Threading.Thread.Sleep(50)
            Me.Timer6.Enabled = True
            PlayerControl.Timer365.Enabled = True
            Me.Timer247.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Right-button press marks RBText8 before the click handler runs.
    ''' </summary>
    Private Sub RollingText8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText8.MouseDown
        Try
            If e.Button = Windows.Forms.MouseButtons.Right Then
                Me.RBText8.Checked = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pauses the same three timers while the cursor is over RollingText8.
    ''' </summary>
    Private Sub RollingText8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText8.MouseHover
        Try
            Me.Timer6.Enabled = False
            PlayerControl.Timer365.Enabled = False
            Me.Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Leaving RollingText8 restarts all three timers after the same 50 ms sleep.
    ''' </summary>
    Private Sub RollingText8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText8.MouseLeave
        Try
            System.Threading.Thread.Sleep(50)
            Me.Timer6.Enabled = True
            PlayerControl.Timer365.Enabled = True
            Me.Timer247.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

End Class
