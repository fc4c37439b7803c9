' Returns the form from a secondary view to its main menu layout, and handles an address box whose
' text is opened in the default browser or passed to a search. EscapeRoutine fades this form out,
' rearranges its panels and hides the cmplayer controls, then fades back in. It also clears
' persisted settings, switches several timers and fades out and hides CreatePic12. Option Compare
' Text makes the = comparisons in this file case-insensitive, but it does not affect
' String.Contains.
Option Compare Text

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel5 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Each fade calls Thread.Sleep on the UI thread, so the form does not respond for about two
    ''' seconds in total. Any exception is swallowed, which can leave the form half-rearranged or
    ''' partly transparent.
    ''' </summary>
    Sub EscapeRoutine()
        Try
            Timer27.Enabled = False
            ' i runs 90, 80, … 10, giving nine steps of Opacity 0.9 down to 0.1, each 100 ms
            ' apart.
            For i As Integer = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            Panel4.Visible = False
            MainMenuLayout.Dock = Windows.Forms.DockStyle.None
            MainMenuLayout.Visible = True
            SpareTableLayout.Visible = False

            WebPreviewDisplay.Dock = Windows.Forms.DockStyle.Fill
            WebPreviewDisplay.Visible = True
            TableLayoutPanel6.Visible = True
            RollingText.Visible = True
            Panel5.Dock = Windows.Forms.DockStyle.Fill
            CurrentWebPageDisp.TextAlign = HorizontalAlignment.Center

            ' One Control variable is reused to undock and hide cmplayer1 through cmplayer5 in
            ' turn.
            Dim mnu As Control = Me.cmplayer1
            mnu.Dock = Windows.Forms.DockStyle.None
            mnu.Visible = False
            mnu = Me.cmplayer2
            mnu.Dock = Windows.Forms.DockStyle.None
            mnu.Visible = False
            mnu = Me.cmplayer3
            mnu.Dock = Windows.Forms.DockStyle.None
            mnu.Visible = False
            mnu = Me.cmplayer4
            mnu.Dock = Windows.Forms.DockStyle.None
            mnu.Visible = False
            mnu = Me.cmplayer5
            mnu.Dock = Windows.Forms.DockStyle.None
            mnu.Visible = False
            CategorySelection.Dock = Windows.Forms.DockStyle.None
            CategorySelection.Visible = False
            CategorySelection2.Dock = Windows.Forms.DockStyle.None
            CategorySelection2.Visible = False

            RunningMan.Visible = True
            Me.WindowState = FormWindowState.Maximized

            ' A Double counter accumulates rounding error, so the last step may land just below or
            ' above 1.0.
            For i As Double = 0 To 1.1 Step 0.1
                Me.Opacity = i
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
            ' Form.Opacity clamps values above 1.0, so this leaves the form fully opaque whatever
            ' the loop reached.
            Me.Opacity = 100
            ' Because of Option Compare Text, "yes" or "YES" also disables Timer9.
            If My.Settings.Paused = "Yes" Then
                Timer9.Enabled = False
            Else
                Timer9.Enabled = True
            End If

            ' Save is called after each change, so these values persist even if a later step
            ' throws.
            My.Settings.WebJukeOn = "Off"
            My.Settings.Save()

            My.Settings.PictureWeb = "" 'settings
            My.Settings.Save()
            My.Settings.AllVideosActive = "" 'settings
            My.Settings.Save()

            Timer2.Enabled = True
            Timer13.Enabled = False
            Timer18.Enabled = True

            ' CreatePic12 gets the same nine-step fade-out before it and its player are hidden.
            For i As Integer = 90 To 10 Step -10
                CreatePic12.Opacity = i / 100
                CreatePic12.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            CreatePic12.Visible = False
            CreatePic12.cmplayer12.Visible = False

            RunningMan.Visible = True
            ' Focus is taken only when FrontPage is hidden. If CreateText13's Panel1 is showing,
            ' CreateText13 takes focus last.
            If FrontPage.Visible = True Then
                Exit Sub
            Else
                Me.Focus()
                If CreateText13.Panel1.Visible = True Then
                    CreateText13.Focus()
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Sub eraseLinks()
    End Sub


    Sub GroupControlQtys()
    End Sub


    Private Sub ClicGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClicGo.Click
        Try
            If CurrentWebPageDisp.Text.Contains(".gov") Or CurrentWebPageDisp.Text.Contains(".int") Or CurrentWebPageDisp.Text.Contains(".mobi") Or CurrentWebPageDisp.Text.Contains(".ca") Or CurrentWebPageDisp.Text.Contains(".es") Or CurrentWebPageDisp.Text.Contains(".tel") Or CurrentWebPageDisp.Text.Contains(".biz") Or CurrentWebPageDisp.Text.Contains(".us") Or CurrentWebPageDisp.Text.Contains(".me") Or CurrentWebPageDisp.Text.Contains(".co") Or CurrentWebPageDisp.Text.Contains(".edu") Or CurrentWebPageDisp.Text.Contains(".com") Or CurrentWebPageDisp.Text.Contains(".org") Or CurrentWebPageDisp.Text.Contains(".net") Or CurrentWebPageDisp.Text.Contains(".tv") Or CurrentWebPageDisp.Text.Contains(".info") Then
                Process.Start("http://" & CurrentWebPageDisp.Text)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only Enter (character code 13) acts. Text that looks like a domain opens in the browser and
    ''' returns early; any other text goes to doIt with both radio buttons checked. Errors from that
    ''' work are shown, while errors outside it are silently ignored.
    ''' </summary>
    Private Sub CurrentWebPageDisp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CurrentWebPageDisp.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                Try

                    RBTextTop.Checked = True
                    RBTextSearch.Checked = True

                    If CurrentWebPageDisp.Text.Contains(".gov") Or CurrentWebPageDisp.Text.Contains(".int") Or CurrentWebPageDisp.Text.Contains(".mobi") Or CurrentWebPageDisp.Text.Contains(".ca") Or CurrentWebPageDisp.Text.Contains(".es") Or CurrentWebPageDisp.Text.Contains(".tel") Or CurrentWebPageDisp.Text.Contains(".biz") Or CurrentWebPageDisp.Text.Contains(".us") Or CurrentWebPageDisp.Text.Contains(".me") Or CurrentWebPageDisp.Text.Contains(".co") Or CurrentWebPageDisp.Text.Contains(".edu") Or CurrentWebPageDisp.Text.Contains(".com") Or CurrentWebPageDisp.Text.Contains(".org") Or CurrentWebPageDisp.Text.Contains(".net") Or CurrentWebPageDisp.Text.Contains(".tv") Or CurrentWebPageDisp.Text.Contains(".info") Then
                        Process.Start("http://" & CurrentWebPageDisp.Text)
                        Exit Sub
                    End If
                    RBTextTop.Checked = True
                    RBTextSearch.Checked = True
                    doIt()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Closes this form and ignores any exception raised while closing.
    ''' </summary>
    Private Sub ExitClic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitClic.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub


End Class
