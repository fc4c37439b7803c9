' Handles this form's icon, menu and help-item events. One click swaps the view to the fullscreen
' CreatePic12 player behind a fade-in. Hover and leave handlers pause and resume Timer6. Car icon
' clicks force a garbage collection and trim the process working set. Help items load an English
' and a Spanish line into UserMessage and show it. Appearance items restyle panels through the
' shared ColorDialog1, FontDialog1 and OpenFileDialog3. Nearly every handler wraps its body in a
' Try whose empty Catch drops any exception without notice.
Option Strict Off
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on a click of WebJukePictureBox. It switches to the fullscreen CreatePic12 player
    ''' behind a fade-in of this form. Both branches run the same switch, so the view changes
    ''' whether or not ChordsDJWeb has items. On any failure the Catch restores the minimized and
    ''' transparent form and shows the message, though the view may be left half switched.
    ''' </summary>
    Private Sub SilencePictureBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebJukePictureBox.Click
        Try
            ' Returns to the first tab before the layout below is rearranged, so the swap always
            ' starts from that tab whatever was selected.
            TabControl1.SelectedIndex = 0
            Dim myLoc As Point
            myLoc = New Point(10, 10)
            ' Cursor.Position is in screen coordinates, so this puts the pointer near the top-left
            ' corner of the primary screen, away from the icon that was just clicked.
            Cursor.Position = myLoc
            ' All five players are undocked and hidden here. Each branch below does the same
            ' again, so no player stays docked behind the new view.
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
            ' The two branches differ only in where the first player-hiding block sits. A change
            ' made to one branch must be copied to the other, or the result will depend on the
            ' list count.
            If PlayerControl.ChordsDJWeb.Items.Count > 0 Then
                EffectSelect()
                EffectTable()
                EffectWebDisplayer()
                EffectPicture()
                ' Minimizing and setting opacity to zero hide the form while panels are swapped,
                ' so the rearranging is never drawn. The fade loop below then brings it back from
                ' zero.
                Me.WindowState = FormWindowState.Minimized
                Me.Opacity = 0
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                ' CategorySelection becomes the only docked panel of the three, taking the whole
                ' client area in place of SpareTableLayout and WebPreviewDisplay.
                CategorySelection.Dock = DockStyle.Fill
                CategorySelection.Visible = True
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
                ' The player is placed and sized from this form while it is still minimized. The
                ' same two values are copied again after the form is maximized and faded in, which
                ' gives the final size.
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                Me.WindowState = FormWindowState.Maximized
                CreatePic12.WindowState = FormWindowState.Maximized
                ' Five timers are stopped and nothing in this file restarts them. Timer6 is left
                ' out, so it stays under the control of the hover and leave handlers.
                Timer2.Enabled = False
                Timer13.Enabled = False
                Timer11.Enabled = False
                Timer18.Enabled = False
                Timer9.Enabled = False
                ' The step is added as a Double: 0.1 summed ten times is just under 1, so the
                ' counter reaches about 1.0999 before passing 1.1. That gives about twelve passes
                ' of 50 ms, roughly 0.6 s. Form.Opacity clamps values above 1 to 1. Refresh
                ' repaints on each pass because Sleep blocks the UI thread and no messages are
                ' pumped in between.
                For x As Double = 0 To 1.1 Step 0.1
                    Me.Opacity = x
                    Me.Refresh()
                    System.Threading.Thread.Sleep(50)
                Next
                ' Opacity is clamped to the range 0 to 1, so 100 means fully opaque, the same as
                ' 1.0.
                Me.Opacity = 100
                ' The same clamp applies here: 31 is stored as 1.0, so CreatePic12 appears fully
                ' opaque and not partly transparent.
                CreatePic12.Opacity = 31
                ' CreatePic12 is reached through its default form instance, so the same window is
                ' reused each time this runs.
                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = FormWindowState.Maximized
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                ' If FrontPage is visible, focus is left alone. Otherwise this form gets focus
                ' first and then CreateText13 if its Panel1 is showing, so CreateText13 ends up
                ' with focus.
                If FrontPage.Visible = True Then
                Else
                    Me.Focus()
                    If CreateText13.Panel1.Visible = True Then
                        CreateText13.Focus()
                    End If
                End If
            Else
                ' This branch hides the players before the Effect calls, and hides them again
                ' after the panel swap. It ends in the same state as the branch above.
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
                EffectSelect()
                EffectTable()
                EffectWebDisplayer()
                EffectPicture()
                Me.WindowState = FormWindowState.Minimized
                Me.Opacity = 0
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                CategorySelection.Dock = DockStyle.Fill
                CategorySelection.Visible = True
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
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                Me.WindowState = FormWindowState.Maximized
                CreatePic12.WindowState = FormWindowState.Maximized
                Timer2.Enabled = False
                Timer13.Enabled = False
                Timer11.Enabled = False
                Timer18.Enabled = False
                Timer9.Enabled = False
                For x As Double = 0 To 1.1 Step 0.1
                    Me.Opacity = x
                    Me.Refresh()
                    System.Threading.Thread.Sleep(50)
                Next
                Me.Opacity = 100
                CreatePic12.Opacity = 31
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
            ' The form is restored from minimized and made opaque so it is not left invisible. The
            ' five timers stopped above stay stopped.
            If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
            Me.Opacity = 1
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hovering over any icon disables Timer6, and leaving re-enables it, so Timer6 is paused only
    ''' while the pointer rests on an icon. The same pair is repeated for each icon below.
    ''' </summary>
    Private Sub FileExplorerPictureBox_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileExplorerPictureBox.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Re-enables Timer6 when the pointer leaves. A leave with no hover before it still turns the
    ''' timer on.
    ''' </summary>
    Private Sub FileExplorerPictureBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileExplorerPictureBox.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same pause as the file explorer icon: hovering the web juke icon stops Timer6.
    ''' </summary>
    Private Sub WebJukePictureBox_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebJukePictureBox.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resumes Timer6 when the pointer leaves the web juke icon.
    ''' </summary>
    Private Sub WebJukePictureBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebJukePictureBox.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Docks the main menu at the bottom, then blanks the CollageMenu setting and persists it with
    ''' Save.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Try
            MainMenuLayout.Dock = DockStyle.Bottom
            My.Settings.CollageMenu = ""
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Docks the main menu at the top. It writes the same CollageMenu value as the bottom option,
    ''' so the saved setting does not record which edge was chosen.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        Try
            MainMenuLayout.Dock = DockStyle.Top
            My.Settings.CollageMenu = ""
            My.Settings.Save()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' First car icon: hover pauses Timer6, matching the other icons.
    ''' </summary>
    Private Sub CarPictureBox1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox1.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' First car icon: leaving resumes Timer6.
    ''' </summary>
    Private Sub CarPictureBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox1.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Second car icon: hover pauses Timer6.
    ''' </summary>
    Private Sub CarPictureBox2_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox2.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Second car icon: leaving resumes Timer6.
    ''' </summary>
    Private Sub CarPictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox2.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Third car icon: hover pauses Timer6.
    ''' </summary>
    Private Sub CarPictureBox3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox3.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Third car icon: leaving resumes Timer6.
    ''' </summary>
    Private Sub CarPictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox3.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fourth car icon: hover pauses Timer6.
    ''' </summary>
    Private Sub CarPictureBox4_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox4.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fourth car icon: leaving resumes Timer6.
    ''' </summary>
    Private Sub CarPictureBox4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox4.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The four car icon clicks run the same memory trim. Collect, then waiting for finalizers,
    ''' frees managed objects first, so the later trim acts on memory already released.
    ''' </summary>
    Private Sub CarPictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox2.Click
        Try
            GC.Collect()
            GC.WaitForPendingFinalizers()
            ' The trim only runs on the NT family of Windows.
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                ' The call gets the current process handle and -1 for both the minimum and maximum
                ' size. With the Win32 working-set API, that pair asks Windows to remove as many
                ' pages as it can from the working set.
                SetProcessWorkingSetSizePtr(System.Diagnostics.Process.GetCurrentProcess.Handle, New IntPtr(-1), New IntPtr(-1))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same trim as the second car icon.
    ''' </summary>
    Private Sub CarPictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox1.Click
        Try
            GC.Collect()
            GC.WaitForPendingFinalizers()
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                SetProcessWorkingSetSizePtr(System.Diagnostics.Process.GetCurrentProcess.Handle, New IntPtr(-1), New IntPtr(-1))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same trim as the other car icons.
    ''' </summary>
    Private Sub CarPictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox4.Click
        Try
            GC.Collect()
            GC.WaitForPendingFinalizers()
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                SetProcessWorkingSetSizePtr(System.Diagnostics.Process.GetCurrentProcess.Handle, New IntPtr(-1), New IntPtr(-1))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same trim as the other car icons.
    ''' </summary>
    Private Sub CarPictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CarPictureBox3.Click
        Try
            GC.Collect()
            GC.WaitForPendingFinalizers()
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                SetProcessWorkingSetSizePtr(System.Diagnostics.Process.GetCurrentProcess.Handle, New IntPtr(-1), New IntPtr(-1))
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each help item writes its text into UserMessage's ExtWebTimingMsg and then shows
    ''' UserMessage. vbCr splits the English line from the Spanish one. Every later help item
    ''' follows this pattern with its own text.
    ''' </summary>
    Private Sub RightClicYourMouseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RightClicYourMouseToolStripMenuItem.Click
        Try
            UserMessage.ExtWebTimingMsg.Text = "Right Click on your Mouse for more options." + vbCr + "Hacer Clic al botón de la derecha del Ratón para mas opciones."
            UserMessage.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Help text for the web link feature, shown the same way.
    ''' </summary>
    Private Sub ClicOnWebLinksToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClicOnWebLinksToolStripMenuItem.Click
        Try
            UserMessage.ExtWebTimingMsg.Text = "Click on the Texts Links and go to their Web Site." + vbCr + "Hacer Clic a los Enlaces de Textos para subir su Página de Internet."
            UserMessage.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Help text for the picture icons.
    ''' </summary>
    Private Sub ClicOnPictureIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClicOnPictureIconsToolStripMenuItem.Click
        Try
            UserMessage.ExtWebTimingMsg.Text = "Click on the Pictures Icons and access multiple functions." + vbCr + "Hacer Clic a los Iconos y las Fotografías para accesar múltiples funciones."
            UserMessage.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Help text for checking a link's web page.
    ''' </summary>
    Private Sub CheckThisOutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckThisOutToolStripMenuItem.Click
        Try
            UserMessage.ExtWebTimingMsg.Text = "Check the Web Page Site on the Internet." + vbCr + "Verificar la Página del Internet del Enlace."
            UserMessage.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Help text for the picture and meme preview.
    ''' </summary>
    Private Sub DordaRixArtMemesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DordaRixArtMemesToolStripMenuItem.Click
        Try
            UserMessage.ExtWebTimingMsg.Text = "Lets you Preview your Pictures and Internet Pictures or Memes." + vbCr + "Le permite ver de sus Fotografías ó Memes del Internet."
            UserMessage.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Help text for the in-program web preview.
    ''' </summary>
    Private Sub WebPreviewToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebPreviewToolStripMenuItem.Click
        Try
            UserMessage.ExtWebTimingMsg.Text = "Lets you Preview Web Sites on the dordaRix Software." + vbCr + "Le permite ver Páginas del Internet en el Programa de dordaRix."
            UserMessage.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Help text for viewing sites in an external browser.
    ''' </summary>
    Private Sub WebDigestToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebDigestToolStripMenuItem.Click
        Try
            UserMessage.ExtWebTimingMsg.Text = "Lets you view Web Sites on an External Browser." + vbCr + "Le permite ver Páginas del Internet en un Navegador Externo."
            UserMessage.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Help text for the game.
    ''' </summary>
    Private Sub DordaRixGamesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DordaRixGamesToolStripMenuItem.Click
        Try
            UserMessage.ExtWebTimingMsg.Text = "Help Mr. Clic cross the avenue on the dordaRix Game." + vbCr + "Ayuda a Mr. Clic a cruzar la avenida en el Juego de dordaRix."
            UserMessage.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Help text for the collage and players control menu.
    ''' </summary>
    Private Sub UMixToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UMixToolStripMenuItem1.Click
        Try
            UserMessage.ExtWebTimingMsg.Text = "Lets you access the Collage Players Control Menu of the dordaRix Software." + vbCr + "Le permite accesar el Menú de Collage y Reproductores del Programa de dordaRix."
            UserMessage.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreatePictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatePictureBox2.Click
        Try
            ' ContextMenuStrip.Show takes screen coordinates, and MousePosition is in screen
            ' coordinates, so the menu opens at the pointer.
            dordaRixIconOptionsStrip.Show(MousePosition)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On Cancel the dialog is reset to its defaults, which makes black the preselected color.
    ''' ColorDialog1 is shared by several handlers, so one cancel also resets what the next color
    ''' item opens with.
    ''' </summary>
    Private Sub BackgroundColorToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgroundColorToolStripMenuItem2.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                RollingText.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The title is set on each call. On Cancel, Reset clears every dialog property, including
    ''' Title and FileName.
    ''' </summary>
    Private Sub ChangeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeToolStripMenuItem.Click
        Try
            OpenFileDialog3.Title = "dordaRix"
            If OpenFileDialog3.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog3.Reset()
            Else
                ' The old image is kept so it can be disposed only after the panel no longer
                ' refers to it. Image.FromFile keeps its source file locked until the image is
                ' disposed, so this releases the previous file. If FromFile throws, nothing was
                ' assigned and the old background stays.
                Dim oldImage As Image = MainMenuLayout.BackgroundImage
                MainMenuLayout.BackgroundImage = Image.FromFile(OpenFileDialog3.FileName)
                If oldImage IsNot Nothing Then oldImage.Dispose()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the menu background image and disposes the old image, which also releases its file.
    ''' </summary>
    Private Sub NoneToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoneToolStripMenuItem2.Click
        Try
            Dim oldImage As Image = MainMenuLayout.BackgroundImage
            MainMenuLayout.BackgroundImage = Nothing
            If oldImage IsNot Nothing Then oldImage.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets the main menu color, with the same Cancel reset as the other color items.
    ''' </summary>
    Private Sub ChangeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeToolStripMenuItem1.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                MainMenuLayout.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The None option sets solid black instead of clearing the color.
    ''' </summary>
    Private Sub NoneToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoneToolStripMenuItem3.Click
        Try
            MainMenuLayout.BackColor = Color.Black
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On Cancel the shared FontDialog1 is reset, so its next opening starts from the default font.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        Try
            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                CurrentWebPageDisp.Font = FontDialog1.Font
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets the text color of the current web page display.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                CurrentWebPageDisp.ForeColor = ColorDialog1.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets the background color of the current web page display.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                CurrentWebPageDisp.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Help text for the ESC key, which is described as returning to the start view.
    ''' </summary>
    Private Sub ESCKeyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ESCKeyToolStripMenuItem.Click
        Try
            UserMessage.ExtWebTimingMsg.Text = "Refresh to the Initial Start View." + vbCr + "Retornar al Panorama Inicial."
            UserMessage.Show()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets the background color of the top panel, TableLayoutPanel6.
    ''' </summary>
    Private Sub TopBackgroundToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TopBackgroundToolStripMenuItem.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                TableLayoutPanel6.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One chosen color is applied to all three panels that this form swaps between, so the look
    ''' stays the same whichever panel is showing.
    ''' </summary>
    Private Sub CollageMenuBackgroundToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CollageMenuBackgroundToolStripMenuItem.Click
        Try
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                WebPreviewDisplay.BackColor = ColorDialog1.Color
                SpareTableLayout.BackColor = ColorDialog1.Color
                MainMenuLayout.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SearchItToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchItToolStripMenuItem1.Click
        Try
            ' Both radio buttons are checked before doIt runs. If they share a container, checking
            ' the second unchecks the first, leaving RBTextSearch selected.
            RBTextTop.Checked = True
            RBTextSearch.Checked = True
            doIt()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RollingMainMOptIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingMainMOptIcon.Click
        Try
            ' Opens the main options menu at the pointer, using the same screen-coordinate rule as
            ' the icon options menu.
            MainMenuOptionsStrip.Show(MousePosition)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hovering over the options icon pauses Timer6, like the other icons.
    ''' </summary>
    Private Sub RollingMainMOptIcon_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingMainMOptIcon.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Leaving the options icon resumes Timer6.
    ''' </summary>
    Private Sub RollingMainMOptIcon_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingMainMOptIcon.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A click on the ticker opens its menu at the pointer.
    ''' </summary>
    Private Sub RollingText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText.Click
        Try
            RollingTextStrip.Show(MousePosition)
        Catch ex As Exception

        End Try
    End Sub

End Class
