' Part of the CreatePic5 form that switches among its embedded Windows Media Player controls,
' cmplayer1 to cmplayer5, and the player on CreatePic12. Timer12, Timer14 and Timer15 each watch
' one player and, once it reports stopped, pick a random entry from the matching ChordsDJList,
' load it and call SceneNextSelection. Timer13 brings a random player to the front by docking it
' to fill and hiding the others and the menu layouts. The ActivateCurrentVideo click chooses
' between the local list and the web list, fades the form out and back in around the swap, and
' turns off the rotation timers. Hover handlers pause Timer6, and dragging WebPreviewDisplay moves
' this form and CreatePic12 together.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.Windows.Forms
Imports System.Drawing.Image
Imports System.Drawing

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds Timer12's 1-based random draw as text, which Timer12 reads back to set ChordsDJList2's
    ''' index.
    ''' </summary>
    Friend WithEvents Label10 As System.Windows.Forms.Label

    ''' <summary>
    ''' Timer6 is paused while the pointer rests on Maxi and resumed by the MouseLeave handler
    ''' below, so each hover handler must stay paired with its leave handler.
    ''' </summary>
    Private Sub Maxi_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Maxi.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Maxi_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Maxi.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pause and resume of Timer6 as for Maxi, applied to the Mini control.
    ''' </summary>
    Private Sub Mini_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mini.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Mini_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mini.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Auto-advance for cmplayer2. Nothing happens while it is playing or paused; only the stopped
    ''' state triggers a new random pick from ChordsDJList2, so a finished track is replaced on a
    ''' later tick.
    ''' </summary>
    Private Sub Timer12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer12.Tick
        Try
            Dim UserCurrentSelectionT12T As Integer

            ' With no media on cmplayer2 the duration stays 0 and the tick goes on.
            Dim CurrentSelectionTotalT12T As Integer
            If cmplayer2.currentMedia IsNot Nothing Then CurrentSelectionTotalT12T = cmplayer2.currentMedia.duration
            UserCurrentSelectionT12T = cmplayer2.Ctlcontrols.currentPosition
            ' Any failure in the selection or load stops here, so the exception goes no further
            ' and the timer keeps ticking.
            Try
                Dim Seltimer12T As Integer = ChordsDJList2.SelectedIndex
                If cmplayer2.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    Seltimer12T = ChordsDJList2.SelectedIndex
                    Dim rnum12 As New Random
                    ' With an empty list the draw is 1, setting index 0 throws, and this Catch
                    ' leaves the selection as it was before the URL line runs.
                    Try
                        Dim TimerSelList As Integer = (ChordsDJList2.Items.Count)
                        ' Random.Next excludes its upper bound, so Next(1, Count + 1) yields 1 to
                        ' Count. With 5 items the draw is 1 to 5 and the index set below is 0 to
                        ' 4. The label text is turned back into a number when 1 is subtracted,
                        ' which Option Strict Off allows.
                        Label10.Text = rnum12.Next(1, TimerSelList + 1)
                        ChordsDJList2.SelectedIndex = (Label10.Text - 1)
                    Catch ex As Exception
                    End Try

                    ' The selected item becomes the media URL through late binding, so list
                    ' entries must be paths or URLs the player can open. SceneNextSelection runs
                    ' only after the new source is set.
                    cmplayer2.URL() = ChordsDJList2.SelectedItem
                    cmplayer2.Update()
                    Call SceneNextSelection()
                Else
                End If
            Catch
            End Try
        Catch

        End Try

    End Sub


    Public Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick

        Try
            Dim rnum13 As New Random
            Dim Random13 As Integer
            ' Random.Next(1, 5) draws 1 to 4. The matching player is docked to fill and shown
            ' while the other four players, MainMenuLayout and SpareTableLayout are undocked and
            ' hidden, so a draw of 3, for example, leaves only cmplayer3 on screen.
            Random13 = rnum13.Next(1, 5)

            If Random13 = 1 Then
                cmplayer1.Dock = DockStyle.Fill
                cmplayer1.Visible = True
                cmplayer2.Dock = DockStyle.None
                cmplayer2.Visible = False
                cmplayer3.Dock = DockStyle.None
                cmplayer3.Visible = False
                cmplayer4.Dock = DockStyle.None
                cmplayer4.Visible = False
                cmplayer5.Dock = DockStyle.None
                cmplayer5.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = False
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
            End If

            If Random13 = 2 Then
                cmplayer2.Dock = DockStyle.Fill
                cmplayer2.Visible = True
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer3.Dock = DockStyle.None
                cmplayer3.Visible = False
                cmplayer4.Dock = DockStyle.None
                cmplayer4.Visible = False
                cmplayer5.Dock = DockStyle.None
                cmplayer5.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = False
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
            End If
            If Random13 = 3 Then
                cmplayer3.Dock = DockStyle.Fill
                cmplayer3.Visible = True
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer2.Dock = DockStyle.None
                cmplayer2.Visible = False
                cmplayer4.Dock = DockStyle.None
                cmplayer4.Visible = False
                cmplayer5.Dock = DockStyle.None
                cmplayer5.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = False
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
            End If

            If Random13 = 4 Then
                cmplayer4.Dock = DockStyle.Fill
                cmplayer4.Visible = True
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False
                cmplayer2.Dock = DockStyle.None
                cmplayer2.Visible = False
                cmplayer3.Dock = DockStyle.None
                cmplayer3.Visible = False
                cmplayer5.Dock = DockStyle.None
                cmplayer5.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = False
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
            End If

            If Random13 = 5 Then
                cmplayer1.Dock = DockStyle.Fill
                cmplayer1.Visible = True
                cmplayer2.Dock = DockStyle.None
                cmplayer2.Visible = False
                cmplayer3.Dock = DockStyle.None
                cmplayer3.Visible = False
                cmplayer4.Dock = DockStyle.None
                cmplayer4.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = False
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmplayer2_PlayStateChange(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_PlayStateChangeEvent) Handles cmplayer2.PlayStateChange

    End Sub

    ''' <summary>
    ''' Three cases are tested in order: the web list has items while ChordsDJList1 is empty,
    ''' ChordsDJList1 has items, or both are empty. When both lists have items the second case wins,
    ''' because the first requires ChordsDJList1 to be empty.
    ''' </summary>
    Private Sub CreatePictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateCurrentVideo.Click

        Try
            ' Cursor.Position uses screen coordinates, so the pointer is moved near the top-left
            ' corner of the screen, not of this form.
            TabControl1.SelectedIndex = 0

            Dim TimerMousePointerX5, TimerMousePointerY5 As Integer
            TimerMousePointerX5 = 10
            TimerMousePointerY5 = 10
            Dim FadingPointer5 As New System.Drawing.Point(TimerMousePointerX5, TimerMousePointerY5)
            System.Windows.Forms.Cursor.Position = FadingPointer5

            ' And, unlike AndAlso, evaluates both counts every time. The web list read here lives
            ' on PlayerControl, not on this form.
            If (DordaRix.PlayerControl.ChordsDJWeb.Items.Count > 0) And (ChordsDJList1.Items.Count <= 0) Then

                Dim i As Integer
                ' Fades out in nine steps from 0.9 down to 0.1, sleeping 100 ms each. The UI
                ' thread is blocked for about 0.9 s, so Refresh is needed to repaint each step
                ' while no messages are processed.
                For i = 90 To 10 Step -10
                    Me.Opacity = (i / 100)
                    Me.Refresh()
                    System.Threading.Thread.Sleep(100)   'wait 1/10 of a second
                Next

                ' CreatePic12's player takes this form's location and size so it sits where this
                ' form is. The WebPreviewDisplay drag handler keeps the two forms aligned
                ' afterwards.
                DordaRix.CreatePic12.Visible = True
                DordaRix.CreatePic12.cmplayer12.Visible = True
                DordaRix.CreatePic12.cmplayer12.Dock = DockStyle.Fill
                DordaRix.CreatePic12.cmplayer12.Location = Me.Location
                DordaRix.CreatePic12.cmplayer12.Size = Me.Size

                ' Every local player, both layouts and WebPreviewDisplay are hidden so only
                ' CreatePic12's player remains in view.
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
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = False
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False

                Dim cntr As Double
                ' Fades back in from 0 in steps of 0.1 with 50 ms pauses. The floating-point
                ' counter may end near 1.0 or 1.1, and a form's Opacity is limited to the 0 to 1
                ' range.
                For cntr = 0 To 1.1 Step 0.1
                    Me.Opacity = cntr
                    Me.Refresh()
                    System.Threading.Thread.Sleep(50)
                Next

                ' Opacity above 1 is treated as fully opaque, so 100 pins both forms to full
                ' opacity whatever value the loop ended on.
                Me.Opacity = 100
                DordaRix.CreatePic12.Opacity = 100

                ' Nothing converts to False for a Boolean, so these lines stop Timer2, Timer9,
                ' Timer13, Timer11 and Timer18. This includes Timer13's random player rotation.
                Timer2.Enabled = Nothing
                Timer9.Enabled = Nothing
                Timer13.Enabled = Nothing
                Timer11.Enabled = Nothing
                Timer18.Enabled = Nothing

                ' When CreateText15's Include box is checked, its picture path and comment text
                ' are copied into UserMessage2 before that form is shown.
                If DordaRix.CreateText15.Include.CheckState = CheckState.Checked Then
                    DordaRix.UserMessage2.CreatePictureBox1.ImageLocation = DordaRix.CreateText15.PictureAdd.Text
                    DordaRix.UserMessage2.ExtWebTimingMsg2.Text = DordaRix.CreateText15.CommentAdd.Text
                    DordaRix.UserMessage2.Show()
                End If


                ' Focus moves only when FrontPage is hidden. This form takes focus first, and
                ' CreateText13 takes it over when its Panel1 is visible.
                If DordaRix.FrontPage.Visible Then
                Else
                    Me.Focus()
                    If DordaRix.CreateText13.Panel1.Visible Then
                        DordaRix.CreateText13.Focus()
                    Else
                    End If


                End If
                Exit Sub
            ElseIf ChordsDJList1.Items.Count > 0 Then

                ' The swap to cmplayer1 happens only while SpareTableLayout is hidden. If it is
                ' visible, this click does nothing further.
                If SpareTableLayout.Visible = False Then

                    Dim i As Integer
                    For i = 90 To 10 Step -10
                        Me.Opacity = (i / 100)
                        Me.Refresh()
                        System.Threading.Thread.Sleep(100)   'wait 1/10 of a second
                    Next


                    ' Same sequence as the web branch, except that cmplayer1 fills the form and
                    ' CreatePic12 is not touched.
                    cmplayer1.Dock = DockStyle.Fill
                    cmplayer1.Visible = True
                    cmplayer2.Dock = DockStyle.None
                    cmplayer2.Visible = False
                    cmplayer3.Dock = DockStyle.None
                    cmplayer3.Visible = False
                    cmplayer4.Dock = DockStyle.None
                    cmplayer4.Visible = False
                    cmplayer5.Dock = DockStyle.None
                    cmplayer5.Visible = False
                    MainMenuLayout.Dock = DockStyle.None
                    MainMenuLayout.Visible = False
                    SpareTableLayout.Dock = DockStyle.None
                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.None
                    WebPreviewDisplay.Visible = False

                    Dim cntr As Double
                    For cntr = 0 To 1.1 Step 0.1
                        Me.Opacity = cntr
                        Me.Refresh()
                        System.Threading.Thread.Sleep(50)
                    Next

                    Me.Opacity = 100

                    Timer2.Enabled = Nothing
                    Timer9.Enabled = Nothing
                    Timer13.Enabled = Nothing
                    Timer11.Enabled = Nothing
                    Timer18.Enabled = Nothing
                    If DordaRix.CreateText15.Include.CheckState = CheckState.Checked Then
                        DordaRix.UserMessage2.CreatePictureBox1.ImageLocation = DordaRix.CreateText15.PictureAdd.Text
                        DordaRix.UserMessage2.ExtWebTimingMsg2.Text = DordaRix.CreateText15.CommentAdd.Text
                        DordaRix.UserMessage2.Show()
                    End If

                    If DordaRix.FrontPage.Visible Then
                    Else
                        Me.Focus()
                        If DordaRix.CreateText13.Panel1.Visible Then
                            DordaRix.CreateText13.Focus()
                        Else
                        End If

                    End If
                End If
            ElseIf (ChordsDJList1.Items.Count <= 0) And (DordaRix.PlayerControl.ChordsDJWeb.Items.Count <= 0) Then
                ' Reached only when both lists are empty. The bilingual text, joined with vbCr, is
                ' shown in UserMessage2 after EscapeRoutine runs.
                EscapeRoutine()
                DordaRix.UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." + vbCr + "Añadir Selecciones de Música o Videos a su carpeta de Música."
                DordaRix.UserMessage2.Show()
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same Timer6 pause on hover as for Maxi and Mini, applied to the ActivateCurrentVideo
    ''' control.
    ''' </summary>
    Private Sub CreatePictureBox6_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateCurrentVideo.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox6_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateCurrentVideo.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same random auto-advance as Timer12, applied to cmplayer4 and ChordsDJList4, with the
    ''' 1-based draw kept in Label12. With 3 items, Next(1, 4) gives 1 to 3 and the index becomes 0
    ''' to 2.
    ''' </summary>
    Private Sub Timer15_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer15.Tick
        Try
            Dim UserCurrentSelectionT15T As Integer
            ' This tick reads duration and position from cmplayer2 but then drives cmplayer4 and
            ' ChordsDJList4. With no media on cmplayer2 the duration stays 0 and the tick goes on.
            Dim CurrentSelectionTotalT15T As Integer
            If cmplayer2.currentMedia IsNot Nothing Then CurrentSelectionTotalT15T = cmplayer2.currentMedia.duration
            UserCurrentSelectionT15T = cmplayer2.Ctlcontrols.currentPosition
            Try
                Dim Seltimer15T As Integer = ChordsDJList4.SelectedIndex
                If cmplayer4.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    Seltimer15T = ChordsDJList4.SelectedIndex
                    Dim rnum15 As New Random
                    Try
                        Dim TimerSelList As Integer = (ChordsDJList4.Items.Count)
                        Label12.Text = rnum15.Next(1, TimerSelList + 1)
                        ChordsDJList4.SelectedIndex = (Label12.Text - 1)
                    Catch ex As Exception
                    End Try

                    cmplayer4.URL() = ChordsDJList4.SelectedItem
                    cmplayer4.Update()
                    Call SceneNextSelection()
                Else
                End If
            Catch
            End Try
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for cmplayer3 and ChordsDJList3, with the draw kept in Label11. A new pick
    ''' starts only when cmplayer3 reports stopped.
    ''' </summary>
    Private Sub Timer14_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer14.Tick
        Try
            Dim UserCurrentSelectionT14T As Integer

            ' This tick reads duration and position from cmplayer2 but then drives cmplayer3 and
            ' ChordsDJList3. With no media on cmplayer2 the duration stays 0 and the tick goes on.
            Dim CurrentSelectionTotalT14T As Integer
            If cmplayer2.currentMedia IsNot Nothing Then CurrentSelectionTotalT14T = cmplayer2.currentMedia.duration
            UserCurrentSelectionT14T = cmplayer2.Ctlcontrols.currentPosition
            Try
                Dim Seltimer14T As Integer = ChordsDJList3.SelectedIndex
                If cmplayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                    Seltimer14T = ChordsDJList3.SelectedIndex
                    Dim rnum14 As New Random
                    Try
                        Dim TimerSelList As Integer = (ChordsDJList3.Items.Count)
                        Label11.Text = rnum14.Next(1, TimerSelList + 1)
                        ChordsDJList3.SelectedIndex = (Label11.Text - 1)
                    Catch ex As Exception
                    End Try

                    cmplayer3.URL() = ChordsDJList3.SelectedItem
                    cmplayer3.Update()
                    Call SceneNextSelection()
                Else
                End If
            Catch
            End Try
        Catch

        End Try
    End Sub

    Private Sub Timer16_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer16.Tick
        Try
            Dim UserCurrentSelectionT16T As Integer
            ' If cmplayer5 has no current media, reading duration throws and the outer Catch ends
            ' the tick with no effect.
            Dim CurrentSelectionTotalT16T As Integer = cmplayer5.currentMedia.duration
            UserCurrentSelectionT16T = cmplayer5.Ctlcontrols.currentPosition
            Try
                Dim Seltimer16T As Integer = ChordsDJList5.SelectedIndex
            Catch
            End Try
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Dragging WebPreviewDisplay with the left button moves this form and CreatePic12 by the same
    ''' offset so they stay stacked. mPrevPos is the grab point in the control's coordinates.
    ''' </summary>
    Private Sub WebPreviewDisplay_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles WebPreviewDisplay.MouseMove
        Try
            Dim diff As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Windows.Forms.Cursors.Cross
                Me.Location = Me.Location + diff
                DordaRix.CreatePic12.Location = DordaRix.CreatePic12.Location + diff
                ' After the form moves by diff, the control moves under the pointer, so the next
                ' event reports a point about diff back. Storing e.Location - diff keeps the grab
                ' point fixed. Example: with a grab at (50, 50) and a move to (55, 50), diff is
                ' (5, 0), both forms shift 5 to the right and mPrevPos stays (50, 50).
                mPrevPos = e.Location - diff
            Else
                ' Without the left button the current point is recorded on every move, so a drag
                ' measures its first offset from where the button was pressed.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try


    End Sub

End Class
