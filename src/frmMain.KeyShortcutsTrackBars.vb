Option Compare Text

Imports AxWMPLib
Imports System.Net.TcpClient
Imports System.Net.Dns
Imports System.Drawing.Text
Imports System.Net
Imports WMPLib

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles every keyboard shortcut on this form through independent If blocks, each checking
    ''' Ctrl and one key code, so a single key event runs at most one action. The outer Try swallows
    ''' any failure, so a shortcut that throws does nothing visible.
    ''' </summary>
    Private Sub frmMain_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Ctrl+C starts the scene in CreatePic5 and CreatePic12, choosing between the web list
            ' and the local list as its source.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.C Then

                Try
                    CreatePic5.TabControl1.SelectedIndex = 0

                    ' All five players are undocked and hidden first, so each branch below only
                    ' has to re-dock the ones it uses. When both lists are empty, they stay hidden
                    ' and only the message appears.
                    CreatePic5.cmplayer1.Dock = DockStyle.None
                    CreatePic5.cmplayer1.Visible = False
                    CreatePic5.cmplayer2.Dock = DockStyle.None
                    CreatePic5.cmplayer2.Visible = False
                    CreatePic5.cmplayer3.Dock = DockStyle.None
                    CreatePic5.cmplayer3.Visible = False
                    CreatePic5.cmplayer4.Dock = DockStyle.None
                    CreatePic5.cmplayer4.Visible = False
                    CreatePic5.cmplayer5.Dock = DockStyle.None
                    CreatePic5.cmplayer5.Visible = False

                    Try

                        ' The web branch runs only when the local list is empty and the web list
                        ' is not. A non-empty local list always takes the next branch, whatever
                        ' the web list holds. `And` evaluates both counts.
                        If CreatePic5.ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count > 0 Then
                            CreatePic5.EffectSelect()
                            CreatePic5.EffectTable()
                            CreatePic5.EffectWebDisplayer()

                            ' Fades out in nine steps, 0.9 down to 0.1, with a 50 ms sleep after
                            ' each one. This blocks the UI thread for about 450 ms, and Refresh
                            ' forces each step to paint.
                            For i As Integer = 90 To 10 Step -10

                                CreatePic5.Opacity = i / 100
                                CreatePic5.Refresh()
                                Threading.Thread.Sleep(50)

                            Next

                            ' The spare and menu layouts are undocked and hidden, and the web
                            ' preview is shown undocked, so only the players docked below fill the
                            ' form.
                            CreatePic5.SpareTableLayout.Dock = DockStyle.None
                            CreatePic5.SpareTableLayout.Visible = False

                            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
                            CreatePic5.WebPreviewDisplay.Visible = True

                            CreatePic5.TableLayoutPanel6.Visible = False
                            CreatePic5.RollingText.Visible = False

                            CreatePic5.MainMenuLayout.Dock = DockStyle.None
                            CreatePic5.MainMenuLayout.Visible = False

                            ' cmplayer1 stays hidden here. cmplayer2, 3 and 4 are docked to the
                            ' top, bottom and left edges around the undocked preview.
                            CreatePic5.cmplayer1.Dock = DockStyle.None
                            CreatePic5.cmplayer1.Visible = False
                            CreatePic5.cmplayer2.Dock = DockStyle.Top
                            CreatePic5.cmplayer2.Visible = True
                            CreatePic5.cmplayer3.Dock = DockStyle.Bottom
                            CreatePic5.cmplayer3.Visible = True
                            CreatePic5.cmplayer4.Dock = DockStyle.Left
                            CreatePic5.cmplayer4.Visible = True

                            ' The Double loop counter accumulates 0.1 steps, so the last values
                            ' run a little past 1. The Form.Opacity setter clamps anything above 1
                            ' to fully opaque.
                            For i As Double = 0 To 1.1 Step 0.1

                                CreatePic5.Opacity = i
                                CreatePic5.Refresh()
                                Threading.Thread.Sleep(50)

                            Next

                            ' Form.Opacity clamps 100 to 1.0, so this leaves both forms fully
                            ' opaque after the fade.
                            CreatePic5.Opacity = 100
                            CreatePic12.Opacity = 100

                            ' Both scene branches stop this same set of five timers. The branches
                            ' differ only in the condition that enables Timer27.
                            CreatePic5.Timer9.Enabled = False
                            CreatePic5.Timer13.Enabled = False
                            CreatePic5.Timer2.Enabled = False
                            CreatePic5.Timer18.Enabled = False
                            CreatePic5.Timer11.Enabled = False

                            ' Under Option Compare Text this comparison ignores case, so "active"
                            ' also enables Timer27.
                            If My.Settings.TempVideos = "Active" Then

                                CreatePic5.Timer27.Enabled = True

                            End If

                            ' CreatePic12 is shown with its player filling the maximized form.
                            ' CreatePic5 then takes focus, and focus comes back to this form only
                            ' while Panel1 is visible.
                            CreatePic12.Visible = True

                            CreatePic12.cmplayer12.Visible = True
                            CreatePic12.cmplayer12.Dock = DockStyle.Fill
                            CreatePic12.WindowState = FormWindowState.Maximized
                            CreatePic12.cmplayer12.Location = Me.Location
                            CreatePic12.cmplayer12.Size = Me.Size

                            CreatePic5.Focus()

                            If Panel1.Visible = True Then

                                Me.Focus()

                            End If
                        ElseIf CreatePic5.ChordsDJList1.Items.Count > 0 Then

                            ' The local-list branch repeats the web branch, with two differences:
                            ' it maximizes both forms before the fade-in, and it decides Timer27
                            ' by a credential lookup instead of the TempVideos setting.
                            CreatePic5.EffectSelect()
                            CreatePic5.EffectTable()
                            CreatePic5.EffectWebDisplayer()

                            For i As Integer = 90 To 10 Step -10

                                CreatePic5.Opacity = i / 100
                                CreatePic5.Refresh()
                                Threading.Thread.Sleep(50)

                            Next

                            CreatePic5.SpareTableLayout.Dock = DockStyle.None
                            CreatePic5.SpareTableLayout.Visible = False

                            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
                            CreatePic5.WebPreviewDisplay.Visible = True

                            CreatePic5.TableLayoutPanel6.Visible = False
                            CreatePic5.RollingText.Visible = False

                            CreatePic5.MainMenuLayout.Dock = DockStyle.None
                            CreatePic5.MainMenuLayout.Visible = False

                            CreatePic5.cmplayer1.Dock = DockStyle.None
                            CreatePic5.cmplayer1.Visible = False
                            CreatePic5.cmplayer2.Dock = DockStyle.Top
                            CreatePic5.cmplayer2.Visible = True
                            CreatePic5.cmplayer3.Dock = DockStyle.Bottom
                            CreatePic5.cmplayer3.Visible = True
                            CreatePic5.cmplayer4.Dock = DockStyle.Left
                            CreatePic5.cmplayer4.Visible = True

                            CreatePic12.cmplayer12.Location = Me.Location
                            CreatePic12.cmplayer12.Size = Me.Size
                            CreatePic5.WindowState = FormWindowState.Maximized

                            CreatePic12.WindowState = FormWindowState.Maximized

                            For i As Double = 0 To 1.1 Step 0.1

                                CreatePic5.Opacity = i
                                CreatePic5.Refresh()
                                Threading.Thread.Sleep(50)

                            Next

                            CreatePic5.Opacity = 100
                            CreatePic12.Opacity = 100

                            CreatePic5.Timer9.Enabled = False
                            CreatePic5.Timer13.Enabled = False
                            CreatePic5.Timer2.Enabled = False
                            CreatePic5.Timer18.Enabled = False
                            CreatePic5.Timer11.Enabled = False

                            ' `Or` evaluates all three tests. Timer27 is enabled if the user box,
                            ' the password box or the SignStatus setting is empty. In VB a Nothing
                            ' string also equals "".
                            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then

                                CreatePic5.Timer27.Enabled = True

                            Else

                                Dim SignStatus As String

                                ' The pair is built as "user:password". For example, user "ana"
                                ' and password "x1" give "ana:x1", which is then searched for in
                                ' the downloaded text.
                                Dim Keynet1 As New WebClient
                                SignStatus = progressload.User.Text + ":" + progressload.Password.Text

                                ' DownloadString blocks until the whole text arrives. If it
                                ' throws, control jumps to the Catch, so the code that shows
                                ' CreatePic12 below never runs.
                                Dim Signin As String = Keynet1.DownloadString("https://downloads.example/permits/usersPermit.txt")

                                ' String.Contains is an ordinal, case-sensitive substring test
                                ' that Option Compare Text does not change. A matching pair leaves
                                ' Timer27 off, and a missing pair turns it on.
                                If Signin.Contains(SignStatus) Then

                                Else

                                    CreatePic5.Timer27.Enabled = True

                                End If

                            End If

                            CreatePic12.Visible = True

                            CreatePic12.cmplayer12.Visible = True
                            CreatePic12.cmplayer12.Dock = DockStyle.Fill
                            CreatePic12.WindowState = FormWindowState.Maximized
                            CreatePic12.cmplayer12.Location = Me.Location
                            CreatePic12.cmplayer12.Size = Me.Size

                            CreatePic5.Focus()

                            If Panel1.Visible = True Then

                                Me.Focus()

                            End If
                        Else
                            ' Reached only when both the local list and the web list are empty.
                            ' The bilingual notice is shown and no form layout changes.
                            UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." & vbCr & "Añadir Selecciones de Música o Videos a su carpeta de Música."
                            UserMessage2.Show()
                        End If
                    Catch ex As Exception


                    End Try
                Catch ex As Exception


                End Try

            End If

            ' Ctrl+A switches CreatePic5 to picture mode. The main menu layout fills the form and
            ' the three picture boxes load the paths selected in their matching list boxes.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.A Then

                Try

                    CreatePic5.EffectSelect()
                    CreatePic5.EffectTable()
                    CreatePic5.EffectPicture()

                    CreatePic5.MainMenuLayout.Dock = DockStyle.Fill
                    CreatePic5.MainMenuLayout.Visible = True
                    CreatePic5.SpareTableLayout.Dock = DockStyle.None
                    CreatePic5.SpareTableLayout.Visible = False
                    ' With nothing selected in a list box, SelectedItem is Nothing and that
                    ' picture box gets no location.
                    CreatePic5.CreatePictureBox1.ImageLocation = CreatePic5.ListBox31.SelectedItem
                    CreatePic5.SplitPictureBox2.ImageLocation = CreatePic5.ListBox32.SelectedItem
                    CreatePic5.SplitPictureBox3.ImageLocation = CreatePic5.ListBox33.SelectedItem
                Catch ex As Exception

                End Try

            End If

            ' Ctrl+N moves to another item. It picks the web list or the local list by the same
            ' rule as Ctrl+C, then calls SceneNextSelection.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.N Then

                Try

                    If PlayerControl.ChordsDJWeb.Items.Count > 0 And CreatePic5.ChordsDJList1.Items.Count <= 0 Then


                        ' A random pick is made only when there are at least two items. With one
                        ' item, the current selection is played as it stands.
                        If PlayerControl.ChordsDJWeb.Items.Count > 1 Then

                            Dim DisplayConnection As Integer
                            DisplayConnection = PlayerControl.ChordsDJWeb.SelectedIndex

                            Dim Shuffle As New Random
                            Dim GetItem As String

                            Try

                                Dim ProfilesNumbers As Integer = PlayerControl.ChordsDJWeb.Items.Count

                                ' Random.Next excludes its upper bound, so this yields 1 to Count.
                                ' The Integer is stored as text in GetItem and shown in
                                ' WebJukeRan.
                                GetItem = Shuffle.Next(1, ProfilesNumbers + 1)

                                PlayerControl.WebJukeRan.Text = GetItem

                                Dim GetItemIndex As Integer

                                ' Parsing the label text back and subtracting 1 turns the pick
                                ' into a zero-based index. For example, with 5 items a pick of 5
                                ' selects index 4.
                                GetItemIndex = CInt(PlayerControl.WebJukeRan.Text) - 1
                                PlayerControl.ChordsDJWeb.SelectedIndex = GetItemIndex

                            Catch ex As Exception

                            End Try

                            ' Selecting first and then assigning SelectedItem means CreatePic12
                            ' plays the item just chosen. The inner Catch still lets this run if
                            ' the pick failed.
                            CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()


                        Else
                            CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()
                        End If

                    Else

                        ' This branch also runs when both lists are empty. SelectedItem is then
                        ' Nothing, and any exception is caught silently.
                        If CreatePic5.ChordsDJList1.Items.Count > 1 Then

                            Try
                                Dim Dialnum As New Random
                                Dim MusicNums As Integer = CreatePic5.ChordsDJList1.Items.Count

                                ' Same 1-to-Count pick as the web branch, passed through the
                                ' randomnum text box. For example, 3 items give a value from 1 to
                                ' 3, which becomes index 0 to 2.
                                CreatePic5.randomnum.Text = Dialnum.Next(1, MusicNums + 1)
                                CreatePic5.ChordsDJList1.SelectedIndex = CInt(CreatePic5.randomnum.Text) - 1

                                ' The local item goes to both cmplayer1 and cmplayer12, so both
                                ' forms play the same selection.
                                CreatePic5.cmplayer1.URL = CreatePic5.ChordsDJList1.SelectedItem
                                CreatePic12.cmplayer12.URL = CreatePic5.ChordsDJList1.SelectedItem
                                CreatePic5.cmplayer1.Update()
                                CreatePic12.cmplayer12.Update()
                                CreatePic5.SceneNextSelection()
                            Catch ex As Exception

                            End Try

                        Else
                            Try
                                CreatePic5.cmplayer1.URL = CreatePic5.ChordsDJList1.SelectedItem
                                CreatePic12.cmplayer12.URL = CreatePic5.ChordsDJList1.SelectedItem

                                CreatePic5.cmplayer1.Update()
                                CreatePic12.cmplayer12.Update()
                                CreatePic5.SceneNextSelection()
                            Catch ex As Exception

                            End Try


                        End If

                    End If

                Catch ex As Exception

                End Try

            End If

            ' End stops the process at once. Form closing events and the Catch below do not run.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.Q Then
                Try

                    End

                Catch ex As Exception

                End Try

            End If

            ' Ctrl+E and a plain Escape both call the same exit routine on CreatePic5. Escape is
            ' tested without the Ctrl check.
            If My.Computer.Keyboard.CtrlKeyDown AndAlso e.KeyCode = Keys.E Then
                CreatePic5.EscapeRoutine()

            End If

            If e.KeyCode = Keys.Escape Then

                CreatePic5.EscapeRoutine()


            End If

        Catch ex As Exception


        End Try



    End Sub

    ''' <summary>
    ''' Opens the fixed address through the shell's default handler. This handler and the three
    ''' PictureBox handlers below do the same thing, and each swallows any failure.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

        Try

            Process.Start("http://www.vendor.example")

        Catch ex As Exception


        End Try

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

        Try

            Process.Start("http://www.vendor.example")

        Catch ex As Exception


        End Try

    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Try

            Process.Start("http://www.vendor.example")

        Catch ex As Exception


        End Try

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        Try

            Process.Start("http://www.vendor.example")

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' The label shows Value+1 between the ends, and the ends are pinned, so it reads "100%" at
    ''' Maximum and "0%" at Minimum rather than running one past.
    ''' </summary>
    Private Sub PlayerTrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerTrackBar.Scroll
        Try
            If PlayerTrackBar.Value = PlayerTrackBar.Maximum Then
                PlayerVolume.Text = "100%"
            ElseIf PlayerTrackBar.Value = PlayerTrackBar.Minimum Then
                PlayerVolume.Text = "0%"
            Else
                ' `+` binds tighter than `&`, so the sum happens before concatenation. For
                ' example, Value 49 shows "50%" while the player below is set to 49.
                PlayerVolume.Text = PlayerTrackBar.Value + 1 & "%"
            End If

            ' Volume goes to cmplayer1 when the local list has items, otherwise to cmplayer12 when
            ' the web list has items. With both lists empty no player changes, but SoundOff is
            ' still cleared.
            If CreatePic5.ChordsDJList1.Items.Count > 0 Then

                CreatePic5.cmplayer1.settings.volume = PlayerTrackBar.Value
            ElseIf PlayerControl.ChordsDJWeb.Items.Count > 0 Then

                CreatePic12.cmplayer12.settings.volume = PlayerTrackBar.Value

            End If

            ' Clearing SoundOff and saving runs on every scroll event, so each step of a drag
            ' writes the settings.
            My.Settings.SoundOff = ""
            My.Settings.Save()

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Same label mapping as PlayerTrackBar, but the value always goes to cmplayer2, whichever list
    ''' holds items.
    ''' </summary>
    Private Sub PlayerTrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerTrackBar2.Scroll
        Try

            If PlayerTrackBar2.Value = PlayerTrackBar2.Maximum Then
                PlayerVolume2.Text = "100%"
            ElseIf PlayerTrackBar2.Value = PlayerTrackBar2.Minimum Then
                PlayerVolume2.Text = "0%"
            Else
                PlayerVolume2.Text = PlayerTrackBar2.Value + 1 & "%"
            End If

            CreatePic5.cmplayer2.settings.volume = PlayerTrackBar2.Value

            My.Settings.SoundOff = ""
            My.Settings.Save()

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Same mapping as above, applied to cmplayer3.
    ''' </summary>
    Private Sub PlayerTrackBar3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerTrackBar3.Scroll
        Try

            If PlayerTrackBar3.Value = PlayerTrackBar3.Maximum Then
                PlayerVolume3.Text = "100%"
            ElseIf PlayerTrackBar3.Value = PlayerTrackBar3.Minimum Then
                PlayerVolume3.Text = "0%"
            Else
                PlayerVolume3.Text = PlayerTrackBar3.Value + 1 & "%"
            End If

            CreatePic5.cmplayer3.settings.volume = PlayerTrackBar3.Value

            My.Settings.SoundOff = ""
            My.Settings.Save()

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Same mapping as above, applied to cmplayer4.
    ''' </summary>
    Private Sub PlayerTrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayerTrackBar4.Scroll
        Try

            If PlayerTrackBar4.Value = PlayerTrackBar4.Maximum Then
                PlayerVolume4.Text = "100%"
            ElseIf PlayerTrackBar4.Value = PlayerTrackBar4.Minimum Then
                PlayerVolume4.Text = "0%"
            Else
                PlayerVolume4.Text = PlayerTrackBar4.Value + 1 & "%"
            End If

            CreatePic5.cmplayer4.settings.volume = PlayerTrackBar4.Value

            My.Settings.SoundOff = ""
            My.Settings.Save()

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' The opacity bar is inverted: sliding toward Maximum makes CreatePic5 more transparent. The
    ''' label shows the transparency percentage, and the opacity below is derived separately.
    ''' </summary>
    Private Sub TrackBar4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPic5OpaTrackBar.Scroll
        Try
            If CPic5OpaTrackBar.Value = CPic5OpaTrackBar.Maximum Then
                LabelOpacity.Text = "0%"
            ElseIf CPic5OpaTrackBar.Value = CPic5OpaTrackBar.Minimum Then
                LabelOpacity.Text = "100%"
            Else
                ' Between the ends, the label shows Maximum minus Value plus 1. For example,
                ' Maximum 100 and Value 30 give "71%".
                LabelOpacity.Text = ((CPic5OpaTrackBar.Maximum - CPic5OpaTrackBar.Value) + 1) & "%"

            End If

            ' Val turns the integer into a Double before the division. With Maximum 100, Value 100
            ' gives 0.01, so the form stays faintly visible while the label reads "0%". Value 0
            ' gives 1.01, which Form.Opacity clamps to 1.
            CreatePic5.Opacity = Val(CPic5OpaTrackBar.Maximum - CPic5OpaTrackBar.Value + 1) / 100

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Same inverted mapping as the CreatePic5 bar, applied to CreatePic12.
    ''' </summary>
    Private Sub MainTrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CPic12OpaTrackBar.Scroll
        Try
            If CPic12OpaTrackBar.Value = CPic12OpaTrackBar.Maximum Then
                LabelOpacity2.Text = "0%"
            ElseIf CPic12OpaTrackBar.Value = CPic12OpaTrackBar.Minimum Then
                LabelOpacity2.Text = "100%"
            Else
                LabelOpacity2.Text = ((CPic12OpaTrackBar.Maximum - CPic12OpaTrackBar.Value) + 1) & "%"

            End If

            ' As above, with Maximum 100 the result runs from 0.01 to 1.01, and Form.Opacity
            ' clamps the top value to fully opaque.
            CreatePic12.Opacity = Val(CPic12OpaTrackBar.Maximum - CPic12OpaTrackBar.Value + 1) / 100

        Catch ex As Exception


        End Try
    End Sub

End Class
