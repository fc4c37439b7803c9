Option Compare Text
Imports System.Net
Imports System.Runtime.InteropServices

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CategorySelection2's Dock is checked together with CategorySelection's in EndOfPlaying. If
    ''' either one fills the form, the restore of the menu view is skipped.
    ''' </summary>
    Friend WithEvents CategorySelection2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RollingText As System.Windows.Forms.Label
    ''' <summary>
    ''' When TableLayoutPanel6 is docked Fill, EndOfPlaying skips both its fade-out and its fade-in
    ''' and only forces full opacity.
    ''' </summary>
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AutomaticToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    <DllImport("kernel32.dll", EntryPoint:="SetProcessWorkingSetSize", CharSet:=System.Runtime.InteropServices.CharSet.Ansi, ExactSpelling:=True, SetLastError:=True)> Public Shared Function SetProcessWorkingSetSize(ByVal process As IntPtr, ByVal minimumWorkingSetSize As Integer, ByVal maximumWorkingSetSize As Integer) As Integer
    End Function

    ''' <summary>
    ''' The IntPtr parameters are pointer-sized, so the -1 that FlushMemory passes keeps its meaning
    ''' in both 32-bit and 64-bit processes.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="SetProcessWorkingSetSize", ExactSpelling:=True, SetLastError:=True)> Private Shared Function SetProcessWorkingSetSizePtr(ByVal process As IntPtr, ByVal minimumWorkingSetSize As IntPtr, ByVal maximumWorkingSetSize As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' Follows one of two paths, chosen by whether the user name, password or sign-in status is
    ''' empty. The local path rebuilds the menu view. The signed-in path checks the credentials
    ''' against downloaded text and then restores the playback layout and timers. Any exception,
    ''' including a failed download, is swallowed and leaves the form as it was at that point.
    ''' </summary>
    Public Sub EndOfPlaying()
        Try

            ' Or does not short-circuit, so all three values are read. Any one of them being empty
            ' is enough to take this branch.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" _
                Then

                Timer11.Enabled = True
                CreateText13.Close()


                ' With WebJukeOn set to Yes, cmplayer12 takes the track bar volume and cmplayer1
                ' is muted. The method then returns before any fade, layout or timer change.
                If My.Settings.WebJukeOn = "Yes" Then
                    cmplayer1.settings.volume = 0
                    CreatePic12.cmplayer12.settings.volume = frmMain.PlayerTrackBar.Value
                    Exit Sub
                Else
                    cmplayer1.settings.volume = 100
                    CreatePic12.cmplayer12.settings.volume = 0

                End If

                ' TempVideos is cleared and saved at once, so the cleared value persists even if a
                ' later step throws.
                If My.Settings.TempVideos = "Active" Then
                    My.Settings.TempVideos = ""
                    My.Settings.Save()
                End If

                ' The Then part is empty. When either category panel fills the form, nothing below
                ' runs and the method ends.
                If CategorySelection.Dock = DockStyle.Fill Or CategorySelection2.Dock = DockStyle.Fill Then

                Else

                    '-----------------------------------
                    ' FADING EFFECT
                    '-----------------------------------
                    If Not TableLayoutPanel6.Dock = DockStyle.Fill Then
                        ' The Do loop tests after the body, so it sets 0.9, 0.8, and so on down to
                        ' 0.1. That is nine steps of 100 ms, and fader ends at 0.
                        Dim fader As Integer = 90 ' creates new integer which will
                        ' represent percentage values

                        Do    ' repeats following lines until fader value is 
                            ' smaller than 10
                            Opacity = (fader / 100)
                            Me.Refresh()
                            Threading.Thread.Sleep(100)
                            fader = fader - 10
                        Loop While fader >= 10
                    End If
                    '-----------------------------------

                    If My.Settings.CollageMenu = "Activated" Then
                        ' All three paths set Dock to None, so MainMenuLayout always ends
                        ' undocked, whatever CollageMenu holds.
                        MainMenuLayout.Dock = DockStyle.None
                    Else
                        If MainMenuLayout.Dock = DockStyle.Fill Then
                            MainMenuLayout.Dock = DockStyle.None
                        Else
                            MainMenuLayout.Dock = DockStyle.None
                        End If

                    End If

                    ' The menu view is rebuilt here. WebPreviewDisplay fills the form, while
                    ' SpareTableLayout and both category panels are hidden and undocked.
                    MainMenuLayout.Visible = True
                    RunningMan.Visible = True

                    SpareTableLayout.Visible = False
                    WebPreviewDisplay.Dock = DockStyle.Fill
                    WebPreviewDisplay.Visible = True
                    TableLayoutPanel6.Visible = True
                    RollingText.Visible = True
                    CategorySelection.Dock = System.Windows.Forms.DockStyle.None
                    CategorySelection.Visible = False
                    CategorySelection2.Dock = System.Windows.Forms.DockStyle.None
                    CategorySelection2.Visible = False





                    ' Each of the five players is undocked, hidden and reset to the same bounds:
                    ' origin (5, 5), size 792 by 490.
                    cmplayer1.Dock = DockStyle.None
                    cmplayer1.Visible = False
                    cmplayer1.Location = New System.Drawing.Point(5, 5)
                    cmplayer1.Size = New System.Drawing.Size(792, 490)
                    cmplayer2.Dock = DockStyle.None
                    cmplayer2.Visible = False
                    cmplayer2.Location = New System.Drawing.Point(5, 5)
                    cmplayer2.Size = New System.Drawing.Size(792, 490)
                    cmplayer3.Dock = DockStyle.None
                    cmplayer3.Visible = False
                    cmplayer3.Location = New System.Drawing.Point(5, 5)
                    cmplayer3.Size = New System.Drawing.Size(792, 490)
                    cmplayer4.Dock = DockStyle.None
                    cmplayer4.Visible = False
                    cmplayer4.Location = New System.Drawing.Point(5, 5)
                    cmplayer4.Size = New System.Drawing.Size(792, 490)

                    cmplayer5.Dock = DockStyle.None
                    cmplayer5.Visible = False
                    cmplayer5.Location = New System.Drawing.Point(5, 5)
                    cmplayer5.Size = New System.Drawing.Size(792, 490)

                    ' Hiding all four panels also matters on the signed-in path. There, Timer26
                    ' runs only while all four panels are visible.
                    Panel1.Visible = False
                    Panel2.Visible = False
                    Panel3.Visible = False
                    Panel4.Visible = False

                    WindowState = FormWindowState.Maximized
                    CreatePic12.Visible = False
                    CreatePic12.cmplayer12.Visible = False

                    ' Volume moves back to cmplayer1 at the track bar level. cmplayer12 is muted
                    ' and its URL is cleared.
                    cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                    CreatePic12.cmplayer12.settings.volume = 0
                    CreatePic12.cmplayer12.URL = ""

                    CreatePic12.cmplayer12.Update()

                    AutomaticToolStripMenuItem.Visible = True

                    '-----------------------------------
                    ' FADE IN
                    '-----------------------------------
                    If Not TableLayoutPanel6.Dock = DockStyle.Fill Then
                        ' Adding 0.1 in Double accumulates rounding error, so whether the last
                        ' pass near 1.1 runs depends on that error. Either way, Opacity caps
                        ' values above 1.0.
                        Dim fader As Double = 0.0

                        Do
                            Opacity = (fader)
                            Me.Refresh()
                            Threading.Thread.Sleep(50)
                            fader = fader + 0.1
                        Loop While fader <= 1.1
                    End If
                    ' Full opacity is set even when both fades were skipped because
                    ' TableLayoutPanel6 fills the form.
                    Opacity = 100
                    CreatePic12.Opacity = 100
                    '-----------------------------------

                    Timer9.Enabled = False
                    ' This reverses the timer changes made by ActivateCurrentVideo. Timer2,
                    ' Timer11 and Timer18 restart, while Timer13 stays off so the player swap
                    ' cannot replace the menu view. Timer27 is stopped as well.
                    Timer2.Enabled = True
                    Timer11.Enabled = True
                    Timer13.Enabled = False
                    Timer18.Enabled = True
                    Timer27.Enabled = False
                    ReRunTxt()
                    ' BorderStatus is cleared and saved before the focus checks below, which can
                    ' end the method.
                    My.Settings.BorderStatus = ""
                    My.Settings.Save()

                    ' No focus is taken while FrontPage is visible. Otherwise the form takes focus
                    ' unless TurnBordersOn is checked, and CreateText13 then takes focus when its
                    ' Panel1 is visible.
                    If FrontPage.Visible = True Then
                        Exit Sub
                    Else

                        If frmMain.TurnBordersOn.Checked = True Then

                        Else
                            Focus()
                        End If

                        If CreateText13.Panel1.Visible = True Then
                            CreateText13.Focus()
                            Exit Sub
                        End If

                    End If

                    Exit Sub


                End If

            Else
                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" _
                        Then
                    Timer11.Enabled = True
                Else

                    ' DownloadString blocks the UI thread until the text arrives. A network or
                    ' HTTP error throws, and the outer Catch ends the method with no timer or
                    ' layout change.
                    Dim myWC As New System.Net.WebClient

                    Dim myUND As String = progressload.User.Text + ":" + progressload.Password.Text
                    Dim myUND2 As String = Nothing

                    myUND2 = myWC.DownloadString("https://files.example/permits/usersPermit.txt")

                    ' String.Contains compares ordinally and is case-sensitive, so Option Compare
                    ' Text has no effect on it. For example, user "ann" with password "pw" passes
                    ' when the text contains "ann:pw" anywhere.
                    If myUND2.Contains(myUND) Then

                        AutomaticToolStripMenuItem.Visible = True

                        ' In picture mode, Timer9 follows the Paused setting, and the player-swap,
                        ' Timer2, Timer18 and Timer27 timers stop.
                        If My.Settings.PictureWeb = "Activated" Then
                            If My.Settings.Paused = "Yes" Then
                                Timer9.Enabled = False
                            Else
                                Timer9.Enabled = True
                            End If

                            Timer2.Enabled = False
                            Timer13.Enabled = False
                            Timer18.Enabled = False
                            Timer27.Enabled = False
                            If Panel1.Visible = True And Panel2.Visible = True And Panel3.Visible = True And Panel4.Visible = True Then
                                Timer26.Enabled = True
                            Else
                                Timer26.Enabled = False
                            End If
                        Else
                            ' This branch acts only when all four players are already docked Fill.
                            ' It makes them visible, hides the menu layouts and starts Timer13 as
                            ' the only running timer of those listed. If neither this case nor the
                            ' cmplayer12 case below matches, the layout and timers are left
                            ' unchanged.
                            If cmplayer1.Dock = DockStyle.Fill And cmplayer2.Dock = DockStyle.Fill And cmplayer3.Dock = DockStyle.Fill And cmplayer4.Dock = DockStyle.Fill Then
                                cmplayer1.Dock = DockStyle.Fill
                                cmplayer1.Visible = True
                                cmplayer2.Dock = DockStyle.Fill
                                cmplayer2.Visible = True
                                cmplayer3.Dock = DockStyle.Fill
                                cmplayer3.Visible = True
                                cmplayer4.Dock = DockStyle.Fill
                                cmplayer4.Visible = True
                                MainMenuLayout.Dock = System.Windows.Forms.DockStyle.None
                                MainMenuLayout.Visible = False
                                SpareTableLayout.Dock = System.Windows.Forms.DockStyle.None
                                SpareTableLayout.Visible = False
                                WebPreviewDisplay.Dock = System.Windows.Forms.DockStyle.None
                                WebPreviewDisplay.Visible = False

                                Timer9.Enabled = False
                                Timer2.Enabled = False
                                Timer11.Enabled = False
                                Timer13.Enabled = True
                                Timer18.Enabled = False

                            Else

                                ' This is the same restore with cmplayer12 on CreatePic12 in place
                                ' of cmplayer1.
                                If CreatePic12.cmplayer12.Dock = DockStyle.Fill And cmplayer2.Dock = DockStyle.Fill And cmplayer3.Dock = DockStyle.Fill And cmplayer4.Dock = DockStyle.Fill Then
                                    CreatePic12.cmplayer12.Dock = DockStyle.Fill
                                    CreatePic12.cmplayer12.Visible = True
                                    cmplayer2.Dock = DockStyle.Fill
                                    cmplayer2.Visible = True
                                    cmplayer3.Dock = DockStyle.Fill
                                    cmplayer3.Visible = True
                                    cmplayer4.Dock = DockStyle.Fill
                                    cmplayer4.Visible = True
                                    MainMenuLayout.Dock = System.Windows.Forms.DockStyle.None
                                    MainMenuLayout.Visible = False
                                    SpareTableLayout.Dock = System.Windows.Forms.DockStyle.None
                                    SpareTableLayout.Visible = False
                                    WebPreviewDisplay.Dock = System.Windows.Forms.DockStyle.None
                                    WebPreviewDisplay.Visible = False

                                    Timer9.Enabled = False
                                    Timer2.Enabled = False
                                    Timer11.Enabled = False
                                    Timer13.Enabled = True
                                    Timer18.Enabled = False

                                End If

                            End If

                        End If
                        ' Paused is applied after the layout branches, so it overrides any Timer2
                        ' or Timer9 state set above.
                        If My.Settings.Paused = "Yes" Then
                            Timer2.Enabled = False
                            Timer9.Enabled = False
                        End If

                        ' SoundOff zeroes the shared track bar first, so cmplayer1 picks up 0
                        ' through it. The track bar stays at 0 for later reads.
                        If My.Settings.SoundOff = "Yes" Then
                            frmMain.PlayerTrackBar.Value = 0
                            cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                            CreatePic12.cmplayer12.settings.volume = 0
                        End If

                        ' All three forms are forced fully opaque, and the CreateText13 opacity
                        ' track bar is reset to 0. CreateText13 is then set to allow transparency.
                        Opacity = 100
                        CreatePic12.Opacity = 100
                        CreateText13.Opacity = 100
                        frmMain.CText13OpaTrackBar.Value = 0

                        CreateText13.AllowTransparency = True



                        ' The same focus rules apply as on the local path.
                        If FrontPage.Visible = True Then
                            Exit Sub
                        Else

                            If frmMain.TurnBordersOn.Checked = True Then

                            Else
                                Focus()
                            End If

                            If CreateText13.Panel1.Visible = True Then
                                CreateText13.Focus()
                                Exit Sub
                            End If

                        End If

                    End If
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' WaitForPendingFinalizers lets finalizable objects found by the first collection run their
    ''' finalizers before the working set is trimmed.
    ''' </summary>
    Public Shared Sub FlushMemory()
        Try
            GC.Collect()
            GC.WaitForPendingFinalizers()

            ' Passing -1 for both sizes asks Windows to remove as many pages as it can from the
            ' process working set. The return value is ignored, and any failure is swallowed.
            If (Environment.OSVersion.Platform = PlatformID.Win32NT) Then

                SetProcessWorkingSetSizePtr(System.Diagnostics.Process.GetCurrentProcess().Handle, New IntPtr(-1), New IntPtr(-1))
            End If
        Catch
        End Try
    End Sub

End Class
