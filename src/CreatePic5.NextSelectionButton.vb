' Picks a random next track from a playlist list box, hands it to one or two Windows Media Player
' controls, and then calls SceneNextSelection. The WebJukeOn setting chooses between the web list
' on PlayerControl and the local ChordsDJList1. The SoundOff setting keeps cmplayer1 at the main
' track bar's volume and mutes cmplayer12. Hovering over several buttons pauses Timer6, and
' leaving them resumes it. Option Compare Text makes the = "Yes" checks ignore case.
Option Compare Text
Imports WMPLib
Imports System.IO.Directory
Imports System.Drawing.SystemBrushes
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the web list's selection goes to cmplayer12 in web mode, while local mode loads the
    ''' same item into both players. Errors anywhere are swallowed silently.
    ''' </summary>
    Private Sub CreatePictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextSelection.Click
        Try
            If My.Settings.WebJukeOn = "Yes" Then
                ' A random pick happens only when the web list has at least two entries and the
                ' local list is empty. Otherwise the else branch replays whatever the web list
                ' already has selected. And evaluates both sides, not short-circuiting.
                If PlayerControl.ChordsDJWeb.Items.Count > 1 And ChordsDJList1.Items.Count <= 0 Then
                    Dim selindex As Integer = PlayerControl.ChordsDJWeb.SelectedIndex
                    Dim rand As Random = New Random()
                    Try
                        Dim WTotal As Integer
                        WTotal = PlayerControl.ChordsDJWeb.Items.Count()
                        ' Random.Next excludes its upper bound, so with 5 entries this yields 1 to
                        ' 5 and selects index 0 to 4.
                        PlayerControl.WebJukeRan.Text = rand.Next(1, WTotal + 1)
                        ' The number is read back from the label's text. If the pick or the parse
                        ' throws, the empty Catch lets playback continue with the previous
                        ' selection.
                        PlayerControl.ChordsDJWeb.SelectedIndex = CInt(PlayerControl.WebJukeRan.Text) - 1
                    Catch
                    End Try
                    ' With sound off, only cmplayer1 stays audible, at the track bar's volume, and
                    ' cmplayer12 is muted before it gets its URL.
                    If My.Settings.SoundOff = "Yes" Then
                        cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                        CreatePic12.cmplayer12.settings.volume = 0
                    End If
                    CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                    CreatePic12.cmplayer12.Update()
                    SceneNextSelection()
                Else
                    If My.Settings.SoundOff = "Yes" Then
                        cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                        CreatePic12.cmplayer12.settings.volume = 0
                    End If
                    CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                    CreatePic12.cmplayer12.Update()
                    SceneNextSelection()
                End If
            Else
                ' With zero or one local entry there is nothing to randomize, so the else branch
                ' reloads the current selection.
                If ChordsDJList1.Items.Count > 1 Then
                    Try
                        Dim rand As Random = New Random()
                        Dim WTotal As Integer
                        Dim WRandom As Integer
                        WTotal = ChordsDJList1.Items.Count()
                        ' The pick passes through randomnum.Text and is converted back into
                        ' WRandom. With 3 entries it is 1 to 3, giving index 0 to 2.
                        randomnum.Text = rand.Next(1, WTotal + 1)
                        WRandom = randomnum.Text
                        ChordsDJList1.SelectedIndex = WRandom - 1
                        If My.Settings.SoundOff = "Yes" Then
                            cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                            CreatePic12.cmplayer12.settings.volume = 0
                        End If
                        ' Both players load the same item and are each updated before
                        ' SceneNextSelection runs.
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic12.cmplayer12.URL = ChordsDJList1.SelectedItem
                        cmplayer1.Update()
                        CreatePic12.cmplayer12.Update()
                        SceneNextSelection()
                        Exit Try
                    Catch
                        Exit Try
                    End Try
                Else
                    Try
                        If My.Settings.SoundOff = "Yes" Then
                            cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                            CreatePic12.cmplayer12.settings.volume = 0
                        End If
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic12.cmplayer12.URL = ChordsDJList1.SelectedItem
                        cmplayer1.Update()
                        CreatePic12.cmplayer12.Update()
                        SceneNextSelection()
                    Catch
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunningMan.Click
        Try
            ' Contains is a case-sensitive substring test, so any text holding one of these four
            ' endings anywhere qualifies, and other text does nothing.
            If CurrentWebPageDisp.Text.Contains(".edu") = True Or CurrentWebPageDisp.Text.Contains(".com") = True Or CurrentWebPageDisp.Text.Contains(".org") = True Or CurrentWebPageDisp.Text.Contains(".net") = True Then
                System.Diagnostics.Process.Start("http://" + CurrentWebPageDisp.Text)
                Exit Sub
            End If
        Catch ex As Exception
            ' If starting with the prefix throws, the error is shown in a message.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This hover and leave pair keeps Timer6 paused only while the pointer is over the button.
    ''' AddVideosToList and CreatePictureBox9 repeat the same pattern.
    ''' </summary>
    Private Sub CreatePictureBox7_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextSelection.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePictureBox7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NextSelection.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddVideosToList.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddVideosToList.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatePictureBox9.Click
        Try
            ' Control.MousePosition is in screen coordinates, so the menu opens at the cursor.
            InfoStrip.Show(System.Windows.Forms.Control.MousePosition)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePictureBox9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreatePictureBox9.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePictureBox9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreatePictureBox9.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

End Class
