Option Compare Text

Imports System
Imports System.Data.Odbc
Imports System.Resources
Imports System.Windows.Forms
Imports System.Drawing.Text
Imports System.Net
Imports System.Diagnostics
Imports System.Threading
Imports WMPLib
Imports AxWMPLib
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Globalization.CultureInfo

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Routes link-button clicks, swaps the playing track between two timer-driven ramps of
    ''' TrackBar1, and switches the form between its main web-preview layout and a category layout
    ''' behind a credential check. Link buttons 19 to 30 open their caption in the default browser
    ''' when it holds a listed domain suffix; otherwise they pass the caption to doIt through
    ''' CurrentWebPageDisp. Track buttons 31 to 36 start Timer25 ramping TrackBar1 down to 0, load
    ''' the selected entry of their list box into cmplayer1 and CreatePic12's cmplayer12, and arm
    ''' Timer33, which waits until Timer25 stops before ramping back to 100. The On menu item shows
    ''' CategorySelection2 only when a downloaded permit text contains the entered user:password
    ''' pair; the Off item fades the form out, restores the main layout and re-enables Timer2 and
    ''' Timer18.
    ''' </summary>
    Private Sub RadioButton19_Click(sender As Object, e As EventArgs) Handles RadioButton19.Click
        ' The whole body is guarded, so a failed browser launch or an exception from doIt lands in
        ' the Catch below, which opens a fixed home site instead.
        Try
            If RadioButton19.Text.Contains(".gov") = True Or RadioButton19.Text.Contains(".int") = True Or RadioButton19.Text.Contains(".mobi") = True _
                Or RadioButton19.Text.Contains(".ca") = True Or RadioButton19.Text.Contains(".es") = True Or RadioButton19.Text.Contains(".tel") = True _
                Or RadioButton19.Text.Contains(".biz") = True Or RadioButton19.Text.Contains(".us") = True Or RadioButton19.Text.Contains(".me") = True _
                Or RadioButton19.Text.Contains(".co") = True Or RadioButton19.Text.Contains(".edu") = True Or RadioButton19.Text.Contains(".com") = True _
                Or RadioButton19.Text.Contains(".org") = True Or RadioButton19.Text.Contains(".net") = True Or RadioButton19.Text.Contains(".tv") = True _
                Or RadioButton19.Text.Contains(".xyz") = True Or RadioButton19.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton19.Text)
            Else
                ' The caption is copied into CurrentWebPageDisp and both option buttons are
                ' checked before doIt runs, so these values are already in place when doIt is
                ' entered.
                CurrentWebPageDisp.Text = RadioButton19.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                ' A second failure is only reported in a message box and is never rethrown, so a
                ' click can't end the program.
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same link-or-search routing as RadioButton19_Click, driven by RadioButton20's own caption.
    ''' </summary>
    Private Sub RadioButton20_Click(sender As Object, e As EventArgs) Handles RadioButton20.Click
        Try
            ' The suffix list must stay identical across buttons 19 to 30, or the same caption
            ' would be opened on one button and searched on another.
            If RadioButton20.Text.Contains(".gov") = True Or RadioButton20.Text.Contains(".int") = True Or RadioButton20.Text.Contains(".mobi") = True _
                Or RadioButton20.Text.Contains(".ca") = True Or RadioButton20.Text.Contains(".es") = True Or RadioButton20.Text.Contains(".tel") = True _
                Or RadioButton20.Text.Contains(".biz") = True Or RadioButton20.Text.Contains(".us") = True Or RadioButton20.Text.Contains(".me") = True _
                Or RadioButton20.Text.Contains(".co") = True Or RadioButton20.Text.Contains(".edu") = True Or RadioButton20.Text.Contains(".com") = True _
                Or RadioButton20.Text.Contains(".org") = True Or RadioButton20.Text.Contains(".net") = True Or RadioButton20.Text.Contains(".tv") = True _
                Or RadioButton20.Text.Contains(".xyz") = True Or RadioButton20.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton20.Text)
            Else
                ' Only captions that failed every suffix test reach this branch.
                CurrentWebPageDisp.Text = RadioButton20.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same routing for RadioButton21's caption; a caption such as "weather today" has no listed
    ''' suffix and goes to doIt.
    ''' </summary>
    Private Sub RadioButton21_Click(sender As Object, e As EventArgs) Handles RadioButton21.Click
        Try
            If RadioButton21.Text.Contains(".gov") = True Or RadioButton21.Text.Contains(".int") = True Or RadioButton21.Text.Contains(".mobi") = True _
                Or RadioButton21.Text.Contains(".ca") = True Or RadioButton21.Text.Contains(".es") = True Or RadioButton21.Text.Contains(".tel") = True _
                Or RadioButton21.Text.Contains(".biz") = True Or RadioButton21.Text.Contains(".us") = True Or RadioButton21.Text.Contains(".me") = True _
                Or RadioButton21.Text.Contains(".co") = True Or RadioButton21.Text.Contains(".edu") = True Or RadioButton21.Text.Contains(".com") = True _
                Or RadioButton21.Text.Contains(".org") = True Or RadioButton21.Text.Contains(".net") = True Or RadioButton21.Text.Contains(".tv") = True _
                Or RadioButton21.Text.Contains(".xyz") = True Or RadioButton21.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton21.Text)
            Else
                CurrentWebPageDisp.Text = RadioButton21.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same routing for RadioButton22's caption.
    ''' </summary>
    Private Sub RadioButton22_Click(sender As Object, e As EventArgs) Handles RadioButton22.Click
        Try
            If RadioButton22.Text.Contains(".gov") = True Or RadioButton22.Text.Contains(".int") = True Or RadioButton22.Text.Contains(".mobi") = True _
                Or RadioButton22.Text.Contains(".ca") = True Or RadioButton22.Text.Contains(".es") = True Or RadioButton22.Text.Contains(".tel") = True _
                Or RadioButton22.Text.Contains(".biz") = True Or RadioButton22.Text.Contains(".us") = True Or RadioButton22.Text.Contains(".me") = True _
                Or RadioButton22.Text.Contains(".co") = True Or RadioButton22.Text.Contains(".edu") = True Or RadioButton22.Text.Contains(".com") = True _
                Or RadioButton22.Text.Contains(".org") = True Or RadioButton22.Text.Contains(".net") = True Or RadioButton22.Text.Contains(".tv") = True _
                Or RadioButton22.Text.Contains(".xyz") = True Or RadioButton22.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton22.Text)
            Else
                ' The two option buttons are set on every search click, so any choice the user
                ' made on them earlier is overridden here.
                CurrentWebPageDisp.Text = RadioButton22.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                ' The fallback ignores which button was clicked; every link button opens the same
                ' site on failure.
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same routing for RadioButton23's caption.
    ''' </summary>
    Private Sub RadioButton23_Click(sender As Object, e As EventArgs) Handles RadioButton23.Click
        Try
            ' A caption such as "Dr.es" counts as an address because ".es" appears anywhere in it,
            ' not only at the end.
            If RadioButton23.Text.Contains(".gov") = True Or RadioButton23.Text.Contains(".int") = True Or RadioButton23.Text.Contains(".mobi") = True _
                Or RadioButton23.Text.Contains(".ca") = True Or RadioButton23.Text.Contains(".es") = True Or RadioButton23.Text.Contains(".tel") = True _
                Or RadioButton23.Text.Contains(".biz") = True Or RadioButton23.Text.Contains(".us") = True Or RadioButton23.Text.Contains(".me") = True _
                Or RadioButton23.Text.Contains(".co") = True Or RadioButton23.Text.Contains(".edu") = True Or RadioButton23.Text.Contains(".com") = True _
                Or RadioButton23.Text.Contains(".org") = True Or RadioButton23.Text.Contains(".net") = True Or RadioButton23.Text.Contains(".tv") = True _
                Or RadioButton23.Text.Contains(".xyz") = True Or RadioButton23.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton23.Text)
            Else
                CurrentWebPageDisp.Text = RadioButton23.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same routing for RadioButton24's caption.
    ''' </summary>
    Private Sub RadioButton24_Click(sender As Object, e As EventArgs) Handles RadioButton24.Click
        Try
            If RadioButton24.Text.Contains(".gov") = True Or RadioButton24.Text.Contains(".int") = True Or RadioButton24.Text.Contains(".mobi") = True _
                Or RadioButton24.Text.Contains(".ca") = True Or RadioButton24.Text.Contains(".es") = True Or RadioButton24.Text.Contains(".tel") = True _
                Or RadioButton24.Text.Contains(".biz") = True Or RadioButton24.Text.Contains(".us") = True Or RadioButton24.Text.Contains(".me") = True _
                Or RadioButton24.Text.Contains(".co") = True Or RadioButton24.Text.Contains(".edu") = True Or RadioButton24.Text.Contains(".com") = True _
                Or RadioButton24.Text.Contains(".org") = True Or RadioButton24.Text.Contains(".net") = True Or RadioButton24.Text.Contains(".tv") = True _
                Or RadioButton24.Text.Contains(".xyz") = True Or RadioButton24.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton24.Text)
            Else
                CurrentWebPageDisp.Text = RadioButton24.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same routing for RadioButton25's caption.
    ''' </summary>
    Private Sub RadioButton25_Click(sender As Object, e As EventArgs) Handles RadioButton25.Click
        Try
            ' ".me" also matches inside ".media" or ".men", so such captions are opened as
            ' addresses.
            If RadioButton25.Text.Contains(".gov") = True Or RadioButton25.Text.Contains(".int") = True Or RadioButton25.Text.Contains(".mobi") = True _
                Or RadioButton25.Text.Contains(".ca") = True Or RadioButton25.Text.Contains(".es") = True Or RadioButton25.Text.Contains(".tel") = True _
                Or RadioButton25.Text.Contains(".biz") = True Or RadioButton25.Text.Contains(".us") = True Or RadioButton25.Text.Contains(".me") = True _
                Or RadioButton25.Text.Contains(".co") = True Or RadioButton25.Text.Contains(".edu") = True Or RadioButton25.Text.Contains(".com") = True _
                Or RadioButton25.Text.Contains(".org") = True Or RadioButton25.Text.Contains(".net") = True Or RadioButton25.Text.Contains(".tv") = True _
                Or RadioButton25.Text.Contains(".xyz") = True Or RadioButton25.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton25.Text)
            Else
                CurrentWebPageDisp.Text = RadioButton25.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same routing for RadioButton26's caption.
    ''' </summary>
    Private Sub RadioButton26_Click(sender As Object, e As EventArgs) Handles RadioButton26.Click
        Try
            If RadioButton26.Text.Contains(".gov") = True Or RadioButton26.Text.Contains(".int") = True Or RadioButton26.Text.Contains(".mobi") = True _
                Or RadioButton26.Text.Contains(".ca") = True Or RadioButton26.Text.Contains(".es") = True Or RadioButton26.Text.Contains(".tel") = True _
                Or RadioButton26.Text.Contains(".biz") = True Or RadioButton26.Text.Contains(".us") = True Or RadioButton26.Text.Contains(".me") = True _
                Or RadioButton26.Text.Contains(".co") = True Or RadioButton26.Text.Contains(".edu") = True Or RadioButton26.Text.Contains(".com") = True _
                Or RadioButton26.Text.Contains(".org") = True Or RadioButton26.Text.Contains(".net") = True Or RadioButton26.Text.Contains(".tv") = True _
                Or RadioButton26.Text.Contains(".xyz") = True Or RadioButton26.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton26.Text)
            Else
                CurrentWebPageDisp.Text = RadioButton26.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same routing for RadioButton27's caption.
    ''' </summary>
    Private Sub RadioButton27_Click(sender As Object, e As EventArgs) Handles RadioButton27.Click
        Try
            If RadioButton27.Text.Contains(".gov") = True Or RadioButton27.Text.Contains(".int") = True Or RadioButton27.Text.Contains(".mobi") = True _
                Or RadioButton27.Text.Contains(".ca") = True Or RadioButton27.Text.Contains(".es") = True Or RadioButton27.Text.Contains(".tel") = True _
                Or RadioButton27.Text.Contains(".biz") = True Or RadioButton27.Text.Contains(".us") = True Or RadioButton27.Text.Contains(".me") = True _
                Or RadioButton27.Text.Contains(".co") = True Or RadioButton27.Text.Contains(".edu") = True Or RadioButton27.Text.Contains(".com") = True _
                Or RadioButton27.Text.Contains(".org") = True Or RadioButton27.Text.Contains(".net") = True Or RadioButton27.Text.Contains(".tv") = True _
                Or RadioButton27.Text.Contains(".xyz") = True Or RadioButton27.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton27.Text)
            Else
                CurrentWebPageDisp.Text = RadioButton27.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same routing for RadioButton28's caption.
    ''' </summary>
    Private Sub RadioButton28_Click(sender As Object, e As EventArgs) Handles RadioButton28.Click
        Try
            If RadioButton28.Text.Contains(".gov") = True Or RadioButton28.Text.Contains(".int") = True Or RadioButton28.Text.Contains(".mobi") = True _
                Or RadioButton28.Text.Contains(".ca") = True Or RadioButton28.Text.Contains(".es") = True Or RadioButton28.Text.Contains(".tel") = True _
                Or RadioButton28.Text.Contains(".biz") = True Or RadioButton28.Text.Contains(".us") = True Or RadioButton28.Text.Contains(".me") = True _
                Or RadioButton28.Text.Contains(".co") = True Or RadioButton28.Text.Contains(".edu") = True Or RadioButton28.Text.Contains(".com") = True _
                Or RadioButton28.Text.Contains(".org") = True Or RadioButton28.Text.Contains(".net") = True Or RadioButton28.Text.Contains(".tv") = True _
                Or RadioButton28.Text.Contains(".xyz") = True Or RadioButton28.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton28.Text)
            Else
                CurrentWebPageDisp.Text = RadioButton28.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same routing for RadioButton29's caption.
    ''' </summary>
    Private Sub RadioButton29_Click(sender As Object, e As EventArgs) Handles RadioButton29.Click
        Try
            If RadioButton29.Text.Contains(".gov") = True Or RadioButton29.Text.Contains(".int") = True Or RadioButton29.Text.Contains(".mobi") = True _
                Or RadioButton29.Text.Contains(".ca") = True Or RadioButton29.Text.Contains(".es") = True Or RadioButton29.Text.Contains(".tel") = True _
                Or RadioButton29.Text.Contains(".biz") = True Or RadioButton29.Text.Contains(".us") = True Or RadioButton29.Text.Contains(".me") = True _
                Or RadioButton29.Text.Contains(".co") = True Or RadioButton29.Text.Contains(".edu") = True Or RadioButton29.Text.Contains(".com") = True _
                Or RadioButton29.Text.Contains(".org") = True Or RadioButton29.Text.Contains(".net") = True Or RadioButton29.Text.Contains(".tv") = True _
                Or RadioButton29.Text.Contains(".xyz") = True Or RadioButton29.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton29.Text)
            Else
                CurrentWebPageDisp.Text = RadioButton29.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Same routing for RadioButton30's caption, the last of the link buttons.
    ''' </summary>
    Private Sub RadioButton30_Click(sender As Object, e As EventArgs) Handles RadioButton30.Click
        Try
            If RadioButton30.Text.Contains(".gov") = True Or RadioButton30.Text.Contains(".int") = True Or RadioButton30.Text.Contains(".mobi") = True _
                Or RadioButton30.Text.Contains(".ca") = True Or RadioButton30.Text.Contains(".es") = True Or RadioButton30.Text.Contains(".tel") = True _
                Or RadioButton30.Text.Contains(".biz") = True Or RadioButton30.Text.Contains(".us") = True Or RadioButton30.Text.Contains(".me") = True _
                Or RadioButton30.Text.Contains(".co") = True Or RadioButton30.Text.Contains(".edu") = True Or RadioButton30.Text.Contains(".com") = True _
                Or RadioButton30.Text.Contains(".org") = True Or RadioButton30.Text.Contains(".net") = True Or RadioButton30.Text.Contains(".tv") = True _
                Or RadioButton30.Text.Contains(".xyz") = True Or RadioButton30.Text.Contains(".info") = True Then
                System.Diagnostics.Process.Start("http://" + RadioButton30.Text)
            Else
                CurrentWebPageDisp.Text = RadioButton30.Text
                RBTextTop.Checked = True
                RBTextSearch.Checked = True
                doIt()
            End If
        Catch ex As Exception
            Try
                System.Diagnostics.Process.Start("http://www.vendor-site.example")
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Ramps TrackBar1 up one step per tick until it reaches exactly 100, then stops and disposes
    ''' this timer.
    ''' </summary>
    Private Sub Timer33_Tick(sender As Object, e As EventArgs) Handles Timer33.Tick
        Try
            ' The fade-in waits until the fade-out has ended.
            If Timer25.Enabled Then Exit Sub
            ' Interval is both the tick period in milliseconds and the step added below; at 1 the
            ' timer ticks as fast as the Windows Forms timer allows, and a ramp from 0 to 100
            ' takes 100 ticks.
            Timer33.Interval = 1
            TrackBar1.Value += Timer33.Interval
            ' The stop test is an exact match on 100; exceptions from setting Value are discarded
            ' by the empty Catch, so a tick never surfaces an error.
            If TrackBar1.Value = 100 Then
                Timer33.Stop()
                ' Stop halts further ticks before Dispose releases the timer component.
                Timer33.Dispose()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Ramps TrackBar1 down one step per tick and stops at 0; unlike Timer33 it is only stopped,
    ''' not disposed, so the track buttons can enable it again.
    ''' </summary>
    Private Sub Timer25_Tick(sender As Object, e As EventArgs) Handles Timer25.Tick
        Try
            ' As in Timer33, the interval doubles as the step size, so from 100 the ramp-down
            ' needs 100 ticks.
            Timer25.Interval = 1
            ' The guard keeps the value from going below 0: at 1 it becomes 0, and the check below
            ' stops the timer in that same tick.
            If TrackBar1.Value > 0 Then TrackBar1.Value -= Timer25.Interval
            If TrackBar1.Value = 0 Then
                Timer25.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Switches playback to ListBox1's selected entry, framed by a ramp down and a ramp up of
    ''' TrackBar1.
    ''' </summary>
    Private Sub RadioButton31_Click(sender As Object, e As EventArgs) Handles RadioButton31.Click
        Try
            ' Enabling Timer25 first is what holds back Timer33, whose tick exits while Timer25 is
            ' enabled.
            Timer25.Enabled = True
            ' Timer8 is kept off while the URL changes and is turned back on in both the success
            ' path and the Catch.
            Timer8.Enabled = False
            ' The sleep blocks the UI thread, so no timer tick runs during these 200 ms; the
            ' ramp-down only advances after this handler returns.
            System.Threading.Thread.Sleep(200)
            ' SelectedItem is an Object converted to the URL string; the same entry goes to
            ' cmplayer1 and to cmplayer12 on CreatePic12's default instance, so both load the same
            ' item.
            cmplayer1.URL = ListBox1.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox1.SelectedItem
            ' The ramp-up is armed now but starts only once the ramp-down has reached 0, e.g.
            ' about 100 down ticks later from a value of 100.
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            ' Restores Timer8 even when loading the entry failed, so a bad selection does not
            ' leave it disabled.
            Timer8.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Same fade-and-switch sequence as RadioButton31, using ListBox2's selected entry.
    ''' </summary>
    Private Sub RadioButton32_Click(sender As Object, e As EventArgs) Handles RadioButton32.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            System.Threading.Thread.Sleep(200)
            ' With no selection, SelectedItem is Nothing and that value is what reaches URL.
            cmplayer1.URL = ListBox2.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox2.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Same fade-and-switch sequence, using ListBox3's selected entry.
    ''' </summary>
    Private Sub RadioButton33_Click(sender As Object, e As EventArgs) Handles RadioButton33.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            System.Threading.Thread.Sleep(200)
            cmplayer1.URL = ListBox3.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox3.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Opens the category layout only when sign-in fields are filled and the entered credentials
    ''' appear in a downloaded permit text; otherwise it offers sign-in or a subscription.
    ''' </summary>
    Private Sub OnToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles OnToolStripMenuItem8.Click
        Try
            ' An empty user field, an empty password field or an empty stored SignStatus each send
            ' the user to the subscription offer without fetching the permit text.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim webClient As New System.Net.WebClient
                Dim price As String = "$0.00"
                ' DownloadString blocks the UI thread until the text arrives; a network failure
                ' throws into the outer empty Catch, and the click then shows nothing.
                Dim result As String = webClient.DownloadString("https://files.vendor-site.example/ULink/Body/MessageSubscription.txt")
                ' The downloaded text is shown as the plan price in the two-language prompt; an
                ' empty file gets the contact message instead.
                If result = "" Then
                    MsgBox("Please contact us at: http://www.vendor-site.example")
                Else
                    If MessageBox.Show("This feature is available for just a: " + result.ToString + " subscription plan.]" + vbCr + "Would you subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo " + result.ToString + " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        System.Diagnostics.Process.Start("http://www.vendor-site.example")
                    End If
                End If
            Else
                Dim webClient As New System.Net.WebClient
                ' e.g. user "ana" with password "x1" gives "ana:x1", which must appear within the
                ' downloaded permit text for access to be granted.
                Dim accessCredentials As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim result As String = webClient.DownloadString("https://files.vendor-site.example/ULink/Body/usersPermit.txt")
                If result.Contains(accessCredentials) Then
                    ' GamesOff is checked and the four Effect routines run before any panel is
                    ' changed.
                    GamesOff.Checked = True
                    EffectSelect()
                    EffectTable()
                    EffectWebDisplayer()
                    EffectPicture()
                    ' The form is made fully transparent first, so the panel swap below happens
                    ' unseen and is then revealed by the fade-in loop.
                    Me.Opacity = 0
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.None
                    WebPreviewDisplay.Visible = False
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = False
                    CategorySelection.Dock = DockStyle.None
                    CategorySelection.Visible = False
                    ' CategorySelection2 is the only panel left docked and visible; the others are
                    ' undocked and hidden so it fills the client area.
                    CategorySelection2.Dock = DockStyle.Fill
                    CategorySelection2.Visible = True
                    ' These four timers stay off while the category layout is shown; the Off item
                    ' later turns Timer2 and Timer18 back on.
                    Timer2.Enabled = False
                    Timer13.Enabled = False
                    Timer11.Enabled = False
                    Timer18.Enabled = False
                    Me.WindowState = FormWindowState.Maximized
                    ' i is inferred as Double from the bounds and step, so opacity rises in 0.1
                    ' steps over roughly a dozen passes of 50 ms; Refresh repaints each step
                    ' because the sleeping loop keeps the message loop from painting.
                    For i = 0 To 1.10 Step 0.1
                        Me.Opacity = i
                        ' Here's it's a gradual show lol
                        Me.Refresh()
                        System.Threading.Thread.Sleep(50)
                        ' It's a transition
                    Next
                    ' Ends the fade at full opacity, whatever value the last loop pass reached.
                    Me.Opacity = 100


                Else
                    ' Reached when the credentials are filled in but not found: Yes brings up
                    ' progressload at normal size so the user can sign in, while No falls through
                    ' to the same subscription offer as the unsigned path.
                    If MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " + vbCr + "Would you like to Sign in now?" + vbCr + vbCr + "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." + vbCr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        progressload.Show()
                        progressload.WindowState = FormWindowState.Normal
                    Else
                        Dim subscriptionClient As New System.Net.WebClient
                        Dim price As String = "$0.00"
                        ' A second download of the price text, with the same empty-file handling
                        ' as the unsigned path.
                        Dim subscriptionResult As String = subscriptionClient.DownloadString("https://files.vendor-site.example/ULink/Body/MessageSubscription.txt")
                        If subscriptionResult = "" Then
                            MsgBox("Please contact us at: http://www.vendor-site.example")
                        Else
                            ' Same offer as above, with the price wrapped in brackets; Yes opens
                            ' the home site in the default browser.
                            If MessageBox.Show("This feature is available for just a: [" + subscriptionResult.ToString + " subscription plan. ]" + vbCr + "Would you like to subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo [" + subscriptionResult.ToString + " al mes en un plan de subscripción. ]" + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                System.Diagnostics.Process.Start("http://www.vendor-site.example")
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reverses the On item: fades the form out, restores the web-preview layout, fades back in and
    ''' restarts the timers that the category view stopped.
    ''' </summary>
    Private Sub OffToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles OffToolStripMenuItem8.Click
        Try
            ' Integer i from 90 down to 10 in steps of 10 gives nine passes, opacity 0.9 down to
            ' 0.1, about 0.9 s with the 100 ms sleeps; the form does not reach 0 here.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
                ' It's a transition
            Next
            ' MainMenuLayout is made visible but stays undocked, while WebPreviewDisplay takes the
            ' fill.
            MainMenuLayout.Dock = DockStyle.None
            MainMenuLayout.Visible = True
            SpareTableLayout.Visible = False
            WebPreviewDisplay.Dock = DockStyle.Fill
            WebPreviewDisplay.Visible = True
            CategorySelection.Dock = DockStyle.None
            CategorySelection.Visible = False
            CategorySelection2.Dock = DockStyle.None
            CategorySelection2.Visible = False
            ' All five players are hidden and undocked so none covers the preview after the switch
            ' back.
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
            ' Maximizing happens before the fade-in, so the restored layout is drawn at its final
            ' size.
            Me.WindowState = FormWindowState.Maximized
            ' Same fade-in as the On item, starting from 0 although the fade-out stopped at 0.1,
            ' so the form dips to invisible for a moment before it brightens.
            For i = 0 To 1.10 Step 0.1
                Me.Opacity = i
                ' Here's it's a gradual show lol
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                ' It's a transition
            Next
            Me.Opacity = 100

            ' Timer2 and Timer18, stopped by the On item, resume here; Timer13 stays off, Timer9
            ' is turned off, and Timer11 is left as it is.
            Timer9.Enabled = False
            Timer2.Enabled = True
            Timer13.Enabled = False
            Timer18.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same fade-and-switch sequence as RadioButton31, using ListBox4's selected entry.
    ''' </summary>
    Private Sub RadioButton34_Click(sender As Object, e As EventArgs) Handles RadioButton34.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            System.Threading.Thread.Sleep(200)
            ' The player URL is set while TrackBar1 is still at its pre-click value, because the
            ' 200 ms sleep above has let no ramp-down tick run.
            cmplayer1.URL = ListBox4.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox4.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Same fade-and-switch sequence, using ListBox5's selected entry.
    ''' </summary>
    Private Sub RadioButton35_Click(sender As Object, e As EventArgs) Handles RadioButton35.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            System.Threading.Thread.Sleep(200)
            cmplayer1.URL = ListBox5.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox5.SelectedItem
            ' A quick second click re-enables both timers, and the ramp-up again waits for Timer25
            ' to stop.
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Same fade-and-switch sequence, using ListBox6's selected entry, the last of the six track
    ''' buttons.
    ''' </summary>
    Private Sub RadioButton36_Click(sender As Object, e As EventArgs) Handles RadioButton36.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            System.Threading.Thread.Sleep(200)
            cmplayer1.URL = ListBox6.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox6.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            ' As in the other track buttons, Timer8 is re-enabled in the Catch so a failed switch
            ' leaves it running.
            Timer8.Enabled = True
        End Try
    End Sub

End Class
