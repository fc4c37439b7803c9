Option Compare Text
Imports System.Drawing.Imaging
Imports System.Reflection
Imports System.Threading
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick either stops the rotation when there is nothing to play, or picks one of twelve
    ''' screen layouts at random and applies it. Timer11 stays enabled on the second path, so a new
    ''' layout is chosen on every tick. Any exception anywhere is swallowed by the outer Catch, and
    ''' the next tick tries again. The fade loops sleep on the UI thread, so a tick that fades
    ''' blocks input for about a second and a half.
    ''' </summary>
    Private Sub Timer11_Tick(sender As Object, e As EventArgs) Handles Timer11.Tick
        Try
            ' Both lists must be empty to take this path. The plain And evaluates both counts, so
            ' neither list can be Nothing without throwing into the outer Catch. One non-empty
            ' list, local or web, is enough to go on to the effects.
            If ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count <= 0 Then
                ' This is disabled first so no further ticks fire while the escape routine and the
                ' message run. Nothing in this method enables Timer11 again.
                Timer11.Enabled = False
                EscapeRoutine()
                ' The message is bilingual, with English and Spanish on two lines separated by a
                ' carriage return.
                UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." & Chr(13) & "Añadir Selecciones de Música o Videos a su carpeta de Música."
                UserMessage2.Show()
            Else
                ' The running indicator and all four player panes are hidden before an effect is
                ' chosen. A branch that skips its work because of its list check therefore leaves
                ' the players hidden.
                RunningMan.Visible = False
                cmplayer1.Visible = False
                cmplayer2.Visible = False
                cmplayer3.Visible = False
                cmplayer4.Visible = False

                Dim effect As Integer
                ' A new Random is created on every tick and takes its seed from the clock. Two
                ' ticks that fall within the same clock resolution could repeat the same effect.
                Dim radom As New Random
                ' Next(1, 13) excludes the upper bound, so effect ranges from 1 to 12, and each
                ' value has a branch below.
                effect = radom.Next(1, 13)

                If effect = 1 Then
                    Try
                        ' This runs only when local items exist and the spare layout is not
                        ' already showing. Otherwise the tick ends with every player hidden.
                        If ChordsDJList1.Items.Count > 0 AndAlso SpareTableLayout.Visible = False Then

                            ' The three Effect helpers are called before the visibility changes
                            ' below, so the layout set here is what remains after them.
                            EffectSelect()
                            EffectTable()
                            EffectPicture()

                            ' All four panes are docked Fill, but only cmplayer1 is made visible,
                            ' so it takes the whole client area.
                            cmplayer1.Dock = DockStyle.Fill
                            cmplayer1.Visible = True
                            cmplayer2.Dock = DockStyle.Fill
                            cmplayer2.Visible = False
                            cmplayer3.Dock = DockStyle.Fill
                            cmplayer3.Visible = False
                            cmplayer4.Dock = DockStyle.Fill
                            cmplayer4.Visible = False

                            SpareTableLayout.Dock = DockStyle.None
                            SpareTableLayout.Visible = False
                            MainMenuLayout.Dock = DockStyle.None
                            MainMenuLayout.Visible = False
                            ' Unlike effect 3, which is otherwise the same, this branch also shows
                            ' the web preview strip along the bottom edge.
                            WebPreviewDisplay.Dock = DockStyle.Bottom
                            WebPreviewDisplay.Visible = True
                            ' The four other timers are stopped so they cannot change the layout
                            ' while this effect is on screen.
                            Timer2.Enabled = False
                            Timer9.Enabled = False
                            Timer18.Enabled = False
                            Timer13.Enabled = False
                        End If
                    Catch
                    End Try

                ElseIf effect = 2 Then
                    ' These belong to frmMain, another form, not to this one. They are stopped
                    ' before the fade starts.
                    frmMain.Timer9.Enabled = False
                    frmMain.Timer26.Enabled = False

                    Try
                        If ChordsDJList1.Items.Count > 0 Then
                            ' This is the fade-out. The opacity steps are 0.9, 0.8 and so on down
                            ' to 0.1, which is nine steps of 100 ms, or about 0.9 s during which
                            ' the UI thread is blocked. The loop ends once i drops to 0.
                            Dim i As Integer = 90
                            Do
                                Me.Opacity = i / 100
                                ' Refresh paints at once, so each opacity step becomes visible
                                ' even though the thread then sleeps.
                                Me.Refresh()
                                Threading.Thread.Sleep(100)
                                i = i + -10
                            Loop While i >= 10

                            ' All four panes are visible and docked Fill, so they overlap. The one
                            ' on top in z-order is what the user sees.
                            cmplayer1.Dock = DockStyle.Fill
                            cmplayer1.Visible = True

                            cmplayer2.Dock = DockStyle.Fill
                            cmplayer2.Visible = True
                            cmplayer3.Dock = DockStyle.Fill
                            cmplayer3.Visible = True
                            cmplayer4.Dock = DockStyle.Fill
                            cmplayer4.Visible = True
                            SpareTableLayout.Dock = DockStyle.None
                            SpareTableLayout.Visible = False
                            MainMenuLayout.Dock = DockStyle.None
                            MainMenuLayout.Visible = False
                            WebPreviewDisplay.Dock = DockStyle.None
                            WebPreviewDisplay.Visible = False
                            ' This is the fade-in. g runs 0, 0.1, … in floating point, and 0.1
                            ' added eleven times is slightly below 1.1, so a twelfth pass still
                            ' runs. That gives about 0.6 s of 50 ms steps.
                            Dim g As Double = 0

                            Do
                                Me.Opacity = g
                                Me.Refresh()
                                Threading.Thread.Sleep(50)
                                g += 0.1
                            Loop While g <= 1.1
                            ' Form.Opacity accepts values from 0 to 1 and clamps anything larger,
                            ' so 100 leaves the form fully opaque.
                            Me.Opacity = 100

                            ' This is the only branch that turns Timer13 on. The others turn it
                            ' off.
                            Timer13.Enabled = True
                            Timer2.Enabled = False
                            Timer18.Enabled = False
                            Timer9.Enabled = False

                            ' The plain Or evaluates all three checks. If any of the user name,
                            ' the password or the stored sign-in status is empty, Timer27 is
                            ' started without contacting the server.
                            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                                Timer27.Enabled = True
                            Else
                                Dim Match As String
                                Dim DowlaodedString As String
                                ' A new WebClient is created per check. DownloadString blocks the
                                ' UI thread until the text arrives.
                                Dim client As New Net.WebClient
                                ' The expected entry is "user:password". For example, user "ana"
                                ' with password "x1" is looked for as "ana:x1".
                                Match = progressload.User.Text & ":" & progressload.Password.Text
                                DowlaodedString = client.DownloadString("https://downloads.example/permits/usersPermit.txt")
                                ' Contains does a substring test on the whole download, so the
                                ' pair can appear anywhere in the text. When the pair is found
                                ' nothing happens; when it is not, Timer27 is started. If the
                                ' download throws, the Catch below ends this branch: Timer27 is
                                ' left as it was and the CreateText15 step is skipped.
                                If DowlaodedString.Contains(Match) = True Then

                                Else
                                    Timer27.Enabled = True

                                End If
                            End If

                            ' This runs only when the Include box is checked. It then shows the
                            ' picture path and comment from CreateText15 in the UserMessage2
                            ' popup.
                            If CreateText15.Include.CheckState = CheckState.Checked Then
                                UserMessage2.CreatePictureBox1.ImageLocation = CreateText15.PictureAdd.Text
                                UserMessage2.ExtWebTimingMsg2.Text = CreateText15.CommentAdd.Text
                                UserMessage2.Show()
                            End If
                        End If
                    Catch
                    End Try

                ElseIf effect = 3 Then
                    'PICTURE
                    Try
                        ' The guard is the same as effect 1. If the spare layout is already
                        ' visible, this tick changes nothing beyond the panes hidden above.
                        If ChordsDJList1.Items.Count > 0 AndAlso SpareTableLayout.Visible = False Then

                            EffectSelect()
                            EffectTable()
                            EffectPicture()

                            ' Only cmplayer1 is shown. The web preview is not touched here, so it
                            ' keeps whatever dock and visibility it had before.
                            cmplayer1.Dock = DockStyle.Fill
                            cmplayer1.Visible = True
                            cmplayer2.Dock = DockStyle.Fill
                            cmplayer2.Visible = False
                            cmplayer3.Dock = DockStyle.Fill
                            cmplayer3.Visible = False
                            cmplayer4.Dock = DockStyle.Fill
                            cmplayer4.Visible = False
                            SpareTableLayout.Dock = DockStyle.None
                            SpareTableLayout.Visible = False
                            MainMenuLayout.Dock = DockStyle.None
                            MainMenuLayout.Visible = False
                            Timer2.Enabled = False
                            Timer9.Enabled = False
                            Timer18.Enabled = False
                            Timer13.Enabled = False

                        End If
                    Catch
                    End Try

                ElseIf effect = 4 Then
                    Try
                        ' The fade-out has no list check, so this effect runs even when only the
                        ' web list has items.
                        Dim i As Integer = 90
                        Do
                            Me.Opacity = i / 100
                            Me.Refresh()
                            Threading.Thread.Sleep(100)
                            i = i + -10
                        Loop While i >= 10

                        ' The web preview is docked Fill, but its Visible flag is not set here, so
                        ' it shows only if it was already visible.
                        WebPreviewDisplay.Dock = DockStyle.Fill
                        MainMenuLayout.Dock = DockStyle.None
                        MainMenuLayout.Visible = False
                        SpareTableLayout.Dock = DockStyle.None
                        SpareTableLayout.Visible = False
                        cmplayer1.Dock = DockStyle.None
                        cmplayer1.Visible = False
                        cmplayer2.Dock = DockStyle.None
                        cmplayer2.Visible = False
                        cmplayer3.Dock = DockStyle.None
                        cmplayer3.Visible = False
                        cmplayer4.Dock = DockStyle.None
                        cmplayer4.Visible = False
                        ' cmplayer5 is hidden in this branch only. The other branches leave it
                        ' unchanged.
                        cmplayer5.Dock = DockStyle.None
                        cmplayer5.Visible = False

                        ' The form is maximized while still at low opacity, so the resize happens
                        ' out of sight before the fade-in.
                        Me.WindowState = FormWindowState.Maximized
                        Dim k As Double = 0
                        Do
                            Me.Opacity = k
                            Me.Refresh()
                            Threading.Thread.Sleep(50)
                            k += 0.1
                        Loop While k <= 1.1
                        Me.Opacity = 100
                        Timer2.Enabled = False
                        Timer9.Enabled = False
                        Timer18.Enabled = False
                        Timer13.Enabled = False

                    Catch ex As Exception

                    End Try

                ElseIf effect = 5 Then
                    Try
                        ' This has no fade and no timer changes, so Timer2, Timer9, Timer13 and
                        ' Timer18 keep their previous state.
                        EffectSelect()
                        EffectTable()
                        EffectWebDisplayer()
                        SpareTableLayout.Dock = DockStyle.None
                        SpareTableLayout.Visible = False
                        WebPreviewDisplay.Dock = DockStyle.None
                        WebPreviewDisplay.Visible = False
                        ' The main menu fills the form, and the four Panel strips are shown around
                        ' it.
                        MainMenuLayout.Dock = DockStyle.Fill
                        MainMenuLayout.Visible = True
                        Panel1.Visible = True
                        Panel2.Visible = True
                        Panel3.Visible = True
                        Panel4.Visible = True

                    Catch ex As Exception

                    End Try

                ElseIf effect = 6 Then
                    Try
                        ' The fade-out and player hiding are the same as effect 4. In addition,
                        ' the second form CreatePic12 is set up with its own player.
                        Dim i As Integer = 90
                        Do
                            Me.Opacity = i / 100
                            Me.Refresh()
                            Threading.Thread.Sleep(100)
                            i = i + -10
                        Loop While i >= 10

                        WebPreviewDisplay.Dock = DockStyle.Fill
                        MainMenuLayout.Dock = DockStyle.None
                        MainMenuLayout.Visible = False
                        SpareTableLayout.Dock = DockStyle.None
                        SpareTableLayout.Visible = False
                        cmplayer1.Dock = DockStyle.None
                        cmplayer1.Visible = False
                        cmplayer2.Dock = DockStyle.None
                        cmplayer2.Visible = False
                        cmplayer3.Dock = DockStyle.None
                        cmplayer3.Visible = False
                        cmplayer4.Dock = DockStyle.None
                        cmplayer4.Visible = False

                        'MODULE SCREENER
                        CreatePic12.cmplayer12.Location = Me.Location
                        ' cmplayer12 is given this form's location and size before CreatePic12 is
                        ' maximized, and again after it is shown. The second pass follows
                        ' CreatePic12 becoming visible and maximized.
                        CreatePic12.cmplayer12.Size = Me.Size

                        Me.WindowState = FormWindowState.Maximized
                        ' CreatePic12 is maximized together with this form, so both cover the same
                        ' screen.
                        CreatePic12.WindowState = FormWindowState.Maximized
                        Dim k As Double = 0
                        Do
                            Me.Opacity = k
                            Me.Refresh()
                            Threading.Thread.Sleep(50)
                            k += 0.1
                        Loop While k <= 1.1
                        Me.Opacity = 100
                        ' CreatePic12 is set fully opaque in the same way, because its opacity is
                        ' clamped to 1.
                        CreatePic12.Opacity = 100
                        Timer9.Enabled = False
                        Timer13.Enabled = False
                        Timer2.Enabled = False
                        Timer18.Enabled = False

                        ' CreatePic12 is made visible only after this form has faded back in.
                        CreatePic12.Visible = True
                        CreatePic12.cmplayer12.Visible = True

                        CreatePic12.cmplayer12.Dock = DockStyle.Fill
                        CreatePic12.WindowState = FormWindowState.Maximized

                        CreatePic12.cmplayer12.Location = Me.Location
                        CreatePic12.cmplayer12.Size = Me.Size

                        ' When FrontPage is visible, focus is left alone. Otherwise this form
                        ' takes focus, and then CreateText13 takes it if its Panel1 is showing, so
                        ' CreateText13 ends up in front.
                        If FrontPage.Visible = True Then

                        Else
                            Me.Focus()
                            If CreateText13.Panel1.Visible = True Then
                                CreateText13.Focus()
                            End If
                        End If

                    Catch ex As Exception

                    End Try
                ElseIf effect = 7 Then
                    Try
                        Dim i As Integer = 90
                        Do
                            Me.Opacity = i / 100
                            Me.Refresh()
                            Threading.Thread.Sleep(100)
                            i = i + -10
                        Loop While i >= 10

                        ' This is the same as effect 6, except that the web preview is docked at
                        ' the bottom and made visible instead of filling the form.
                        WebPreviewDisplay.Dock = DockStyle.Bottom
                        WebPreviewDisplay.Visible = True
                        SpareTableLayout.Dock = DockStyle.None
                        SpareTableLayout.Visible = False
                        MainMenuLayout.Dock = DockStyle.None
                        MainMenuLayout.Visible = False
                        cmplayer1.Dock = DockStyle.None
                        cmplayer1.Visible = False
                        cmplayer2.Dock = DockStyle.None
                        cmplayer2.Visible = False
                        cmplayer3.Dock = DockStyle.None
                        cmplayer3.Visible = False
                        cmplayer4.Dock = DockStyle.None
                        cmplayer4.Visible = False

                        'MODULE SCREENER
                        CreatePic12.cmplayer12.Location = Me.Location
                        ' Location and size are copied before the maximize and again after
                        ' CreatePic12 is shown, as in effect 6.
                        CreatePic12.cmplayer12.Size = Me.Size

                        Me.WindowState = FormWindowState.Maximized
                        CreatePic12.WindowState = FormWindowState.Maximized
                        Dim k As Double = 0
                        Do
                            Me.Opacity = k
                            Me.Refresh()
                            Threading.Thread.Sleep(50)
                            k += 0.1
                        Loop While k <= 1.1
                        Me.Opacity = 100
                        CreatePic12.Opacity = 100
                        Timer9.Enabled = False
                        Timer13.Enabled = False
                        Timer2.Enabled = False
                        Timer18.Enabled = False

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

                    Catch ex As Exception

                    End Try

                ElseIf effect = 8 Then
                    'Screener
                    Try
                        ' The main menu is made visible but docked None, so it keeps its designer
                        ' size and position instead of filling the form as in effect 5.
                        EffectSelect()
                        EffectTable()
                        EffectWebDisplayer()
                        SpareTableLayout.Dock = DockStyle.None
                        SpareTableLayout.Visible = False
                        WebPreviewDisplay.Dock = DockStyle.None
                        WebPreviewDisplay.Visible = False
                        MainMenuLayout.Dock = DockStyle.None
                        MainMenuLayout.Visible = True
                        Panel1.Visible = True
                        Panel2.Visible = True
                        Panel3.Visible = True
                        Panel4.Visible = True


                        ' Local players are hidden so that CreatePic12's player is the video shown
                        ' during this effect.
                        cmplayer1.Dock = DockStyle.None
                        cmplayer1.Visible = False
                        cmplayer2.Dock = DockStyle.None
                        cmplayer2.Visible = False
                        cmplayer3.Dock = DockStyle.None
                        cmplayer3.Visible = False
                        cmplayer4.Dock = DockStyle.None
                        cmplayer4.Visible = False

                        'MODULE SCREENER
                        CreatePic12.cmplayer12.Location = Me.Location
                        CreatePic12.cmplayer12.Size = Me.Size

                        Me.WindowState = FormWindowState.Maximized
                        CreatePic12.WindowState = FormWindowState.Maximized
                        Dim k As Double = 0
                        Do
                            Me.Opacity = k
                            Me.Refresh()
                            Threading.Thread.Sleep(50)
                            k += 0.1
                        Loop While k <= 1.1
                        Me.Opacity = 100
                        CreatePic12.Opacity = 100
                        Timer9.Enabled = False
                        Timer13.Enabled = False
                        Timer2.Enabled = False
                        Timer18.Enabled = False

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

                    Catch ex As Exception

                    End Try
                ElseIf effect = 9 Then
                    ' This branch has no Try of its own, so an error here goes straight to the
                    ' outer Catch and ends the tick.
                    EffectSelect()
                    EffectTable()
                    EffectWebDisplayer()
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.None
                    WebPreviewDisplay.Visible = False
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = True
                    Panel1.Visible = True
                    Panel2.Visible = True
                    Panel3.Visible = True
                    Panel4.Visible = True
                    ' The four Panel strips become 15-pixel black borders. Effect 11 sets the same
                    ' values.
                    Panel1.Width = 15
                    Panel2.Width = 15
                    Panel3.Width = 15
                    Panel4.Width = 15
                    Panel1.BackColor = Color.Black
                    Panel2.BackColor = Color.Black
                    Panel3.BackColor = Color.Black
                    Panel4.BackColor = Color.Black

                    ' This starts this form's Timer26. Effects 2 and 10 stop frmMain's Timer26,
                    ' which is a separate timer.
                    Timer26.Enabled = True

                    'MODULE SCREENER
                    CreatePic12.Visible = True
                    ' CreatePic12 is shown here without any fade, and this form is not maximized
                    ' in this branch.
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

                ElseIf effect = 10 Then
                    ' frmMain's timers are stopped before the list check, so they stay off even
                    ' when the list is empty and nothing else changes.
                    frmMain.Timer9.Enabled = False
                    frmMain.Timer26.Enabled = False

                    'PANAROMA GREAT
                    Try
                        Try
                            ' This requires local items. The inner Try catches first, so the outer
                            ' Try only wraps that inner handler.
                            If ChordsDJList1.Items.Count > 0 Then
                                EffectSelect()
                                EffectTable()
                                EffectWebDisplayer()
                                SpareTableLayout.Dock = DockStyle.None
                                SpareTableLayout.Visible = False
                                WebPreviewDisplay.Dock = DockStyle.None
                                WebPreviewDisplay.Visible = True
                                ' The extra table panel and the rolling text are hidden to leave
                                ' room for the three docked players.
                                TableLayoutPanel6.Visible = False
                                RollingText.Visible = False

                                MainMenuLayout.Dock = DockStyle.None
                                MainMenuLayout.Visible = False

                                ' Three panes are shown, docked Top, Bottom and Left, with
                                ' cmplayer1 hidden. The docking is applied in z-order, so the
                                ' space each pane gets depends on that order.
                                cmplayer1.Dock = DockStyle.None
                                cmplayer1.Visible = False
                                cmplayer2.Dock = DockStyle.Top
                                cmplayer2.Visible = True
                                cmplayer3.Dock = DockStyle.Bottom
                                cmplayer3.Visible = True
                                cmplayer4.Dock = DockStyle.Left
                                cmplayer4.Visible = True

                                'MODULE SCREENER
                                CreatePic12.cmplayer12.Location = Me.Location
                                CreatePic12.cmplayer12.Size = Me.Size

                                Me.WindowState = FormWindowState.Maximized
                                CreatePic12.WindowState = FormWindowState.Maximized
                                Dim k As Double = 0
                                Do
                                    Me.Opacity = k
                                    Me.Refresh()
                                    Threading.Thread.Sleep(50)
                                    k += 0.1
                                Loop While k <= 1.1
                                Me.Opacity = 100
                                CreatePic12.Opacity = 100
                                Timer9.Enabled = False
                                Timer13.Enabled = False
                                Timer2.Enabled = False
                                Timer18.Enabled = False

                                ' This is the same sign-in check as effect 2. If the download
                                ' throws, the inner Catch skips showing CreatePic12 and changing
                                ' focus.
                                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                                    Timer27.Enabled = True
                                Else
                                    Dim Match As String
                                    Dim DowlaodedString As String
                                    Dim client As New Net.WebClient
                                    Match = progressload.User.Text & ":" & progressload.Password.Text
                                    DowlaodedString = client.DownloadString("https://downloads.example/permits/usersPermit.txt")
                                    If DowlaodedString.Contains(Match) = True Then

                                    Else
                                        Timer27.Enabled = True
                                    End If
                                End If

                                ' CreatePic12 is shown only after the sign-in check has finished
                                ' without an exception.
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
                        End Try
                    Catch ex As Exception
                    End Try

                ElseIf effect = 11 Then
                    'SLIDE HORIZONTAL e VERTICAL
                    EffectSelect()
                    ' This is the same as effect 9, except the web preview stays visible and the
                    ' main menu is hidden.
                    EffectTable()
                    EffectWebDisplayer()
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.None
                    WebPreviewDisplay.Visible = True
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = False
                    Panel1.Visible = True
                    Panel2.Visible = True
                    Panel3.Visible = True
                    Panel4.Visible = True
                    ' These are 15-pixel black borders, with Timer26 started below as in effect 9.
                    Panel1.Width = 15
                    Panel2.Width = 15
                    Panel3.Width = 15
                    Panel4.Width = 15
                    Panel1.BackColor = Color.Black
                    Panel2.BackColor = Color.Black
                    Panel3.BackColor = Color.Black
                    Panel4.BackColor = Color.Black

                    ' This form's Timer26 is started, as in effect 9.
                    Timer26.Enabled = True

                    'MODULE SCREENER
                    CreatePic12.Visible = True
                    ' CreatePic12 is shown with no fade, and this branch has no Try, so any error
                    ' ends the tick through the outer Catch.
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

                ElseIf effect = 12 Then
                    ' This effect uses only CreateText13: it shows that form with an AntiqueWhite
                    ' frame and starts Timer21.
                    Try
                        CreateText13.Show()
                        CreateText13.CreatePictureBox1.Visible = True
                        ' The image path is the currently selected item of ListBox31.
                        ' ImageLocation loads from that path or URL when it is set.
                        CreateText13.CreatePictureBox1.ImageLocation = ListBox31.SelectedItem
                        CreateText13.Panel1.Visible = True
                        CreateText13.Panel2.Visible = True
                        CreateText13.Panel3.Visible = True
                        CreateText13.Panel4.Visible = True
                        CreateText13.Panel1.BackColor = Color.AntiqueWhite
                        CreateText13.Panel2.BackColor = Color.AntiqueWhite
                        CreateText13.Panel3.BackColor = Color.AntiqueWhite
                        CreateText13.Panel4.BackColor = Color.AntiqueWhite
                        Timer21.Enabled = True
                        ' AllowTransparency is turned off on CreateText13, so that form is drawn
                        ' without layered-window transparency.
                        CreateText13.AllowTransparency = False
                        Timer9.Enabled = False
                        Timer13.Enabled = False
                        Timer2.Enabled = False
                        Timer18.Enabled = False

                        ' This is the third copy of the sign-in check, with the same outcomes:
                        ' Timer27 starts when the data is empty or the pair is missing, and a
                        ' download error skips the focus step below.
                        If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                            Timer27.Enabled = True
                        Else
                            Dim Match As String
                            Dim DowlaodedString As String
                            Dim client As New Net.WebClient
                            Match = progressload.User.Text & ":" & progressload.Password.Text
                            DowlaodedString = client.DownloadString("https://downloads.example/permits/usersPermit.txt")
                            If DowlaodedString.Contains(Match) = True Then

                            Else
                                Timer27.Enabled = True
                            End If
                        End If

                        ' Focus goes to CreateText13 only when its Panel1 is showing, which was
                        ' set just above unless an exception intervened.
                        If CreateText13.Panel1.Visible = True Then
                            CreateText13.Focus()
                        End If

                    Catch ex As Exception
                    End Try

                End If
            End If
        Catch
        End Try
    End Sub


End Class
