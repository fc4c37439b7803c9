Option Compare Text

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches this form to a four-player web view and shows CreatePic12, but only if at least one
    ''' of the two selection lists has items. If ChordsDJWeb has items the first branch runs;
    ''' otherwise ChordsDJList1 must have items and the second branch runs. Both branches set the
    ''' same layout, fade and sign-in check, so a change to one must be copied to the other. Any
    ''' exception, including a failed download, is shown in a message box and stops the handler at
    ''' that point.
    ''' </summary>
    Private Sub WebViewIVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebViewIVToolStripMenuItem.Click
        Try
            ' And evaluates both counts. The handler leaves here only when both lists are empty,
            ' so when either list has items, one of the two branches below always runs.
            If ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count <= 0 Then
                ' Moves the pointer to screen point 10,10 before the notice appears.
                Dim p3 As New Point(10, 10)
                Cursor.Position = p3
                ' Chr(13) is a bare carriage return that puts the English and Spanish sentences on
                ' separate lines.
                UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." + Chr(13) + "Añadir Selecciones de Música o Videos a su carpeta de Música."
                UserMessage2.Show()
                Exit Sub
            End If
            Dim p5 As New Point(10, 10)
            Cursor.Position = p5
            ' All five players are undocked and hidden first, so the branch below starts from a
            ' known layout whichever view was showing before.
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
            ' The web list is checked first; when it has items, the other list is not consulted.
            If PlayerControl.ChordsDJWeb.Items.Count > 0 Then
                EffectSelect()
                EffectTable()
                EffectWebDisplayer()
                ' Resulting layout: the main menu is shown undocked, cmplayer1 and cmplayer5 are
                ' hidden, and cmplayer2, cmplayer3 and cmplayer4 are docked top, bottom and left.
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = True
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer2.Dock = DockStyle.Top
                cmplayer2.Visible = True
                cmplayer3.Dock = DockStyle.Bottom
                cmplayer3.Visible = True
                cmplayer4.Dock = DockStyle.Left
                cmplayer4.Visible = True
                ' cmplayer12 is sized to this form before both forms are maximized, and again at
                ' the label below after they are.
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                Me.WindowState = FormWindowState.Maximized
                CreatePic12.WindowState = FormWindowState.Maximized
                ' Do ... Loop Until tests after the body, and the Double sum lands just under each
                ' tenth. The body therefore runs with 0, 0.1 ... about 1.0999: twelve passes of 50
                ' ms, about 0.6 s, with the UI thread blocked. Refresh paints each step because no
                ' messages are handled during Sleep.
                Dim num As Double = 0.0
                Do
                    Me.Opacity = num
                    Me.Refresh()
                    Threading.Thread.Sleep(50)
                    num = num + 0.1
                Loop Until num > 1.1
                ' 100 lies outside Opacity's 0 to 1 range and is clamped to 1, so both forms end
                ' fully opaque.
                Me.Opacity = 100
                CreatePic12.Opacity = 100
                ' These five timers are stopped before the sign-in check, whatever its result.
                Timer9.Enabled = False
                Timer13.Enabled = False
                Timer2.Enabled = False
                Timer18.Enabled = False
                Timer11.Enabled = False
                ' Or evaluates all three tests. If the user name, password or saved sign status is
                ' empty, Timer27 is started and the download is skipped; the jump to p11 still
                ' shows CreatePic12.
                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                    Timer27.Enabled = True
                    GoTo p11
                End If
                ' The downloaded text is searched for "user:password" as one substring; a match
                ' skips Timer27 and no match starts it. DownloadString blocks the UI thread until
                ' the text arrives. If it throws, the catch below shows the error and CreatePic12
                ' is never shown, while the fade has already run and the timers are already
                ' stopped.
                Dim CheckWebClientEz As Net.WebClient = New System.Net.WebClient()
                Dim UserNameSign As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim CheckDataEz As String = CheckWebClientEz.DownloadString("https://files.example/permits/usersPermit.txt")
                ' String.Contains is an ordinal, case-sensitive test, so Option Compare Text has
                ' no effect on it.
                If CheckDataEz.Contains(UserNameSign) = True Then
                    GoTo p11
                Else
                    Timer27.Enabled = True
                End If
' Every path through the check reaches here. CreatePic12 and its player fill the screen, and
' cmplayer12 takes this form's location and size after maximizing.
p11:
                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = FormWindowState.Maximized
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                ' With FrontPage visible, focus is left alone. Otherwise this form takes focus,
                ' then CreateText13 takes it if its Panel1 is visible, so CreateText13 ends with
                ' focus.
                If FrontPage.Visible = True Then
                Else
                    Me.Focus()
                    If CreateText13.Panel1.Visible = True Then
                        CreateText13.Focus()
                    End If
                End If
            Else
                ' Reached only when ChordsDJWeb is empty and ChordsDJList1 has items. The players
                ' were already hidden above; from here on the steps match the first branch line
                ' for line.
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
                EffectSelect()
                EffectTable()
                EffectWebDisplayer()
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = True
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer2.Dock = DockStyle.Top
                cmplayer2.Visible = True
                cmplayer3.Dock = DockStyle.Bottom
                cmplayer3.Visible = True
                cmplayer4.Dock = DockStyle.Left
                cmplayer4.Visible = True
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                Me.WindowState = FormWindowState.Maximized
                CreatePic12.WindowState = FormWindowState.Maximized
                Dim num2 As Double = 0.0
                Do
                    Me.Opacity = num2
                    Me.Refresh()
                    Threading.Thread.Sleep(50)
                    num2 = num2 + 0.1
                Loop Until num2 > 1.1
                Me.Opacity = 100
                CreatePic12.Opacity = 100
                Timer9.Enabled = False
                Timer13.Enabled = False
                Timer2.Enabled = False
                Timer18.Enabled = False
                Timer11.Enabled = False
                ' Same sign-in check as the first branch, with p12 taking the place of p11.
                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                    Timer27.Enabled = True
                    GoTo p12
                End If
                Dim CheckWebClientEz As Net.WebClient = New System.Net.WebClient()
                Dim UserNameSign As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim CheckDataEz As String = CheckWebClientEz.DownloadString("https://files.example/permits/usersPermit.txt")
                If CheckDataEz.Contains(UserNameSign) = True Then
                    GoTo p12
                Else
                    Timer27.Enabled = True
                End If
p12:
                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = FormWindowState.Maximized
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                If FrontPage.Visible = True Then
                Else
                    Me.Focus()
                    If CreateText13.Panel1.Visible = True Then
                        CreateText13.Focus()
                    End If
                End If
            End If
        Catch ex As Exception
            ' Reports only the exception text; earlier steps such as the layout change, fade and
            ' stopped timers are not undone.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switches to a five-player view with the main menu hidden, trying ChordsDJWeb first and then
    ''' ChordsDJList1. Only when both are empty does it show the add-selections notice, after the
    ''' players have been hidden. Each list's branch ends in Return, so at most one runs. Errors,
    ''' including a failed download, go to a message box.
    ''' </summary>
    Private Sub WebViewVIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebViewVIToolStripMenuItem.Click
        Try
            Dim p6 As New Point(10, 10)
            Cursor.Position = p6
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
            ' Layout here: the main menu is hidden, cmplayer1 is docked left, cmplayer2 top,
            ' cmplayer3 bottom, and cmplayer4 and cmplayer5 are both docked right.
            If PlayerControl.ChordsDJWeb.Items.Count > 0 Then
                EffectSelect()
                EffectTable()
                EffectWebDisplayer()
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = False
                cmplayer1.Dock = DockStyle.Left
                cmplayer1.Visible = True
                cmplayer2.Dock = DockStyle.Top
                cmplayer2.Visible = True
                cmplayer3.Dock = DockStyle.Bottom
                cmplayer3.Visible = True
                cmplayer4.Dock = DockStyle.Right
                cmplayer4.Visible = True
                cmplayer5.Dock = DockStyle.Right
                cmplayer5.Visible = True
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                Me.WindowState = FormWindowState.Maximized
                CreatePic12.WindowState = FormWindowState.Maximized
                ' Same twelve-pass, roughly 0.6 s blocking fade as in the four-player handler.
                Dim num As Double = 0.0
                Do
                    Me.Opacity = num
                    Me.Refresh()
                    Threading.Thread.Sleep(50)
                    num = num + 0.1
                Loop Until num > 1.1
                Me.Opacity = 100
                CreatePic12.Opacity = 100
                Timer9.Enabled = False
                Timer13.Enabled = False
                Timer2.Enabled = False
                Timer18.Enabled = False
                Timer11.Enabled = False
                ' Same sign-in check: an empty field or sign status, or no "user:password"
                ' substring in the downloaded text, starts Timer27. Either way, control reaches
                ' p11.
                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                    Timer27.Enabled = True
                    GoTo p11
                End If
                Dim CheckWebClientEz As Net.WebClient = New System.Net.WebClient()
                Dim UserNameSign As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim CheckDataEz As String = CheckWebClientEz.DownloadString("https://files.example/permits/usersPermit.txt")
                If CheckDataEz.Contains(UserNameSign) = True Then
                    GoTo p11
                Else
                    Timer27.Enabled = True
                End If
p11:
                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = FormWindowState.Maximized
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                ' Return leaves the handler, so control never falls through to the ChordsDJList1
                ' branch below.
                If FrontPage.Visible = True Then
                    Return
                End If
                Me.Focus()
                If CreateText13.Panel1.Visible = True Then
                    CreateText13.Focus()
                End If
                Return
            End If
            ' Reached only when ChordsDJWeb is empty. The players are hidden a second time before
            ' ChordsDJList1 is tested.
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
            ' Same layout, fade and sign-in check as the ChordsDJWeb branch above, keyed on the
            ' second list.
            If ChordsDJList1.Items.Count > 0 Then
                EffectSelect()
                EffectTable()
                EffectWebDisplayer()
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = False
                cmplayer1.Dock = DockStyle.Left
                cmplayer1.Visible = True
                cmplayer2.Dock = DockStyle.Top
                cmplayer2.Visible = True
                cmplayer3.Dock = DockStyle.Bottom
                cmplayer3.Visible = True
                cmplayer4.Dock = DockStyle.Right
                cmplayer4.Visible = True
                cmplayer5.Dock = DockStyle.Right
                cmplayer5.Visible = True
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                Me.WindowState = FormWindowState.Maximized
                CreatePic12.WindowState = FormWindowState.Maximized
                Dim num2 As Double = 0.0
                Do
                    Me.Opacity = num2
                    Me.Refresh()
                    Threading.Thread.Sleep(50)
                    num2 = num2 + 0.1
                Loop Until num2 > 1.1
                Me.Opacity = 100
                CreatePic12.Opacity = 100
                Timer9.Enabled = False
                Timer13.Enabled = False
                Timer2.Enabled = False
                Timer18.Enabled = False
                Timer11.Enabled = False
                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                    Timer27.Enabled = True
                    GoTo p12
                End If
                Dim CheckWebClientEz As Net.WebClient = New System.Net.WebClient()
                Dim UserNameSign As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim CheckDataEz As String = CheckWebClientEz.DownloadString("https://files.example/permits/usersPermit.txt")
                If CheckDataEz.Contains(UserNameSign) = True Then
                    GoTo p12
                Else
                    Timer27.Enabled = True
                End If
p12:
                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = FormWindowState.Maximized
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                If FrontPage.Visible = True Then
                    Return
                End If
                Me.Focus()
                If CreateText13.Panel1.Visible = True Then
                    CreateText13.Focus()
                End If
                Return
            End If
            ' Reached only when both lists are empty. The players stay hidden, and the cursor has
            ' already been moved to 10,10.
            UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." + Chr(13) + "Añadir Selecciones de Música o Videos a su carpeta de Música."
            UserMessage2.Show()
        Catch ex As Exception
            ' As in the four-player handler, only the message is shown; the hidden players and
            ' moved cursor stay as they are.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
