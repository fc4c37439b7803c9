Option Compare Text
Option Explicit On
Imports Microsoft.VisualBasic
Imports System
Imports System.IO
Imports System.IO.Directory
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Math
Imports System.Windows.Forms
Imports System.Threading
Imports System.Diagnostics
Imports System.Media

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Two click handlers gate playlist loading behind a sign-in check and a downloaded permit
    ''' list, then fill five parallel playlist boxes with audio file paths and load players from
    ''' them. Each handler first needs a non-empty user name, password and sign status, or it
    ''' downloads a subscription message and offers to open the web site. With those present, the
    ''' pair "user:password" must appear in a downloaded permit text. On a match, one handler
    ''' rebuilds the lists by scanning folders for .mp3 files, and the other appends files chosen in
    ''' OpenFileDialog1. A Reset handler clears every player. Every handler swallows exceptions, so
    ''' a failed download or a bad selection ends the action silently partway.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    ''' <summary>
    ''' Rebuilds all five playlists from the .mp3 files found on disk, then picks a random track for
    ''' each of lists 1 to 4 and loads players 2 to 4 with their picks.
    ''' </summary>
    Private Sub MP3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MP3ToolStripMenuItem.Click
        Try
            ' Any one empty value sends the user to the subscription prompt and ends the handler,
            ' whatever the answer. With "Or", every operand is evaluated.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim client As New System.Net.WebClient
                Dim contents10 As String
                Dim WebPriceA1 As String = "$0.00"
                ' The downloaded text goes unchanged into both language halves of the prompt, and
                ' an empty response shows only the contact message. A network failure throws, and
                ' the outer Catch ends the handler without a message.
                contents10 = client.DownloadString("https://files.vendor.example/ULink/Body/MessageSubscription.txt")
                If contents10 = "" Then
                    MsgBox("Please contact us at: http://www.vendor.example")
                    Exit Sub
                End If
                Dim ResultPermit As DialogResult
                ResultPermit = MessageBox.Show("This feature is available for just a: " + contents10.ToString + " subscription plan.]" + vbCr + "Would you subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo " + contents10.ToString + " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ResultPermit = DialogResult.Yes Then
                    Dim webAddress As String = "http://www.vendor.example"
                    Process.Start(webAddress)
                End If
                Exit Sub
            End If
            Dim client10 As New System.Net.WebClient
            ' Credentials are matched as a substring of the permit text. For example, user "ann"
            ' and password "x1" give "ann:x1", which passes if that sequence appears anywhere in
            ' the downloaded file.
            Dim UserPassword As String = progressload.User.Text + ":" + progressload.Password.Text
            ' Downloaded on every click before the match. If it fails, the outer Catch ends the
            ' handler and nothing is shown.
            Dim contents As String = client10.DownloadString("https://files.vendor.example/ULink/Body/usersPermit.txt")
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim client As New System.Net.WebClient
                Dim contents10 As String
                Dim WebPriceA1 As String = "$0.00"
                contents10 = client.DownloadString("https://files.vendor.example/ULink/Body/MessageSubscription.txt")
                If contents10 = "" Then
                    MsgBox("Please contact us at: http://www.vendor.example")
                    Exit Sub
                End If
                Dim ResultPermit As DialogResult
                ResultPermit = MessageBox.Show("This feature is available for just a: " + contents10.ToString + " subscription plan.]" + vbCr + "Would you subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo " + contents10.ToString + " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ResultPermit = DialogResult.Yes Then
                    Dim webAddress As String = "http://www.vendor.example"
                    Process.Start(webAddress)
                End If
            Else
                If contents.Contains(UserPassword) Then
                    'MP3 files only.
                    Try
                        ' All five lists are emptied first, so the scan replaces entries rather
                        ' than appending, and lists 2 to 5 end up as exact copies of list 1.
                        ChordsDJList1.Items.Clear()
                        ChordsDJList2.Items.Clear()
                        ChordsDJList3.Items.Clear()
                        ChordsDJList4.Items.Clear()
                        ChordsDJList5.Items.Clear()
                        ' Results go to list 1 only, in search order: My Music, then the Desktop,
                        ' then the fixed folder if it exists. An exception from any search jumps
                        ' to the inner Catch, so every later step, including the count labels, is
                        ' skipped.
                        For Each foundFile1 As String In My.Computer.FileSystem.GetFiles( _
                            My.Computer.FileSystem.SpecialDirectories.MyMusic, _
                            Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3")
                            ChordsDJList1.Items.Add(foundFile1)
                        Next
                        For Each foundFile1 As String In My.Computer.FileSystem.GetFiles( _
                                    My.Computer.FileSystem.SpecialDirectories.Desktop, _
                                    Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3")
                            ChordsDJList1.Items.Add(foundFile1)
                        Next
                        Dim pathx3 As String
                        pathx3 = "C:\CmMusic"
                        If My.Computer.FileSystem.DirectoryExists(pathx3) Then
                            For Each foundFile1 As String In My.Computer.FileSystem.GetFiles( _
                                pathx3, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3")
                                ChordsDJList1.Items.Add(foundFile1)
                            Next
                        End If
                        ' SelectedIndex is compared and assigned through string-to-integer
                        ' conversion. When no .mp3 was found, setting index 0 on the empty list
                        ' throws, and the inner Catch skips everything below.
                        If ChordsDJList1.SelectedIndex = "-1" Then
                            ChordsDJList1.SelectedIndex = "0"
                        End If
                        PiclistboxLbQty1.Text = ChordsDJList1.Items.Count
                        ' Copies the list 1 entries into lists 2 to 5 after list 1 has its
                        ' selection. Each of those lists then gets its own default selection and
                        ' count label.
                        ChordsDJList2.Items.AddRange(ChordsDJList1.Items)
                        ChordsDJList3.Items.AddRange(ChordsDJList1.Items)
                        ChordsDJList4.Items.AddRange(ChordsDJList1.Items)
                        ChordsDJList5.Items.AddRange(ChordsDJList1.Items)
                        If ChordsDJList2.SelectedIndex = "-1" Then
                            ChordsDJList2.SelectedIndex = "0"
                        End If
                        PiclistboxLbQty2.Text = ChordsDJList2.Items.Count
                        If ChordsDJList3.SelectedIndex = "-1" Then
                            ChordsDJList3.SelectedIndex = "0"
                        End If
                        PiclistboxLbQty3.Text = ChordsDJList3.Items.Count

                        If ChordsDJList4.SelectedIndex = "-1" Then
                            ChordsDJList4.SelectedIndex = "0"
                        End If
                        PiclistboxLbQty4.Text = ChordsDJList4.Items.Count

                        If ChordsDJList5.SelectedIndex = "-1" Then
                            ChordsDJList5.SelectedIndex = "0"
                        End If
                        PiclistboxLbQty5.Text = ChordsDJList5.Items.Count
                        ' Random picks happen only when at least one track exists. List 5 is
                        ' filled and counted but gets no random pick and no player here.
                        If Not ChordsDJList1.Items.Count <= 0 Then
                            'Player1
                            Dim iMaxRandomNumber As Integer
                            Dim oRandom As Random

                            Dim Chord1 As Integer
                            Chord1 = ChordsDJList1.SelectedIndex
                            oRandom = New Random
                            Try
                                ' Next(1, count + 1) returns a value from 1 to count inclusive.
                                ' The value is stored in the randomnum label and read back minus
                                ' one as a zero-based index. With 5 tracks, a draw of 3 selects
                                ' index 2.
                                iMaxRandomNumber = CStr(ChordsDJList1.Items.Count)
                                randomnum.Text = oRandom.Next(1, iMaxRandomNumber + 1)
                                ChordsDJList1.SelectedIndex = CInt(randomnum.Text) - 1
                            Catch
                            End Try
                            ' Player 1 is not given a URL here. Only Timer8 is enabled after its
                            ' random pick.
                            Timer8.Enabled = True
                            'Player2
                            Dim iMaxRandomNumber2 As Integer
                            Dim oRandom2 As Random
                            Dim Chord2 As Integer
                            Chord2 = ChordsDJList2.SelectedIndex
                            ' Lists 2 to 4 reuse the same Random instance, so each pick is the
                            ' next value of one sequence rather than the output of a fresh
                            ' generator created at nearly the same moment.
                            oRandom2 = oRandom
                            Try
                                iMaxRandomNumber2 = CStr(ChordsDJList2.Items.Count)
                                randomnum.Text = oRandom2.Next(1, iMaxRandomNumber2 + 1)
                                ChordsDJList2.SelectedIndex = CInt(randomnum.Text) - 1
                            Catch
                            End Try
                            ' Volume is taken from the matching frmMain track bar before the URL
                            ' is set, so the level applies to the newly loaded track.
                            cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
                            cmplayer2.URL = ChordsDJList2.SelectedItem
                            ' Timers 12, 14 and 15 are enabled for players 2, 3 and 4 after each
                            ' one is loaded, the same way Timer8 is for list 1.
                            Timer12.Enabled = True
                            'Player3
                            Dim iMaxRandomNumber3 As Integer
                            Dim oRandom3 As Random
                            Dim Chord3 As Integer
                            Chord3 = ChordsDJList3.SelectedIndex
                            oRandom3 = oRandom
                            Try
                                iMaxRandomNumber3 = CStr(ChordsDJList3.Items.Count)
                                randomnum.Text = oRandom3.Next(1, iMaxRandomNumber3 + 1)
                                ChordsDJList3.SelectedIndex = CInt(randomnum.Text) - 1
                            Catch
                            End Try
                            cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
                            cmplayer3.URL = ChordsDJList3.SelectedItem
                            Timer14.Enabled = True
                            'Player4
                            Dim iMaxRandomNumber4 As Integer
                            Dim oRandom4 As Random
                            Dim Chord4 As Integer
                            Chord4 = ChordsDJList4.SelectedIndex
                            oRandom4 = oRandom
                            Try
                                iMaxRandomNumber4 = CStr(ChordsDJList4.Items.Count)
                                randomnum.Text = oRandom4.Next(1, iMaxRandomNumber4 + 1)
                                ChordsDJList4.SelectedIndex = CInt(randomnum.Text) - 1
                            Catch
                            End Try
                            cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
                            cmplayer4.URL = ChordsDJList4.SelectedItem
                            Timer15.Enabled = True
                        End If
                    Catch ex As Exception
                    End Try
                    'MP3 files only.
                Else
                    Dim ResultPermit As DialogResult
                    ' Reached when credentials are filled in but the pair is not in the permit
                    ' text. Yes shows the progressload form in normal state. No falls back to the
                    ' subscription prompt, or only the contact message if that text is empty.
                    ResultPermit = MessageBox.Show("To use this feature you have to Sign in. " + vbCr + "Would you like to Sign in now?" + vbCr + vbCr + "Para utilizar esta opción, debe hacer Sign in." + vbCr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If ResultPermit = DialogResult.Yes Then
                        progressload.Show()
                        progressload.WindowState = FormWindowState.Normal
                    Else
                        Dim client As New System.Net.WebClient
                        Dim contents10 As String
                        Dim WebPriceA1 As String = "$0.00"
                        contents10 = client.DownloadString("https://files.vendor.example/ULink/Body/MessageSubscription.txt")
                        If contents10 = "" Then
                            MsgBox("Please contact us at: http://www.vendor.example")
                        Else
                            Dim ResultPermit2 As DialogResult
                            ResultPermit2 = MessageBox.Show("This feature is available for just a: [" + contents10.ToString + " subscription plan. ]" + vbCr + "Would you like to subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo [" + contents10.ToString + " al mes en un plan de subscripción. ]" + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            If ResultPermit2 = DialogResult.Yes Then
                                Dim webAddress As String = "http://www.vendor.example"
                                Process.Start(webAddress)
                            End If
                        End If
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Only starts Timer6 when the pointer leaves the ProgramExit control.
    ''' </summary>
    Private Sub WebGoHome_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgramExit.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stops every player by clearing its URL, including the CreatePic12 player. It then restores
    ''' player 1 volume from the main track bar and mutes the CreatePic12 player.
    ''' </summary>
    Private Sub ResetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetToolStripMenuItem.Click
        Try
            cmplayer1.URL = ""
            cmplayer2.URL = ""
            cmplayer3.URL = ""
            cmplayer4.URL = ""
            cmplayer5.URL = ""
            CreatePic12.cmplayer12.URL = ""
            cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
            CreatePic12.cmplayer12.settings.volume = 0
            ' The jukebox setting is stored as "Off" and saved before MusicSelectionsCollage runs,
            ' so the saved value is already updated when that call starts.
            My.Settings.WebJukeOn = "Off"
            My.Settings.Save()
            MusicSelectionsCollage()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same gating as the .mp3 scan, but appends user-chosen files instead of rebuilding
    ''' the lists. Existing entries stay, and choosing a file again adds a duplicate.
    ''' </summary>
    Private Sub CreatePictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddVideosToList.Click
        Try
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim client As New System.Net.WebClient
                Dim contents10 As String
                Dim WebPriceA1 As String = "$0.00"
                contents10 = client.DownloadString("https://files.vendor.example/ULink/Body/MessageSubscription.txt")
                If contents10 = "" Then
                    MsgBox("Please contact us at: http://www.vendor.example")
                    Exit Sub
                End If
                Dim ResultPermit As DialogResult
                ResultPermit = MessageBox.Show("This feature is available for just a: " + contents10.ToString + " subscription plan.]" + vbCr + "Would you subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo " + contents10.ToString + " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ResultPermit = DialogResult.Yes Then
                    Dim webAddress As String = "http://www.vendor.example"
                    Process.Start(webAddress)
                End If
                Exit Sub
            End If
            Dim client10 As New System.Net.WebClient
            Dim UserPassword As String = progressload.User.Text + ":" + progressload.Password.Text
            Dim contents As String = client10.DownloadString("https://files.vendor.example/ULink/Body/usersPermit.txt")
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim client As New System.Net.WebClient
                Dim contents10 As String
                Dim WebPriceA1 As String = "$0.00"
                contents10 = client.DownloadString("https://files.vendor.example/ULink/Body/MessageSubscription.txt")
                If contents10 = "" Then
                    MsgBox("Please contact us at: http://www.vendor.example")
                    Exit Sub
                End If
                Dim ResultPermit As DialogResult
                ResultPermit = MessageBox.Show("This feature is available for just a: " + contents10.ToString + " subscription plan.]" + vbCr + "Would you subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo " + contents10.ToString + " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ResultPermit = DialogResult.Yes Then
                    Dim webAddress As String = "http://www.vendor.example"
                    Process.Start(webAddress)
                End If
            ElseIf contents.Contains(UserPassword) Then
                ' Set on each click because the Reset call below restores the dialog's default
                ' properties, which turns multiselection off.
                OpenFileDialog1.Multiselect = True
                Dim result As DialogResult = OpenFileDialog1.ShowDialog()
                ' Only Cancel is tested, so any other result goes on to read FileNames.
                If result = Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog1.Reset()
                    Exit Sub
                End If
                ' Each chosen path is added to all five lists in the same order, so lists that
                ' started equal stay aligned index by index.
                For Each picDial2 As String In OpenFileDialog1.FileNames
                    ChordsDJList1.Items.Add(picDial2)
                    ChordsDJList2.Items.Add(picDial2)
                    ChordsDJList3.Items.Add(picDial2)
                    ChordsDJList4.Items.Add(picDial2)
                    ChordsDJList5.Items.Add(picDial2)
                Next
                ' A default selection is set only when none exists, so a track already selected in
                ' a list is kept.
                If ChordsDJList1.SelectedIndex = "-1" Then
                    ChordsDJList1.SelectedIndex = "0"
                End If
                PiclistboxLbQty1.Text = ChordsDJList1.Items.Count
                'Playlist function.
                Timer8.Enabled = True
                ' The confirmation is shown once list 1 is updated, before the remaining lists get
                ' their selections and counts.
                UserMessage.ExtWebTimingMsg.Text = "Your Selection(s) were added to the Playlist."
                UserMessage.Show()


                If ChordsDJList2.SelectedIndex = "-1" Then
                    ChordsDJList2.SelectedIndex = "0"
                End If
                PiclistboxLbQty2.Text = ChordsDJList2.Items.Count
                Timer12.Enabled = True

                If ChordsDJList3.SelectedIndex = "-1" Then
                    ChordsDJList3.SelectedIndex = "0"
                End If
                PiclistboxLbQty3.Text = ChordsDJList3.Items.Count
                Timer14.Enabled = True

                If ChordsDJList4.SelectedIndex = "-1" Then
                    ChordsDJList4.SelectedIndex = "0"
                End If
                PiclistboxLbQty4.Text = ChordsDJList4.Items.Count
                Timer15.Enabled = True

                If ChordsDJList5.SelectedIndex = "-1" Then
                    ChordsDJList5.SelectedIndex = "0"
                End If
                PiclistboxLbQty5.Text = ChordsDJList5.Items.Count


                ' Clears the web list and silences the CreatePic12 player before the local players
                ' are reloaded. The short sleeps space out the successive URL changes.
                PlayerControl.ChordsDJWeb.Items.Clear()
                CreatePic12.cmplayer12.URL = ""
                CreatePic12.cmplayer12.settings.volume = 0
                CreatePic12.cmplayer12.Update()
                Thread.Sleep(25)
                ' Players 2 to 4 are pointed at their current selections here unconditionally, and
                ' again below if they are not in the playing state.
                cmplayer2.URL = ChordsDJList2.SelectedItem
                Thread.Sleep(25)
                cmplayer3.URL = ChordsDJList3.SelectedItem
                Thread.Sleep(25)
                cmplayer4.URL = ChordsDJList4.SelectedItem
                ' Player 1 is reloaded only when it is not already playing, and then at full
                ' volume. The CreatePic12 player gets the same file muted, so both hold the same
                ' item.
                If cmplayer1.playState <> WMPLib.WMPPlayState.wmppsPlaying Then
                    cmplayer1.settings.volume = 100
                    cmplayer1.URL = ChordsDJList1.SelectedItem
                    cmplayer1.Update()
                    CreatePic12.cmplayer12.URL = ChordsDJList1.SelectedItem
                    CreatePic12.cmplayer12.settings.volume = 0
                    CreatePic12.cmplayer12.Update()
                End If
                ' Reapplies the frmMain track-bar volume and the selected URL to any of players 2
                ' to 4 that is not currently in the playing state.
                If cmplayer2.playState <> WMPLib.WMPPlayState.wmppsPlaying Then
                    cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
                    cmplayer2.URL = ChordsDJList2.SelectedItem
                End If
                If cmplayer3.playState <> WMPLib.WMPPlayState.wmppsPlaying Then
                    cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
                    cmplayer3.URL = ChordsDJList3.SelectedItem
                End If
                If cmplayer4.playState <> WMPLib.WMPPlayState.wmppsPlaying Then
                    cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
                    cmplayer4.URL = ChordsDJList4.SelectedItem
                End If

            Else
                ' Reached on a credential mismatch. It offers sign-in through progressload, and
                ' otherwise falls back to the subscription prompt or the contact message.
                Dim ResultPermit As DialogResult
                ResultPermit = MessageBox.Show("To use this feature you have to Sign in. " + vbCr + "Would you like to Sign in now?" + vbCr + vbCr + "Para utilizar esta opción, debe hacer Sign in." + vbCr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ResultPermit = DialogResult.Yes Then
                    progressload.Show()
                    progressload.WindowState = FormWindowState.Normal
                Else
                    Dim client As New System.Net.WebClient
                    Dim contents10 As String
                    Dim WebPriceA1 As String = "$0.00"
                    contents10 = client.DownloadString("https://files.vendor.example/ULink/Body/MessageSubscription.txt")
                    If contents10 = "" Then
                        MsgBox("Please contact us at: http://www.vendor.example")
                    Else
                        Dim ResultPermit2 As DialogResult
                        ResultPermit2 = MessageBox.Show("This feature is available for just a: " + contents10.ToString + " subscription plan.]" + vbCr + "Would you subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo " + contents10.ToString + " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If ResultPermit2 = DialogResult.Yes Then
                            Dim webAddress As String = "http://www.vendor.example"
                            Process.Start(webAddress)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
