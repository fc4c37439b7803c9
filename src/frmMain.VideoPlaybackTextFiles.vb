' The form's menu and mouse handlers drive the video players hosted on the CreatePic5 and
' CreatePic12 forms, and load text files into the PlayerControl list boxes. The Play handler
' chooses a local random-pick mode or a web mode that docks the players and reloads them. The Stop
' handler clears every player and resets the volume sliders. The MoveVideoScr handles drag player
' panes: each MouseDown undocks the pane, and the matching MouseMove then shifts it, with all four
' drag handlers sharing mPrevPos. My.Settings.WebJukeOn is set to "Yes" by web playback, set to
' "Off" by Stop, and read by local playback, and Option Compare Text makes those string tests
' case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On
Imports System.IO


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Sign Off Unused Menu Options UnDimmed"
    ''' <summary>
    ''' Hides and undocks the preview, the layout panels and all four players, then unchecks the
    ''' button so that later clicks raise Click again. An exception skips the remaining steps
    ''' without any message.
    ''' </summary>
    Private Sub RadioButton10_Click(sender As System.Object, e As System.EventArgs) Handles RadioButton10.Click
        Try
            CreatePic5.SpareTableLayout.Dock = DockStyle.None
            CreatePic5.SpareTableLayout.Visible = False
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.WebPreviewDisplay.Visible = False

            CreatePic5.TableLayoutPanel6.Visible = False

            CreatePic5.RollingText.Visible = False

            CreatePic5.MainMenuLayout.Dock = DockStyle.None
            CreatePic5.MainMenuLayout.Visible = False

            CreatePic5.cmplayer1.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = False

            CreatePic5.cmplayer2.Dock = DockStyle.None
            CreatePic5.cmplayer2.Visible = False

            CreatePic5.cmplayer3.Dock = DockStyle.None
            CreatePic5.cmplayer3.Visible = False

            CreatePic5.cmplayer4.Dock = DockStyle.None
            CreatePic5.cmplayer4.Visible = False

            RadioButton10.Checked = False
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Drags cmplayer3 together with its handle. While no left button is down, mPrevPos tracks the
    ''' pointer. While the button is down, the offset from mPrevPos moves both controls. For
    ''' example, pressing at (5,5) and moving to (8,9) gives a delta of (3,4), and the handle moves
    ''' with the pointer, so the pointer sits near (5,5) again and mPrevPos stays valid without
    ''' being updated.
    ''' </summary>
    Private Sub MoveVideoScreen_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveVideoScr3.MouseMove
        Try
            Dim iDeltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then

                MoveVideoScr3.Cursor = Cursors.Cross
                MoveVideoScr3.Location = MoveVideoScr3.Location + iDeltaPos
                CreatePic5.cmplayer3.Cursor = Cursors.Cross
                CreatePic5.cmplayer3.Location = CreatePic5.cmplayer3.Location + iDeltaPos
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Undocking before the drag starts means the Location changes made in MouseMove are not
    ''' overridden by the docking layout.
    ''' </summary>
    Private Sub MoveVideoScreen_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveVideoScr3.MouseDown
        Try
            CreatePic5.cmplayer3.Dock = DockStyle.None
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' When the PlayerControl.ChordsDJWeb list is empty, this plays local media: it builds the
    ''' collage if ChordsDJList1 is empty, otherwise it picks a random entry. When that list has
    ''' items, it switches to web mode, which fades the screen, redocks the players and reloads
    ''' them.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayVideos.Click

        Try
            WindowState = FormWindowState.Minimized

            Dim Location1 As New Point(10, 10)
            ' Moves the mouse pointer to screen point (10,10) after the main form is minimized.
            Cursor.Position = Location1

            If PlayerControl.ChordsDJWeb.Items.Count <= 0 Then

                If CreatePic5.ChordsDJList1.Items.Count <= 0 Then
                    CreatePic5.MusicSelectionsCollage()
                Else
                    CreatePic5.EndOfPlaying()
                    CreatePic5.Panel5.Dock = DockStyle.Fill

                    Dim rand = New Random()
                    Dim num As Integer
                    Try
                        ' Under Option Strict Off, the count is turned into text and back into an
                        ' Integer. Random.Next excludes its upper bound, so a count of 5 gives a
                        ' number from 1 to 5, which maps to a SelectedIndex from 0 to 4.
                        num = CStr(CreatePic5.ChordsDJList1.Items.Count)
                        CreatePic5.randomnum.Text = rand.Next(1, num + 1)
                        CreatePic5.ChordsDJList1.SelectedIndex = CInt(CreatePic5.randomnum.Text) - 1
                    Catch
                    End Try

                    CreatePic5.cmplayer1.URL = CreatePic5.ChordsDJList1.SelectedItem

                    CreatePic5.cmplayer1.Update()

                    ' Form.Opacity clamps values above 1.0, so 100 makes the form fully opaque.
                    CreatePic5.Opacity = 100
                    CreatePic12.Opacity = 100
                    CreatePic5.cmplayer2.Visible = True
                    CreatePic5.cmplayer3.Visible = True
                    CreatePic5.cmplayer4.Visible = True
                    CreatePic5.RunningMan.Visible = False

                    ' While web mode is recorded as "Yes", cmplayer12 keeps whatever it is
                    ' playing. Otherwise it plays the same selection as cmplayer1.
                    If My.Settings.WebJukeOn = "Yes" Then
                    Else
                        CreatePic12.cmplayer12.URL = CreatePic5.ChordsDJList1.SelectedItem
                    End If

                    CreatePic5.SceneNextSelection()
                    CreatePic5.MusicSelectionReset()

                End If

            Else

                ' Nine steps from 0.9 down to 0.1 opacity, 100 ms each, block the UI thread.
                ' Refresh forces a repaint because no messages are processed during Sleep.
                Dim i As Integer
                For i = 90 To 10 Step -10
                    CreatePic5.Opacity = i / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(100)
                Next

                Try
                    CreatePic5.EffectSelect()
                    CreatePic5.EffectTable()
                    CreatePic5.EffectWebDisplayer()


                    ' Web layout: the preview is shown but undocked, cmplayer1 is hidden, and
                    ' players 2, 3 and 4 are docked to the top, bottom and left.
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

                    CreatePic12.cmplayer12.Location = CreatePic5.Location
                    CreatePic12.cmplayer12.Size = CreatePic5.Size

                    CreatePic5.WindowState = FormWindowState.Maximized
                    CreatePic12.WindowState = FormWindowState.Maximized

                    ' cmplayer1 is muted and blanked and receives no new URL in this path. The
                    ' other players are blanked here and reloaded further down, each with its own
                    ' trackbar volume.
                    CreatePic5.cmplayer1.settings.volume = 0
                    CreatePic5.cmplayer1.URL = ""
                    CreatePic5.cmplayer1.Update()

                    CreatePic5.cmplayer2.settings.volume = PlayerTrackBar2.Value
                    CreatePic5.cmplayer2.URL = ""
                    CreatePic5.cmplayer2.Update()

                    CreatePic5.cmplayer3.settings.volume = PlayerTrackBar3.Value
                    CreatePic5.cmplayer3.URL = ""
                    CreatePic5.cmplayer3.Update()

                    CreatePic5.cmplayer4.settings.volume = PlayerTrackBar4.Value
                    CreatePic5.cmplayer4.URL = ""
                    CreatePic5.cmplayer4.Update()

                    ' cmplayer12 plays the selected web entry at the main trackbar's volume.
                    CreatePic12.cmplayer12.settings.volume = PlayerTrackBar.Value
                    CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                    CreatePic12.cmplayer12.Update()

                    CreatePic5.cmplayer2.settings.volume = PlayerTrackBar2.Value
                    CreatePic5.cmplayer2.URL = CreatePic5.ChordsDJList2.SelectedItem
                    CreatePic5.cmplayer2.Update()

                    CreatePic5.cmplayer3.settings.volume = PlayerTrackBar3.Value
                    CreatePic5.cmplayer3.URL = CreatePic5.ChordsDJList3.SelectedItem
                    CreatePic5.cmplayer3.Update()

                    CreatePic5.cmplayer4.settings.volume = PlayerTrackBar4.Value
                    CreatePic5.cmplayer4.URL = CreatePic5.ChordsDJList4.SelectedItem
                    CreatePic5.cmplayer4.Update()


                    CreatePic5.SceneNextSelection()


                    ' The enabled and disabled timers set which CreatePic5 and CreatePic12
                    ' periodic work runs during web mode. Saving WebJukeOn as "Yes" keeps the
                    ' local path from replacing cmplayer12's URL until Stop sets it back to "Off".
                    CreatePic12.Timer15.Enabled = True
                    CreatePic5.Timer12.Enabled = True
                    CreatePic5.Timer14.Enabled = True
                    CreatePic5.Timer15.Enabled = True
                    CreatePic5.Timer8.Enabled = False
                    My.Settings.WebJukeOn = "Yes"
                    My.Settings.Save()


                    CreatePic5.Timer9.Enabled = False
                    CreatePic5.Timer13.Enabled = False
                    CreatePic5.Timer2.Enabled = False
                    CreatePic5.Timer18.Enabled = False
                    CreatePic5.Timer11.Enabled = False

                    Dim j As Double

                    ' Fade-in: j is a Double stepped by 0.1 up to 1.1, so rounding decides whether
                    ' the last step runs. Any value above 1.0 is clamped to fully opaque.
                    For j = 0 To 1.1 Step 0.1
                        CreatePic5.Opacity = j
                        CreatePic5.Refresh()
                        System.Threading.Thread.Sleep(50)
                    Next

                    CreatePic5.Opacity = 100
                    CreatePic12.Opacity = 100

                    CreatePic12.Visible = True
                    CreatePic12.cmplayer12.Visible = True
                    CreatePic12.cmplayer12.Dock = DockStyle.Fill
                    CreatePic12.WindowState = FormWindowState.Maximized
                    ' Location and Size here are frmMain's own, not CreatePic5's as at the earlier
                    ' assignment. With Dock set to Fill, the docking layout sets the final bounds.
                    CreatePic12.cmplayer12.Location = Location
                    CreatePic12.cmplayer12.Size = Size
                    CreatePic5.Focus()
                    ' CreateText13 gets focus after CreatePic5, so when its text panel is showing
                    ' it ends up in front.
                    If CreateText13.Panel1.Visible = True Then
                        CreateText13.Focus()
                    End If

                Catch ex As Exception

                End Try

            End If

        Catch Exception As System.Exception

        End Try
    End Sub

    ''' <summary>
    ''' Blanks all six player URLs, sets cmplayer1 to full volume and mutes cmplayer12. It resets
    ''' the sliders to 100 for the main one and 0 for the others, and saves web mode as "Off". A
    ''' slider value outside its Minimum–Maximum range throws, which skips every later step,
    ''' including the settings save.
    ''' </summary>
    Private Sub StopVideoPlayers_Click(sender As System.Object, e As System.EventArgs) Handles StopVideoPlayers.Click
        Try

            CreatePic5.cmplayer1.URL = ""
            CreatePic5.cmplayer2.URL = ""
            CreatePic5.cmplayer3.URL = ""
            CreatePic5.cmplayer4.URL = ""
            CreatePic5.cmplayer5.URL = ""
            CreatePic12.cmplayer12.URL = ""

            CreatePic5.cmplayer1.settings.volume = 100


            CreatePic12.cmplayer12.settings.volume = 0

            PlayerTrackBar.Value = 100
            PlayerTrackBar2.Value = 0
            PlayerTrackBar3.Value = 0
            PlayerTrackBar4.Value = 0
            My.Settings.WebJukeOn = "Off"
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Undocks the web preview so the matching MouseMove can reposition it.
    ''' </summary>
    Private Sub MoveVideoScr1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveVideoScr1.MouseDown
        Try
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same drag logic as the cmplayer3 handle, applied to WebPreviewDisplay.
    ''' </summary>
    Private Sub MoveVideoScr1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveVideoScr1.MouseMove
        Try

            Dim iDeltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then

                MoveVideoScr1.Cursor = Cursors.Cross
                MoveVideoScr1.Location = MoveVideoScr1.Location + iDeltaPos
                CreatePic5.WebPreviewDisplay.Cursor = Cursors.Cross
                CreatePic5.WebPreviewDisplay.Location = CreatePic5.WebPreviewDisplay.Location + iDeltaPos
            Else
                mPrevPos = e.Location
            End If


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Undocks cmplayer2 so its Location can be changed while dragging.
    ''' </summary>
    Private Sub MoveVideoScr2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveVideoScr2.MouseDown
        Try
            CreatePic5.cmplayer2.Dock = DockStyle.None

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same drag logic as the cmplayer3 handle, applied to cmplayer2.
    ''' </summary>
    Private Sub MoveVideoScr2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveVideoScr2.MouseMove
        Try

            Dim iDeltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then

                MoveVideoScr2.Cursor = Cursors.Cross
                MoveVideoScr2.Location = MoveVideoScr2.Location + iDeltaPos
                CreatePic5.cmplayer2.Cursor = Cursors.Cross
                CreatePic5.cmplayer2.Location = CreatePic5.cmplayer2.Location + iDeltaPos
            Else
                mPrevPos = e.Location
            End If


        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Undocks both cmplayer3 and cmplayer4, although the matching MouseMove moves only cmplayer4.
    ''' cmplayer3 is grown by one pixel and shrunk back, so its net size does not change, but each
    ''' change still raises its resize handling.
    ''' </summary>
    Private Sub MoveVideoScr4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveVideoScr4.MouseDown
        Try
            CreatePic5.cmplayer3.Dock = DockStyle.None


            CreatePic5.cmplayer3.Height = CreatePic5.cmplayer3.Height + 1

            CreatePic5.cmplayer3.Width = CreatePic5.cmplayer3.Width + 1

            CreatePic5.cmplayer4.Dock = DockStyle.None


            CreatePic5.cmplayer3.Height = CreatePic5.cmplayer3.Height - 1

            CreatePic5.cmplayer3.Width = CreatePic5.cmplayer3.Width - 1

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same drag logic as the cmplayer3 handle, applied to cmplayer4.
    ''' </summary>
    Private Sub MoveVideoScr4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MoveVideoScr4.MouseMove
        Try

            Dim iDeltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = System.Windows.Forms.MouseButtons.Left Then

                MoveVideoScr4.Cursor = Cursors.Cross
                MoveVideoScr4.Location = MoveVideoScr4.Location + iDeltaPos
                CreatePic5.cmplayer4.Cursor = Cursors.Cross
                CreatePic5.cmplayer4.Location = CreatePic5.cmplayer4.Location + iDeltaPos
            Else
                mPrevPos = e.Location
            End If


        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Runs ReturnTextFromUmix before uConnect, then enables PlayerControl.Timer11. The button is
    ''' unchecked so the next click raises Click again.
    ''' </summary>
    Private Sub GamesOff_Click(sender As System.Object, e As System.EventArgs) Handles AddBodyTexts.Click
        Try
            ReturnTextFromUmix()
            uConnect()
            PlayerControl.Timer11.Enabled = True
            AddBodyTexts.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads the whole chosen file and appends its lines to TransferGroupBox, keeping any items
    ''' already there. It then removes whitespace-only entries across the entire list and shows the
    ''' new count.
    ''' </summary>
    Private Sub OpenFileDialog10_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog10.FileOk

        Try
            'Convert the file into the LstGroupBox

            Dim f_info As New StreamReader(OpenFileDialog10.FileName)
            Dim SearchResults1 As String

            SearchResults1 = f_info.ReadToEnd
            f_info.Close()
            ' Splits on carriage return and line feed. With CRLF line endings, the empty entry
            ' between the two characters is dropped with the blank lines below.
            Dim strings() As String = SearchResults1.Split(New Char() {Chr(13), Chr(10)})
            PlayerControl.TransferGroupBox.Items.AddRange(strings)

            'remove blank lines

            Dim search As String = ""
            Dim i As Integer

            ' The loop walks backwards so that RemoveAt does not shift indices still to be
            ' visited. For example, ["a", "", "b"] checks "b", then removes "", then checks "a".
            For i = PlayerControl.TransferGroupBox.Items.Count - 1 To 0 Step -1
                If PlayerControl.TransferGroupBox.Items(i).ToString.Trim.Length = 0 Then
                    PlayerControl.TransferGroupBox.Items.RemoveAt(i)
                ElseIf PlayerControl.TransferGroupBox.Items(i).ToString.IndexOf(search) > -1 Then
                Else
                    PlayerControl.TransferGroupBox.Items.RemoveAt(i)
                End If
            Next

            ' Option Strict Off turns the integer count into the label text.
            PlayerControl.TransferPiclistboxLbQty1.Text = PlayerControl.TransferGroupBox.Items.Count

        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Sets My.Settings.uMix to "Active" before calling ReturnTopTextFromUmix and
    ''' TopMessageConnect. It then unchecks the button so it can be clicked again.
    ''' </summary>
    Private Sub GamesOn_Click(sender As System.Object, e As System.EventArgs) Handles AddTopTexts.Click

        Try
            My.Settings.uMix = "Active"
            ReturnTopTextFromUmix()
            TopMessageConnect()
            AddTopTexts.Checked = False
        Catch
        End Try

    End Sub

    Private Sub OpenFileDialog20_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog20.FileOk
        Try
            'Convert the file into the LstGroupBox

            Dim f_info As New StreamReader(OpenFileDialog20.FileName)
            Dim SearchResults1 As String

            SearchResults1 = f_info.ReadToEnd
            f_info.Close()
            ' Same loading rules as OpenFileDialog10: line-break split, results appended, and
            ' whitespace-only lines dropped.
            Dim strings() As String = SearchResults1.Split(New Char() {Chr(13), Chr(10)})
            ' The lines go into TransferGroupBox2, and the count goes to TransferPiclistboxLbQty2.
            PlayerControl.TransferGroupBox2.Items.AddRange(strings)

            'remove blank lines

            Dim search As String = ""
            Dim i As Integer

            For i = PlayerControl.TransferGroupBox2.Items.Count - 1 To 0 Step -1
                If PlayerControl.TransferGroupBox2.Items(i).ToString.Trim.Length = 0 Then
                    PlayerControl.TransferGroupBox2.Items.RemoveAt(i)
                ElseIf PlayerControl.TransferGroupBox2.Items(i).ToString.IndexOf(search) > -1 Then
                Else
                    PlayerControl.TransferGroupBox2.Items.RemoveAt(i)
                End If
            Next

            PlayerControl.TransferPiclistboxLbQty2.Text = PlayerControl.TransferGroupBox2.Items.Count

        Catch
        End Try
    End Sub

    Private Sub OpenFileDialog30_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog30.FileOk
        Try
            'Convert the file into the LstGroupBox

            Dim f_info As New StreamReader(OpenFileDialog30.FileName)
            Dim SearchResults1 As String

            SearchResults1 = f_info.ReadToEnd
            f_info.Close()
            ' Same loading rules as OpenFileDialog10: line-break split, results appended, and
            ' whitespace-only lines dropped.
            Dim strings() As String = SearchResults1.Split(New Char() {Chr(13), Chr(10)})
            ' The lines go into TransferGroupBox3, and the count goes to TransferPiclistboxLbQty3.
            PlayerControl.TransferGroupBox3.Items.AddRange(strings)

            'remove blank lines

            Dim search As String = ""
            Dim i As Integer

            For i = PlayerControl.TransferGroupBox3.Items.Count - 1 To 0 Step -1
                If PlayerControl.TransferGroupBox3.Items(i).ToString.Trim.Length = 0 Then
                    PlayerControl.TransferGroupBox3.Items.RemoveAt(i)
                ElseIf PlayerControl.TransferGroupBox3.Items(i).ToString.IndexOf(search) > -1 Then
                Else
                    PlayerControl.TransferGroupBox3.Items.RemoveAt(i)
                End If
            Next

            PlayerControl.TransferPiclistboxLbQty3.Text = PlayerControl.TransferGroupBox3.Items.Count

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the top-text handler, but without changing the uMix setting:
    ''' ReturnBottomTextFromUmix runs before BottomMessageConnect.
    ''' </summary>
    Private Sub RadioButton1_Click(sender As System.Object, e As System.EventArgs) Handles AddBottomTexts.Click

        Try
            ReturnBottomTextFromUmix()
            BottomMessageConnect()
            AddBottomTexts.Checked = False
        Catch ex As Exception
        End Try

    End Sub

#End Region
End Class
