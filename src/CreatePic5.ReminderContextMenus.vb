Option Compare Text
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer247 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Gates the main form behind a sign-in check. If the user box, the password box or the saved
    ''' sign status is empty, the click only offers a subscription priced from downloaded text.
    ''' Otherwise the permit file must contain the typed credentials. Any exception, including a
    ''' failed download, is swallowed, and the line that unchecks uMix is then skipped.
    ''' </summary>
    Private Sub UMixToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UMixToolStripMenuItem.Click
        Try
            ' Or evaluates every operand before testing. A user of "ana" with an empty password
            ' takes this branch even when SignStatus holds a value.
            If DordaRix.progressload.User.Text = "" Or DordaRix.progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim SubCM745 As New System.Net.WebClient
                Dim MESSAGE2745 As String = "$0.00"
                ' DownloadString blocks the UI thread until the text arrives. If the request
                ' fails, it throws into the empty Catch and no message appears.
                Dim string90 As String = SubCM745.DownloadString("https://files.vendor.example/ClicWorld/ULink/Body/MessageSubscription.txt")
                ' Empty downloaded text leaves no price to quote, so only the contact notice is
                ' shown.
                If string90 = "" Then
                    MsgBox("Please contact us at: http://www.vendor.example")
                Else
                    ' The downloaded text is spliced unchanged into both the English and Spanish
                    ' lines. Yes opens the site in the default browser.
                    If MessageBox.Show("This feature is available for just a: " + string90.ToString + " subscription plan.]" & vbCr & "Would you subscribe now?" & vbCr & vbCr + "Esta opción está disponible por solo " + string90.ToString + " al mes en un plan de subscripción." & vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        System.Diagnostics.Process.Start("http://www.vendor.example")
                    End If
                End If
            Else
                Dim SubCM745 As New System.Net.WebClient
                ' The lookup key is the two boxes joined by a colon, for example user "ana" and
                ' password "pw1" give "ana:pw1".
                Dim MESSAGE2745 As String = DordaRix.progressload.User.Text + ":" + DordaRix.progressload.Password.Text
                Dim string90 As String = SubCM745.DownloadString("https://files.vendor.example/ClicWorld/ULink/Body/usersPermit.txt")
                ' Contains is an ordinal, case-sensitive substring test over the whole downloaded
                ' text, so a match does not depend on line breaks around the key.
                If string90.Contains(MESSAGE2745) Then
                    ' Normal state is set after Show so the main form comes back even if it was
                    ' minimized.
                    DordaRix.frmMain.Show()
                    DordaRix.frmMain.WindowState = FormWindowState.Normal
                Else
                    ' Without a match, Yes leads to the sign-in form and No falls through to the
                    ' subscription offer.
                    If MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " & vbCr & "Would you like to Sign in now?" & vbCr & vbCr + "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." & vbCr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                        ' progressload owns the User and Password boxes read at the top, so what
                        ' is entered there decides the next click.
                        DordaRix.progressload.Show()
                        DordaRix.progressload.WindowState = FormWindowState.Normal
                        uMix.Checked() = False
                    Else
                        ' This repeats the subscription offer of the first branch with its own
                        ' client and its own download.
                        Dim SubCM746 As New System.Net.WebClient
                        Dim MESSAGE2746 As String = "$0.00"
                        Dim string91 As String = SubCM746.DownloadString("https://files.vendor.example/ClicWorld/ULink/Body/MessageSubscription.txt")
                        If string91 = "" Then
                            MsgBox("Please contact us at: http://www.vendor.example")
                            ' This path and the others also uncheck uMix, and the final assignment
                            ' below covers every branch that completes.
                            uMix.Checked() = False
                        Else
                            If MessageBox.Show("This feature is available for just a: [" + string91.ToString + " subscription plan. ]" & vbCr & "Would you like to subscribe now?" & vbCr & vbCr + "Esta opción está disponible por solo [" + string91.ToString + " al mes en un plan de subscripción. ]" & vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                System.Diagnostics.Process.Start("http://www.vendor.example")
                            End If
                        End If
                        uMix.Checked() = False
                    End If
                End If
            End If
            ' Runs after any branch that finishes without an exception, so the item ends unchecked
            ' after a normal click.
            uMix.Checked() = False
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Drag-resizes RollingPicturePanel from CreatePictureBox4. _mouseDown is shared by every
    ''' resize handler here, and MainMenuLayout_MouseDown is the only shown code that sets it True.
    ''' </summary>
    Private Sub CreatePictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox4.MouseMove
        Try
            If _mouseDown Then
                ' e.X is measured inside CreatePictureBox4, so with the pointer at X 250 the panel
                ' becomes 250 pixels wide.
                RollingPicturePanel.Width = e.X
            ElseIf e.X >= RollingPicturePanel.Width - 3 Then
                CreatePictureBox4.Cursor = Cursors.VSplit
                RollingPicturePanel.Cursor = Cursors.VSplit
            Else
                CreatePictureBox4.Cursor = Me.Cursor
                RollingPicturePanel.Cursor = Me.Cursor
            End If
            ' Width and height follow the pointer in the same drag, so a drag resizes both at
            ' once.
            If _mouseDown Then
                RollingPicturePanel.Height = e.Y
            ElseIf e.Y >= CreatePictureBox4.Height - 3 Then
                CreatePictureBox4.Cursor = Cursors.HSplit
                RollingPicturePanel.Cursor = Cursors.HSplit
            ElseIf e.X < RollingPicturePanel.Width - 3 Then
                CreatePictureBox4.Cursor = Me.Cursor
                RollingPicturePanel.Cursor = Me.Cursor
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the shared flag ends any drag. The cursor returns to Hand rather than to the form's
    ''' cursor.
    ''' </summary>
    Private Sub CreatePictureBox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox4.MouseUp
        Try
            _mouseDown = False
            RollingPicturePanel.Cursor = Cursors.Hand
            CreatePictureBox4.Cursor = Cursors.Hand
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The same edge rules are applied to RollingText7 itself, using its own width and height.
    ''' </summary>
    Private Sub RollingText7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText7.MouseMove
        Try
            If _mouseDown Then
                RollingText7.Width = e.X
            ElseIf e.X >= RollingText7.Width - 3 Then
                RollingText7.Cursor = Cursors.VSplit
            Else
                RollingText7.Cursor = Me.Cursor
            End If
            If _mouseDown Then
                RollingText7.Height = e.Y
            ElseIf e.Y >= RollingText7.Height - 3 Then
                RollingText7.Cursor = Cursors.HSplit
            ElseIf e.X < RollingText7.Width - 3 Then
                RollingText7.Cursor = Me.Cursor
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Ends the drag and restores the Hand cursor on RollingText7.
    ''' </summary>
    Private Sub RollingText7_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText7.MouseUp
        Try
            _mouseDown = False
            RollingText7.Cursor = Cursors.Hand
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A right click opens CollageMenuStrip at the screen pointer position. Any button then also
    ''' starts a drag.
    ''' </summary>
    Private Sub MainMenuLayout_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MainMenuLayout.MouseDown
        Try
            If e.Button = MouseButtons.Right Then
                CollageMenuStrip.Show(MousePosition)
            End If
        Catch : End Try
        Try
            _mouseDown = True
            ' Undocking lets the layout keep the size a drag gives it. The saved CollageMenu value
            ' persists across runs.
            MainMenuLayout.Dock = DockStyle.None
            My.Settings.CollageMenu = "Activated"
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A layout under 10 by 10 is restored to 790 by 162. Both sides must be small, so 5 by 40 is
    ''' left as it is.
    ''' </summary>
    Private Sub MainMenuLayout_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MainMenuLayout.MouseUp
        Try
            _mouseDown = False
            If MainMenuLayout.Width < 10 And MainMenuLayout.Height < 10 Then
                MainMenuLayout.Size = New System.Drawing.Size(790, 162)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A right click selects RBTextTop, the same option the search handlers set before calling
    ''' doIt.
    ''' </summary>
    Private Sub CurrentWebPageDisp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CurrentWebPageDisp.MouseDown
        Try
            If e.Button = MouseButtons.Right Then
                RBTextTop.Checked() = True
            End If
        Catch : End Try
    End Sub

    Private Sub CurrentWebPageDisp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CurrentWebPageDisp.MouseUp
        'Nothing
    End Sub

    ''' <summary>
    ''' doIt runs with whatever CurrentWebPageDisp already holds, after the search option is
    ''' selected.
    ''' </summary>
    Private Sub SearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click
        Try
            RBTextSearch.Checked = True
            doIt()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pairs with Reminder_MouseHover, restarting the player timer and Timer247 when the pointer
    ''' leaves. The 50 ms sleep blocks the UI thread.
    ''' </summary>
    Private Sub CurrentWebPageDisp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentWebPageDisp.MouseLeave
        Try
            Threading.Thread.Sleep(50)
            DordaRix.PlayerControl.Timer365.Enabled = True
            Timer247.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Moves the pointer to screen point 10,10 and fades the form out. It then hides the players,
    ''' shows the web preview, reconnects, restarts the timers, reloads music and pictures, and
    ''' fades back in.
    ''' </summary>
    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        Try
            Dim P As New Point(10, 10)
            Cursor.Position = P
            Dim o As Integer = 90
            ' o takes the values 90, 80 and so on down to 10, which is nine steps of 100 ms. The
            ' loop exits when o reaches 0.
            Do Until o < 10
                Me.Opacity = o / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
                o = o - 10
            Loop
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
            SpareTableLayout.Visible = False
            MainMenuLayout.Dock = DockStyle.None
            MainMenuLayout.Visible = True
            WebPreviewDisplay.Dock = DockStyle.Fill
            WebPreviewDisplay.Visible = True
            ' These reload steps run while opacity is still 0.1 from the fade-out.
            Connect()
            DordaRix.PlayerControl.Timer365.Start()
            Timer247.Start()
            Timer7.Start()
            MusicSelectionsCollage()
            GetPictures()
            DordaRix.PlayerControl.webing()
            Dim x As Double = 0
            ' x is a Double, so rounding drift decides whether the loop makes 11 or 12 passes.
            ' Opacity above 1.0 is clamped.
            Do Until x > 1.1
                Me.Opacity = x
                Me.Refresh()
                Threading.Thread.Sleep(50)
                x = x + 0.1
            Loop
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Dock stays None when hiding, so the layout keeps its dragged size when it is shown again.
    ''' </summary>
    Private Sub HideToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem.Click
        Try
            MainMenuLayout.Visible = False
            MainMenuLayout.Dock = DockStyle.None
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the layout again with Dock left at None, so its last size and position are kept.
    ''' </summary>
    Private Sub ViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewToolStripMenuItem.Click
        Try
            MainMenuLayout.Visible = True
            MainMenuLayout.Dock = DockStyle.None
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts a new Explorer window at its default location.
    ''' </summary>
    Private Sub FileExplorerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileExplorerToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start("explorer.exe")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' InputBox returns an empty string on Cancel, so Cancel shows an empty visible reminder.
    ''' </summary>
    Private Sub RemindMeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemindMeToolStripMenuItem.Click
        Try
            Dim userInputREM As String = InputBox("Enter Reminder." & vbCr & vbCr & "Entrar Recordatorio.", "dordaRix Reminder", "")
            Reminder.Text = userInputREM.ToString
            Reminder.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides the reminder and clears its text.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        Try
            Reminder.Visible = False
            Reminder.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' FontDialog1 is shared with ToolStripMenuItem11. Cancel resets it, so the next dialog opens
    ''' with the default font.
    ''' </summary>
    Private Sub FontToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem2.Click
        Try
            Dim result As DialogResult
            result = FontDialog1.ShowDialog
            If result = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                Reminder.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ColorDialog1 is shared with ToolStripMenuItem12. Cancel resets it to its default color.
    ''' </summary>
    Private Sub ColorToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorToolStripMenuItem2.Click
        Try
            Dim result As DialogResult
            result = ColorDialog1.ShowDialog
            If result = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                Reminder.ForeColor = ColorDialog1.Color
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The reminder text becomes the query, and the options are set before doIt reads them.
    ''' </summary>
    Private Sub SearchItToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchItToolStripMenuItem.Click
        Try
            CurrentWebPageDisp.Text = Reminder.Text
            RBTextTop.Checked() = True
            RBTextSearch.Checked = True
            doIt()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog handling as the reminder font, applied to RollingText.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Try
            Dim result As DialogResult
            result = FontDialog1.ShowDialog
            If result = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                RollingText.Font = FontDialog1.Font
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same dialog handling as the reminder color, applied to RollingText.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Try
            Dim result As DialogResult
            result = ColorDialog1.ShowDialog
            If result = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                RollingText.ForeColor = ColorDialog1.Color
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stopping Timer6 freezes the scrolling items, so the reminder stays still under the pointer.
    ''' MouseLeave restarts all three timers.
    ''' </summary>
    Private Sub Reminder_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reminder.MouseHover
        Try
            Timer6.Enabled = False
            DordaRix.PlayerControl.Timer365.Enabled = False
            Timer247.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Waits 50 ms on the UI thread, then restarts the scroller, the player timer and Timer247.
    ''' </summary>
    Private Sub Reminder_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Reminder.MouseLeave
        Try
            Threading.Thread.Sleep(50)
            Timer6.Enabled = True
            DordaRix.PlayerControl.Timer365.Enabled = True
            Timer247.Enabled = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles three cases: both lists empty, only the web list filled, or the local list filled.
    ''' If nothing is selected, ToString on Nothing throws and no message is shown.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Try
            If ChordsDJList1.Items.Count <= 0 And DordaRix.PlayerControl.ChordsDJWeb.Items.Count <= 0 Then
                DordaRix.UserMessage.ExtWebTimingMsg.Text = "Add Selections." & vbCr & "Añadir Selecciones."
                DordaRix.UserMessage.Show()
            ElseIf ChordsDJList1.Items.Count <= 0 And DordaRix.PlayerControl.ChordsDJWeb.Items.Count > 0 Then
                DordaRix.UserMessage.ExtWebTimingMsg.Text = "Now Playing: " + DordaRix.PlayerControl.ChordsDJList1.SelectedItem.ToString
                DordaRix.UserMessage.Show()
            ElseIf ChordsDJList1.Items.Count > 0 Then
                DordaRix.UserMessage.ExtWebTimingMsg.Text = "Now Playing: " + ChordsDJList1.SelectedItem.ToString
                DordaRix.UserMessage.Show()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows a fixed instruction in the shared message form.
    ''' </summary>
    Private Sub ThePlayersAreNotPlayingToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThePlayersAreNotPlayingToolStripMenuItem.Click
        Try
            DordaRix.UserMessage.ExtWebTimingMsg.Text = "Clic on the Green Icon to Reset the Players. "
            DordaRix.UserMessage.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' MousePosition is in screen coordinates, which is what ContextMenuStrip.Show expects.
    ''' </summary>
    Private Sub SplitPictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SplitPictureBox1.MouseDown
        Try
            If e.Button = MouseButtons.Right Then
                CollagePicStrip1.Show(MousePosition)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' The Nothing check skips the message when no picture entry is selected.
    ''' </summary>
    Private Sub CurrentPictureLocationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentPictureLocationToolStripMenuItem.Click
        Try
            If ListBox32.SelectedItem IsNot Nothing Then
                DordaRix.UserMessage.ExtWebTimingMsg.Text = "Now Displaying: " + ListBox32.SelectedItem.ToString
                DordaRix.UserMessage.Show()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens CollagePicStrip2 at the pointer on a right click.
    ''' </summary>
    Private Sub SplitPictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SplitPictureBox2.MouseDown
        Try
            If e.Button = MouseButtons.Right Then
                CollagePicStrip2.Show(MousePosition)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Opens CollagePicStrip3 at the pointer on a right click.
    ''' </summary>
    Private Sub SplitPictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SplitPictureBox3.MouseDown
        Try
            If e.Button = MouseButtons.Right Then
                CollagePicStrip3.Show(MousePosition)
            End If
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Reports ListBox33's selection, but only when one exists.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Try
            If ListBox33.SelectedItem IsNot Nothing Then
                DordaRix.UserMessage.ExtWebTimingMsg.Text = "Now Displaying: " + ListBox33.SelectedItem.ToString
                DordaRix.UserMessage.Show()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reports ListBox34's selection, but only when one exists.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Try
            If ListBox34.SelectedItem IsNot Nothing Then
                DordaRix.UserMessage.ExtWebTimingMsg.Text = "Now Displaying: " + ListBox34.SelectedItem.ToString
                DordaRix.UserMessage.Show()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ImageLocation is Nothing when the image was not loaded from a path, and then no message
    ''' appears.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        Try
            If CreatePictureBox1.ImageLocation IsNot Nothing Then
                DordaRix.UserMessage.ExtWebTimingMsg.Text = "Now Displaying: " + CreatePictureBox1.ImageLocation.ToString
                DordaRix.UserMessage.Show()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same action as the File Explorer menu item.
    ''' </summary>
    Private Sub FileExplorerPictureBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FileExplorerPictureBox.Click
        Try
            System.Diagnostics.Process.Start("explorer.exe")
        Catch ex As Exception
        End Try
    End Sub

End Class
