' Manages how the CreatePic5 form opens and closes, plus helpers that clear radio-button groups,
' recolour four panels, fill nineteen lists and write byte resources to disk. startup runs while
' the form is hidden at zero opacity. It sets drag-and-drop, the transparency key and saved
' settings, ensures a fixed set of folders exists, and then fades the form in. The FormClosing
' handler does the reverse: it fades out and disposes bitBuffer. It then resets the same
' My.Settings keys that startup and other code read on the next run, and silences the player on
' CreatePic12. Most methods wrap their work in an empty Catch, so a failure ends that method
' quietly instead of reaching the caller.
Imports System.IO
Imports System.Threading
Imports System.Math
Imports WMPLib

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton53 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton57 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton58 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton59 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton60 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Unchecks RadioButton31 through RadioButton60 in order, so afterwards none in that range is
    ''' selected, which clicking alone cannot do. If one of them throws, the ones after it keep
    ''' their state, because the single Catch ends the method.
    ''' </summary>
    Sub radioOff()
        Try
            RadioButton31.Checked = False
            RadioButton32.Checked = False
            RadioButton33.Checked = False
            RadioButton34.Checked = False
            RadioButton35.Checked = False
            RadioButton36.Checked = False
            RadioButton37.Checked = False
            RadioButton38.Checked = False
            RadioButton39.Checked = False
            RadioButton40.Checked = False
            RadioButton41.Checked = False
            RadioButton42.Checked = False
            RadioButton43.Checked = False
            RadioButton44.Checked = False
            RadioButton45.Checked = False
            RadioButton46.Checked = False
            RadioButton47.Checked = False
            RadioButton48.Checked = False
            RadioButton49.Checked = False
            RadioButton50.Checked = False
            RadioButton51.Checked = False
            RadioButton52.Checked = False
            RadioButton53.Checked = False
            RadioButton54.Checked = False
            RadioButton55.Checked = False
            RadioButton56.Checked = False
            RadioButton57.Checked = False
            RadioButton58.Checked = False
            RadioButton59.Checked = False
            RadioButton60.Checked = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same clearing as radioOff, but for RadioButton1 through RadioButton30; the two ranges are
    ''' split so each can be reset without touching the other.
    ''' </summary>
    Sub radioOff2()
        Try
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton6.Checked = False
            RadioButton7.Checked = False
            RadioButton8.Checked = False
            RadioButton9.Checked = False
            RadioButton10.Checked = False
            RadioButton11.Checked = False
            RadioButton12.Checked = False
            RadioButton13.Checked = False
            RadioButton14.Checked = False
            RadioButton15.Checked = False
            RadioButton16.Checked = False
            RadioButton17.Checked = False
            RadioButton18.Checked = False
            RadioButton19.Checked = False
            RadioButton20.Checked = False
            RadioButton21.Checked = False
            RadioButton22.Checked = False
            RadioButton23.Checked = False
            RadioButton24.Checked = False
            RadioButton25.Checked = False
            RadioButton26.Checked = False
            RadioButton27.Checked = False
            RadioButton28.Checked = False
            RadioButton29.Checked = False
            RadioButton30.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies every item of PlayerControl.SenderListBox into each of the nineteen SenderGroupBox
    ''' lists. AddRange appends rather than replaces, so calling this twice without clearing leaves
    ''' each item twice in every target. An exception partway leaves later targets unfilled.
    ''' </summary>
    Sub AddRangeLinks()
        Try
            PlayerControl.SenderGroupBoxA.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxb.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxc.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxd.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxE.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxF.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxG.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxH.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxi.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxj.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxk.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxl.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxm.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxn.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxo.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxp.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxq.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxr.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxs.Items.AddRange(PlayerControl.SenderListBox.Items)
        Catch ex As Exception

        End Try
    End Sub
    Sub LoadLinks()
    End Sub
    Sub StartLinksRandom()
    End Sub
    Sub LoadLinksRandom()
    End Sub

    ''' <summary>
    ''' Sets Panel1 to Panel4 back to DimGray; pcolorsTrans below sets the same four panels to
    ''' Yellow, so the two calls toggle between the states.
    ''' </summary>
    Private Sub pcolors()
        Try
            Panel1.BackColor = Color.DimGray
            Panel2.BackColor = Color.DimGray
            Panel3.BackColor = Color.DimGray
            Panel4.BackColor = Color.DimGray
        Catch ex As Exception

        End Try
    End Sub
    Private Sub pcolorsTrans()
        Try
            Panel1.BackColor = Color.Yellow
            Panel2.BackColor = Color.Yellow
            Panel3.BackColor = Color.Yellow
            Panel4.BackColor = Color.Yellow
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Writes a resource passed as Object to filepath. The object must really be a Byte array:
    ''' anything else fails the CType cast, the Catch swallows it, and no file is written.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim data As Byte() = CType(file, Byte())

            ' The third argument is False, so an existing file is replaced instead of grown.
            My.Computer.FileSystem.WriteAllBytes(filepath, data, False)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Runs on every close request, before the form is gone. The whole body shares one Try, so an
    ''' early failure, for example in bitBuffer.Dispose, skips every settings reset and player
    ''' change after it.
    ''' </summary>
    Private Sub CreatePic5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Fade-out: ii steps 90, 80 … 10, giving opacity 0.9 down to 0.1. After the 0.1 pass
            ' ii becomes 0 and the loop stops, which is nine frames of 50 ms, about 450 ms.
            Dim ii As Integer = 90

            Do
                Me.Opacity = ii / 100
                ' Refresh is needed because Thread.Sleep blocks the UI thread, so without a forced
                ' repaint the opacity changes would not show until the loop ended.
                Refresh()
                Thread.Sleep(50)
                ii = ii - 10
            Loop Until ii < 10
            ' bitBuffer is disposed only after the fade, so the repaints above still run while it
            ' exists.
            bitBuffer.Dispose()

            ' These keys are cleared here and set again on the next start (SoundOff and Paused to
            ' "No", SignStatus cleared). Each Save persists the values at once, so a failure later
            ' in this handler does not undo resets already saved.
            My.Settings.uMix = ""
            My.Settings.Save()

            My.Settings.BorderStatus = ""
            My.Settings.SoundOff = ""
            My.Settings.Paused = ""
            My.Settings.Save()

            ' WebJukeOn is set to the explicit value "Off" rather than cleared like the other
            ' keys.
            My.Settings.WebJukeOn = "Off"
            My.Settings.Save()

            My.Settings.PictureWeb = ""
            My.Settings.Save()

            My.Settings.SignStatus = ""
            My.Settings.Save()

            My.Settings.AllVideosActive = ""
            My.Settings.Save()

            ' The two timers are stopped so they do not fire against a form that is closing.
            Timer27.Enabled = False
            Timer28.Enabled = False
            TableLayoutPanel6.Visible = True
            RollingText.Visible = True
            ' Mutes CreatePic12's cmplayer12 and clears its URL, so playback there stops together
            ' with this form.
            CreatePic12.cmplayer12.settings.volume = 0
            CreatePic12.cmplayer12.URL = ""
            CreatePic12.cmplayer12.Update()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Prepares and reveals the form. The order matters: it first becomes visible at zero opacity
    ''' and minimized, then settings, navigation and folders are handled, and only then is it
    ''' maximized and faded in. MusicSelectionsCollage runs last, on a fully shown form.
    ''' </summary>
    Sub startup()
        Try
            CreatePictureBox1.AllowDrop = True
            BorderPictureBox1.AllowDrop = True
            BorderPictureBox2.AllowDrop = True
            BorderPictureBox3.AllowDrop = True
            BorderPictureBox4.AllowDrop = True
            ' CreatePictureBox1 is enabled a second time here; the extra assignment has no further
            ' effect.
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox4.AllowDrop = True
            RunningMan.AllowDrop = True
            ' With TransparencyKey Black, any pixel painted exactly Color.Black is drawn
            ' see-through and lets clicks pass to what lies behind the form.
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            ' These saved values mark sound on, not paused and no sign status at the start of each
            ' run; FormClosing clears them again.
            My.Settings.SoundOff = "No"
            My.Settings.Save()

            My.Settings.Paused = "No"
            My.Settings.Save()


            My.Settings.SignStatus = ""
            My.Settings.Save()

            ' The volume is copied once from frmMain.PlayerTrackBar's current value; later slider
            ' moves are not picked up here.
            cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value

            ' Both branches end minimized, at opacity 0 and Visible, so the form exists on screen
            ' without being seen while the slower work below runs.
            If Me.WindowState = FormWindowState.Minimized Then
                Me.Opacity = 0
                Me.Visible = True
            Else
                Me.WindowState = FormWindowState.Minimized
                Me.Opacity = 0
                Me.Visible = True
            End If


            Try
                ' Plain substring tests: the text matches if any listed suffix appears anywhere in
                ' it, not only at the end. For example, "site.company/page" matches through ".co".
                ' A match navigates WebBrowser2 to a fixed start page; a failure is swallowed, and
                ' startup goes on.
                If CurrentWebPageDisp.Text.Contains(".gov") Or CurrentWebPageDisp.Text.Contains(".int") Or CurrentWebPageDisp.Text.Contains(".mobi") Or CurrentWebPageDisp.Text.Contains(".ca") Or CurrentWebPageDisp.Text.Contains(".es") Or CurrentWebPageDisp.Text.Contains(".tel") Or CurrentWebPageDisp.Text.Contains(".biz") Or CurrentWebPageDisp.Text.Contains(".us") Or CurrentWebPageDisp.Text.Contains(".me") Or CurrentWebPageDisp.Text.Contains(".co") Or CurrentWebPageDisp.Text.Contains(".edu") Or CurrentWebPageDisp.Text.Contains(".com") Or CurrentWebPageDisp.Text.Contains(".org") Or CurrentWebPageDisp.Text.Contains(".net") Or CurrentWebPageDisp.Text.Contains(".tv") Or CurrentWebPageDisp.Text.Contains(".info") Then
                    WebBrowser2.Navigate("http://www.photo-studio.example")
                End If
            Catch ex As Exception
            End Try

            ' Each folder is created only when missing, so repeated startups keep existing
            ' contents. An exception here, such as denied access to C:\, skips the remaining
            ' folders only, and startup continues with the fade-in.
            Try
            If My.Computer.FileSystem.DirectoryExists("C:\CmMusic") Then
            Else
                My.Computer.FileSystem.CreateDirectory("C:\CmMusic")
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\CmPictures") Then
            Else
                My.Computer.FileSystem.CreateDirectory("C:\CmPictures")
            End If
            If My.Computer.FileSystem.DirectoryExists("C:\CmFiles") Then
            Else
                My.Computer.FileSystem.CreateDirectory("C:\CmFiles")
            End If
            ' The E: and F: folder sets are created only when that drive's root exists.
            ' CreateDirectory also makes the missing CmMusic parent, so a drive with no CmMusic
            ' gets all ten ClicSelections folders in one pass.
            If My.Computer.FileSystem.DirectoryExists("E:\") Then
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections1") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections1")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections2") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections2")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections3") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections3")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections4") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections4")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections5") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections5")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections6") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections6")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections7") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections7")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections8") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections8")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections9") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections9")
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections10") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("E:\CmMusic\ClicSelections10")
                End If
            End If
            If My.Computer.FileSystem.DirectoryExists("F:\") Then
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections1") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections1")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections2") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections2")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections3") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections3")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections4") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections4")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections5") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections5")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections6") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections6")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections7") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections7")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections8") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections8")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections9") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections9")
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections10") Then
                Else
                    My.Computer.FileSystem.CreateDirectory("F:\CmMusic\ClicSelections10")
                End If
            End If
            Catch ex As Exception
            End Try
            ' After the half-second pause the form is maximized while still at opacity 0, so the
            ' resize happens unseen before the fade-in.
            System.Threading.Thread.Sleep(500)
            Me.WindowState = FormWindowState.Maximized
            ' Fade-in in steps of 0.1 every 100 ms. Adding 0.1 repeatedly leaves i just under 1.1
            ' after eleven steps, so a twelfth pass runs with a value above 1, which Opacity caps
            ' at 1, before i reaches about 1.2 and the loop ends, roughly 1.2 seconds in all.
            Dim i As Double = 0
            Do
                Me.Opacity = i
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
                i = i + 0.1
            Loop Until i > 1.1
            ' Opacity caps values above 1 at 1, so 100 means fully opaque; this guarantees the
            ' final state whatever the loop's last step reached.
            Me.Opacity = 100
            Me.Visible = True

            MusicSelectionsCollage()

            ' Focus is taken only when FrontPage is hidden, so an open FrontPage keeps it.
            ' CreateText13 is then given focus after this form whenever its Panel1 is visible,
            ' leaving it on top.
            If FrontPage.Visible Then
            Else
                Me.Focus()
                If CreateText13.Panel1.Visible Then
                    CreateText13.Focus()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
