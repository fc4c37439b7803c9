' Event handlers for a picture-and-media form. They fade and maximize the window, switch which
' layout panels and players are shown, run random picture slideshows and recolor controls on
' timers. They also drag the window together with CreatePic12 and send typed addresses to an
' embedded browser. Timer21, Timer22 and Timer23 each pick a random entry from their own list:
' ListBox31, ListBox32 or ListBox33. Each writes that path into a split picture box and into the
' shared CreatePictureBox4, which shows whichever timer fired last. The SplitPictureBox click
' handlers later reload from those same list selections. Option Compare Text makes VB string
' comparisons with = case-insensitive, but it has no effect on String.Contains.
Option Compare Text

Imports System.ComponentModel

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks one of two ways to turn the four-panel border view off, then resets the stored border
    ''' status. Random.Next(1, 3) excludes its upper bound, so RR is only ever 1 or 2. Exactly one
    ''' branch runs each time.
    ''' </summary>
    Private Sub OffToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffToolStripMenuItem.Click
        Try
            Dim RR As Integer
            Dim R As New Random
            RR = R.Next(1, 3)
            If RR = 1 Then
                Try
                    ' Fade out: opacity steps 0.9, 0.8 … 0.1, nine steps of 100 ms, so about 0.9 s
                    ' before the layout changes underneath.
                    Dim intFading As Integer = 90
                    Do
                        Me.Opacity = intFading / 100
                        ' Sleep holds the UI thread for the whole loop, so Refresh redraws the
                        ' form at each step while no other painting happens.
                        Me.Refresh()
                        System.Threading.Thread.Sleep(100)
                        intFading -= 10
                    Loop While intFading >= 10
                    Panel1.Visible = False
                    Panel2.Visible = False
                    Panel3.Visible = False
                    Panel4.Visible = False
                    ' The window is maximized while nearly transparent, so the resize is not seen
                    ' before the fade-in.
                    WindowState = FormWindowState.Maximized
                    Dim intIn As Double = 0.0
                    Do
                        Me.Opacity = intIn
                        Me.Refresh()
                        Threading.Thread.Sleep(50)
                        intIn += 0.1
                    Loop While intIn <= 1.1
                    ' Pins the form to fully opaque once the stepped fade-in loop ends, whatever
                    ' value the last floating-point step reached.
                    Me.Opacity = 100
                    Exit Try
                Catch
                    Exit Try
                End Try
            End If
            If RR = 2 Then
                ' This branch swaps the panels out with no fade, using the effect routines and
                ' then the menu and web-preview layout.
                EffectSelect()
                EffectBorderPic1()
                EffectBorderPic2()
                EffectBorderPic3()
                EffectBorderPic4()
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = True
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.Fill
                WebPreviewDisplay.Visible = True
                Panel1.Visible = False
                Panel2.Visible = False
                Panel3.Visible = False
                Panel4.Visible = False
            End If
            ' Reached from either branch. Any exception above jumps to the outer Catch and skips
            ' this reset and the Save.
            My.Settings.BorderStatus = ""
            My.Settings.Save()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drags the form, and CreatePic12 along with it, while the left button is held over the
    ''' address box. mPrevPos is the grab point in the control's own coordinates.
    ''' </summary>
    Private Sub CurrentWebPageDisp_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CurrentWebPageDisp.MouseMove
        Try
            ' Example: grab point (50,50) and mouse now at (53,52) give delta (3,2), so both
            ' windows move 3 right and 2 down.
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = System.Windows.Forms.Cursors.Cross
                Location += delta
                CreatePic12.Location += delta
                ' e.Location - delta equals the old mPrevPos, so the grab point is kept. The form
                ' has already moved by delta, so the next event reports the mouse near that same
                ' point again. Resetting it to e.Location here would make the window drift.
                mPrevPos = e.Location - delta
            Else
                ' With no button held, the anchor just follows the mouse, so a new drag starts
                ' from where the press happens.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts automatic playback through CreatePic12's player. If both music lists are empty, it
    ''' shows a bilingual prompt instead. And evaluates both counts, and playback needs at least one
    ''' non-empty list.
    ''' </summary>
    Private Sub AutomaticToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutomaticToolStripMenuItem.Click
        Try
            If ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count <= 0 Then
                Dim TopRegion As New Point(10, 10)
                ' Moves the screen cursor to (10,10), near the top-left corner, before the message
                ' or the layout switch.
                Cursor.Position = TopRegion
                EscapeRoutine()
                UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." & Chr(13) & "Añadir Selecciones de Música o Videos a su carpeta de Música."
                UserMessage2.Show()
            Else
                ' Returns to the first tab and hides all five local players, so only CreatePic12's
                ' player is left to show media.
                TabControl1.SelectedIndex = 0
                Dim TopRegion As New Point(10, 10)
                Cursor.Position = TopRegion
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
                ' Both branches below run the same sequence: fade out, full-width web preview,
                ' maximize both forms, fade in, stop timers, show CreatePic12. The web list count
                ' only chooses which copy runs.
                If PlayerControl.ChordsDJWeb.Items.Count > 0 Then
                    Dim intFading As Integer = 90
                    Do
                        Me.Opacity = intFading / 100
                        Me.Refresh()
                        System.Threading.Thread.Sleep(100)
                        intFading -= 10
                    Loop While intFading >= 10
                    WebPreviewDisplay.Dock = DockStyle.Fill
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = False
                    Panel5.Dock = DockStyle.Bottom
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
                    ' Sizes the player to this form before maximizing. The size and location are
                    ' set again after it is shown and docked.
                    CreatePic12.cmplayer12.Location = Me.Location
                    CreatePic12.cmplayer12.Size = Me.Size
                    Me.WindowState = FormWindowState.Maximized
                    CreatePic12.WindowState = FormWindowState.Maximized
                    Dim intIn As Double = 0.0
                    Do
                        Me.Opacity = intIn
                        Me.Refresh()
                        Threading.Thread.Sleep(50)
                        intIn += 0.1
                    Loop While intIn <= 1.1
                    ' Pins both forms to fully opaque after the fade-in. CreatePic12 never took
                    ' part in the fade steps.
                    Me.Opacity = 100
                    CreatePic12.Opacity = 100
                    ' Stops these five timers so their ticks do not change the layout while
                    ' playback takes over.
                    Timer9.Enabled = False
                    Timer13.Enabled = False
                    Timer2.Enabled = False
                    Timer18.Enabled = False
                    Timer11.Enabled = False
                    CreatePic12.Visible = True
                    CreatePic12.cmplayer12.Visible = True
                    CreatePic12.cmplayer12.Dock = DockStyle.Fill
                    CreatePic12.WindowState = FormWindowState.Maximized
                    CreatePic12.cmplayer12.Location = Me.Location
                    CreatePic12.cmplayer12.Size = Me.Size
                    ' Focus is only moved when FrontPage is hidden. CreateText13 then takes focus
                    ' from this form if its Panel1 is showing.
                    If FrontPage.Visible = False Then
                        Me.Focus()
                        If CreateText13.Panel1.Visible = True Then
                            CreateText13.Focus()
                        End If
                    End If
                Else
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
                    Dim intFading As Integer = 90
                    Do
                        Me.Opacity = intFading / 100
                        Me.Refresh()
                        System.Threading.Thread.Sleep(100)
                        intFading -= 10
                    Loop While intFading >= 10
                    WebPreviewDisplay.Dock = DockStyle.Fill
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = False
                    Panel5.Dock = DockStyle.Bottom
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
                    CreatePic12.cmplayer12.Location = Me.Location
                    CreatePic12.cmplayer12.Size = Me.Size
                    Me.WindowState = FormWindowState.Maximized
                    CreatePic12.WindowState = FormWindowState.Maximized
                    Dim intIn As Double = 0.0
                    Do
                        Me.Opacity = intIn
                        Me.Refresh()
                        Threading.Thread.Sleep(50)
                        intIn += 0.1
                    Loop While intIn <= 1.1
                    Me.Opacity = 100
                    CreatePic12.Opacity = 100
                    Timer9.Enabled = False
                    Timer13.Enabled = False
                    Timer2.Enabled = False
                    Timer18.Enabled = False
                    Timer11.Enabled = False
                    CreatePic12.Visible = True
                    CreatePic12.cmplayer12.Visible = True
                    CreatePic12.cmplayer12.Dock = DockStyle.Fill
                    CreatePic12.WindowState = FormWindowState.Maximized
                    CreatePic12.cmplayer12.Location = Me.Location
                    CreatePic12.cmplayer12.Size = Me.Size
                    If FrontPage.Visible = False Then
                        Me.Focus()
                        If CreateText13.Panel1.Visible = True Then
                            CreateText13.Focus()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slideshow tick for the first picture slot. It selects a random entry of ListBox31 and shows
    ''' that path in CreatePictureBox4 and SplitPictureBox1. It also updates CreateText13's boxes
    ''' when they are enabled.
    ''' </summary>
    Private Sub Timer21_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer21.Tick
        Try
            If ListBox31.Items.Count > 0 Then
                Dim Picture1Rnd As Integer
                Dim z As New Random
                Try
                    ' The count is round-tripped through a string and back. For a list of 5 items,
                    ' y is 5.
                    Dim y As Integer = Convert.ToInt32(ListBox31.Items.Count.ToString)
                    ' Next(1, y + 1) returns 1..y, so for 5 items RR is 1 to 5 and the index below
                    ' is 0 to 4, always in range. The number also passes through the randomnum
                    ' text box and is shown there.
                    randomnum.Text = z.Next(1, y + 1)
                    Picture1Rnd = randomnum.Text
                    ' If this inner block fails, the list keeps its previous selection and the
                    ' boxes below show that picture again.
                    ListBox31.SelectedIndex = Picture1Rnd - 1
                Catch
                End Try
                CreatePictureBox4.Visible = True
                ' ImageLocation makes the PictureBox load the image from that path. If nothing is
                ' selected, CType gives Nothing.
                CreatePictureBox4.ImageLocation = CType(ListBox31.SelectedItem, String)
                SplitPictureBox1.Visible = True
                SplitPictureBox1.ImageLocation = CType(ListBox31.SelectedItem, String)
                If CreateText13.CreatePictureBox1.Visible = True Then
                    CreateText13.CreatePictureBox1.ImageLocation = CType(ListBox31.SelectedItem, String)
                End If
                ' The border copy in CreateText13 is updated only when frmMain's Picture1 option
                ' is checked.
                If frmMain.Picture1.Checked = True Then
                    CreateText13.BorderPictureBox1.ImageLocation = CType(ListBox31.SelectedItem, String)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same random pick as Timer21_Tick, for ListBox32 and SplitPictureBox2. It has no
    ''' CreateText13.CreatePictureBox1 update, only the optional border copy.
    ''' </summary>
    Private Sub Timer22_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer22.Tick
        Try
            If ListBox32.Items.Count > 0 Then
                Dim Picture2Rnd As Integer
                Dim x As New Random
                Try
                    Dim y As Integer = Convert.ToInt32(ListBox32.Items.Count.ToString)
                    randomnum.Text = x.Next(1, y + 1)
                    Picture2Rnd = randomnum.Text
                    ListBox32.SelectedIndex = Picture2Rnd - 1
                Catch
                End Try
                ' CreatePictureBox4 is shared by all three slideshow timers, so it shows whichever
                ' timer ticked most recently.
                CreatePictureBox4.Visible = True
                CreatePictureBox4.ImageLocation = CType(ListBox32.SelectedItem, String)
                SplitPictureBox2.Visible = True
                SplitPictureBox2.ImageLocation = CType(ListBox32.SelectedItem, String)
                If frmMain.Picture2.Checked = True Then
                    CreateText13.BorderPictureBox2.ImageLocation = CType(ListBox32.SelectedItem, String)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same random pick as Timer21_Tick, for ListBox33 and SplitPictureBox3, gated on frmMain's
    ''' Picture3 option.
    ''' </summary>
    Private Sub Timer23_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer23.Tick
        Try
            If ListBox33.Items.Count > 0 Then
                Dim Picture3Rnd As Integer
                Dim t As New Random
                Try
                    Dim y As Integer = Convert.ToInt32(ListBox33.Items.Count.ToString)
                    ' With Next(1, y + 1), a 3-item list gives 1 to 3 and an index of 0 to 2.
                    randomnum.Text = t.Next(1, y + 1)
                    Picture3Rnd = randomnum.Text
                    ListBox33.SelectedIndex = Picture3Rnd - 1
                Catch
                End Try
                CreatePictureBox4.Visible = True
                CreatePictureBox4.ImageLocation = CType(ListBox33.SelectedItem, String)
                SplitPictureBox3.Visible = True
                SplitPictureBox3.ImageLocation = CType(ListBox33.SelectedItem, String)
                If frmMain.Picture3.Checked = True Then
                    CreateText13.BorderPictureBox3.ImageLocation = CType(ListBox33.SelectedItem, String)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the first split picture switches to the full menu layout and reloads all three
    ''' split boxes. If all three picture lists are empty, it only shows the bilingual prompt.
    ''' </summary>
    Private Sub SplitPictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitPictureBox1.Click
        Try
            If ListBox31.Items.Count <= 0 And ListBox32.Items.Count <= 0 And ListBox33.Items.Count <= 0 Then
                UserMessage2.ExtWebTimingMsg2.Text = "Add Pictures to your Pictures Library Folder." & Chr(13) & "Añadir Fotografías a la Carpeta de su Librería de Fotografías."
                UserMessage2.Show()
            Else
                Dim TopRegion As New Point(10, 10)
                Cursor.Position = TopRegion
                ' The effect routines run before the docking changes that follow them.
                EffectSelect()
                EffectTable()
                EffectPicture()
                MainMenuLayout.Dock = DockStyle.Fill
                MainMenuLayout.Visible = True
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                ' Reloads each split box from its list's current selection, which the slideshow
                ' timers set. A list with no selection gives Nothing.
                SplitPictureBox1.ImageLocation = CType(ListBox31.SelectedItem, String)
                SplitPictureBox2.ImageLocation = CType(ListBox32.SelectedItem, String)
                SplitPictureBox3.ImageLocation = CType(ListBox33.SelectedItem, String)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stops the embedded browser from opening pages in a separate window. Cancel is set at the
    ''' start and never cleared, so every NewWindow request is refused whatever the browser state.
    ''' </summary>
    Private Sub WebBrowser2_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser2.NewWindow
        Try
            e.Cancel = True
            If WebBrowser2.ReadyState <> WebBrowserReadyState.Complete Then
                e.Cancel = True
                Exit Sub
            End If
            ' A busy browser is also refreshed. The request stays cancelled.
            If WebBrowser2.IsBusy Then
                WebBrowser2.Refresh()
                e.Cancel = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Navigates the embedded browser as the address box text changes, but only while the third tab
    ''' (index 2) is selected.
    ''' </summary>
    Private Sub CurrentWebPageDisp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CurrentWebPageDisp.TextChanged
        Try
            If TabControl1.SelectedIndex = 2 Then
                Try
                    ' Contains matches the suffix anywhere in the text, case-sensitively. For
                    ' example, "site.com" matches ".co" as well as ".com", and a partly typed
                    ' "site.co" already starts navigating. Each keystroke that still matches
                    ' navigates again.
                    If CurrentWebPageDisp.Text.Contains(".gov") Or CurrentWebPageDisp.Text.Contains(".int") Or CurrentWebPageDisp.Text.Contains(".mobi") Or CurrentWebPageDisp.Text.Contains(".ca") Or CurrentWebPageDisp.Text.Contains(".es") Or CurrentWebPageDisp.Text.Contains(".tel") Or CurrentWebPageDisp.Text.Contains(".biz") Or CurrentWebPageDisp.Text.Contains(".us") Or CurrentWebPageDisp.Text.Contains(".me") Or CurrentWebPageDisp.Text.Contains(".co") Or CurrentWebPageDisp.Text.Contains(".edu") Or CurrentWebPageDisp.Text.Contains(".com") Or CurrentWebPageDisp.Text.Contains(".org") Or CurrentWebPageDisp.Text.Contains(".net") Or CurrentWebPageDisp.Text.Contains(".tv") Or CurrentWebPageDisp.Text.Contains(".info") Then
                        WebBrowser2.Navigate("http://" & CurrentWebPageDisp.Text)
                    End If
                Catch ex As Exception
                    Try
                        ' If navigation throws, the default browser opens a fixed site address
                        ' instead. Only a failure of that launch is reported to the user.
                        System.Diagnostics.Process.Start("http://www.photoshow.example")
                    Catch ex2 As Exception
                        MsgBox(ex2.Message)
                    End Try
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Puts a single-line border on all nine rolling text controls. OffToolStripMenuItem9_Click
    ''' undoes it for the same nine.
    ''' </summary>
    Private Sub OnToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnToolStripMenuItem10.Click
        Try
            RollingText.BorderStyle = BorderStyle.FixedSingle
            RollingText1.BorderStyle = BorderStyle.FixedSingle
            RollingText2.BorderStyle = BorderStyle.FixedSingle
            RollingText3.BorderStyle = BorderStyle.FixedSingle
            RollingText4.BorderStyle = BorderStyle.FixedSingle
            RollingText5.BorderStyle = BorderStyle.FixedSingle
            RollingText6.BorderStyle = BorderStyle.FixedSingle
            RollingText7.BorderStyle = BorderStyle.FixedSingle
            RollingText8.BorderStyle = BorderStyle.FixedSingle
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the borders set by OnToolStripMenuItem10_Click from the same nine rolling text
    ''' controls.
    ''' </summary>
    Private Sub OffToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffToolStripMenuItem9.Click
        Try
            RollingText.BorderStyle = BorderStyle.None
            RollingText1.BorderStyle = BorderStyle.None
            RollingText2.BorderStyle = BorderStyle.None
            RollingText3.BorderStyle = BorderStyle.None
            RollingText4.BorderStyle = BorderStyle.None
            RollingText5.BorderStyle = BorderStyle.None
            RollingText6.BorderStyle = BorderStyle.None
            RollingText7.BorderStyle = BorderStyle.None
            RollingText8.BorderStyle = BorderStyle.None
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' On each tick, recolors one random group of controls. Next(1, 14) gives 1 to 13, and each
    ''' value selects one case below.
    ''' </summary>
    Private Sub Timer24_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer24.Tick
        Try
            Dim RR As Integer
            Dim R As New Random
            RR = R.Next(1, 14)
            If RR = 1 Then
                ' Each colored property gets its own GetRandomColor call, so controls changed in
                ' the same case can get different colors.
                RollingText1.ForeColor = GetRandomColor()
                PictureBoxPanel1.BackColor = GetRandomColor()
            End If
            If RR = 2 Then RollingText1.ForeColor = GetRandomColor()
            If RR = 3 Then RollingText2.ForeColor = GetRandomColor()
            If RR = 4 Then RollingText3.ForeColor = GetRandomColor()
            If RR = 5 Then RollingText4.ForeColor = GetRandomColor()
            If RR = 6 Then
                RollingText5.ForeColor = GetRandomColor()
                PictureBoxPanel2.BackColor = GetRandomColor()
            End If
            If RR = 7 Then RollingText6.ForeColor = GetRandomColor()
            If RR = 8 Then RollingText7.ForeColor = GetRandomColor()
            If RR = 9 Then
                RollingText8.ForeColor = GetRandomColor()
                PictureBoxPanel4.BackColor = GetRandomColor()
            End If
            If RR = 10 Then
                ' Case 10 is the widest change: the web preview text and all four picture panels
                ' at once.
                WebPreviewDisplay.ForeColor = GetRandomColor()
                PictureBoxPanel1.BackColor = GetRandomColor()
                PictureBoxPanel2.BackColor = GetRandomColor()
                PictureBoxPanel3.BackColor = GetRandomColor()
                PictureBoxPanel4.BackColor = GetRandomColor()
            End If
            If RR = 11 Then
                RollingText6.ForeColor = GetRandomColor()
                PictureBoxPanel3.BackColor = GetRandomColor()
            End If
            If RR = 12 Then
                ' The four border panels are recolored only when all four are visible. Otherwise a
                ' roll of 12 changes nothing this tick.
                If Panel1.Visible = True And Panel2.Visible = True And Panel3.Visible = True And Panel4.Visible = True Then
                    Panel1.BackColor = GetRandomColor()
                    Panel2.BackColor = GetRandomColor()
                    Panel3.BackColor = GetRandomColor()
                    Panel4.BackColor = GetRandomColor()
                End If
            End If
            If RR = 13 Then RollingText3.ForeColor = GetRandomColor()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as SplitPictureBox1_Click, except this one also shows the web preview docked along the
    ''' bottom under the menu layout.
    ''' </summary>
    Private Sub SplitPictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplitPictureBox2.Click
        Try
            If ListBox31.Items.Count <= 0 And ListBox32.Items.Count <= 0 And ListBox33.Items.Count <= 0 Then
                UserMessage2.ExtWebTimingMsg2.Text = "Add Pictures to your Pictures Library Folder." & Chr(13) & "Añadir Fotografías a la Carpeta de su Librería de Fotografías."
                UserMessage2.Show()
            Else
                Dim TopRegion As New Point(10, 10)
                Cursor.Position = TopRegion
                EffectSelect()
                EffectTable()
                EffectPicture()
                MainMenuLayout.Dock = DockStyle.Fill
                MainMenuLayout.Visible = True
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                ' Docking to Bottom puts the preview strip below the menu layout, which has Fill
                ' docking.
                WebPreviewDisplay.Dock = DockStyle.Bottom
                WebPreviewDisplay.Visible = True
                ' Reloads the three split boxes from their lists' current selections, as in
                ' SplitPictureBox1_Click.
                SplitPictureBox1.ImageLocation = CType(ListBox31.SelectedItem, String)
                SplitPictureBox2.ImageLocation = CType(ListBox32.SelectedItem, String)
                SplitPictureBox3.ImageLocation = CType(ListBox33.SelectedItem, String)
            End If
        Catch
        End Try
    End Sub

End Class
