' Partial form code that mainly reacts to clicks, drag-and-drop and menu items. A block of
' radio-button handlers plays the entry picked in one of several list boxes, loading it into this
' form's player and into the player on CreatePic12 while timers are toggled around the switch.
' Other handlers fade the form out, rearrange or restyle it, and fade it back in. Each does this
' by stepping Opacity on the UI thread, with Refresh and Thread.Sleep. The rest load dropped image
' files into picture boxes, gate a menu item on the sign-in fields of progressload, and switch
' color-key transparency and border panels.
Imports System.Runtime.InteropServices
Imports System.Drawing.Drawing2D
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Threading

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every RadioButtonN handler in this file loads ListBox(N−30): here 37 maps to ListBox7 and
    ''' the last, 60, maps to ListBox30. All handlers follow the same timer and URL sequence, so a
    ''' change to one usually has to be repeated in all of them.
    ''' </summary>
    Private Sub RadioButton37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton37.Click
        Try
            ' Timer25 is switched on before anything that can throw, so it stays enabled even when
            ' the URL assignments fail and the Catch runs.
            Timer25.Enabled = True
            ' Timer8 stays off while the sources change and is turned back on after both
            ' players have their new URL, or when setting either URL fails.
            Timer8.Enabled = False
            ' This pause blocks the UI thread for 200 ms after Timer8 is stopped and before any
            ' player source changes, so nothing else on this thread runs in that gap.
            Thread.Sleep(200)
            ' The selected list entry is assigned as the player URL, so whatever the list holds
            ' must be a path or address the player can open. The local player is set first; if
            ' this line throws, CreatePic12's player keeps its old source.
            cmplayer1.URL = ListBox7.SelectedItem
            ' Sets the same item on the player of the other form, so both players point at one
            ' source after a successful click.
            CreatePic12.cmplayer12.URL = ListBox7.SelectedItem
            ' Timer33 is enabled only on the success path, after both URLs are set; a failure
            ' skips it and leaves it in its previous state.
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            ' The error itself is discarded. The only recovery is restarting Timer8, while Timer25
            ' stays on and Timer33 is left untouched.
            Timer8.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as the handler above, reading ListBox8.
    ''' </summary>
    Private Sub RadioButton38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton38.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox8.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox8.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton39.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox9.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox9.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' For example, RadioButton40 reads ListBox10, following the N−30 pairing.
    ''' </summary>
    Private Sub RadioButton40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton40.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox10.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox10.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton41.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox11.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox11.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton42.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox12.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox12.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton43.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox13.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox13.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton44.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox14.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox14.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton45.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox15.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox15.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton46.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox16.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox16.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton47.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox17.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox17.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton48.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox18.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox18.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton49.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox19.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox19.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton50.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox20.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox20.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton51.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox21.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox21.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton52.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox22.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox22.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton53.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox23.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox23.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton54.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox24.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox24.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton55.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox25.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox25.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton56.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox26.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox26.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton57.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox27.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox27.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton58.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox28.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox28.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    Private Sub RadioButton59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton59.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox29.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox29.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Last handler of the block, pairing RadioButton60 with ListBox30.
    ''' </summary>
    Private Sub RadioButton60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton60.Click
        Try
            Timer25.Enabled = True
            Timer8.Enabled = False
            Thread.Sleep(200)
            cmplayer1.URL = ListBox30.SelectedItem
            CreatePic12.cmplayer12.URL = ListBox30.SelectedItem
            Timer33.Enabled = True
            Timer8.Enabled = True
        Catch ex As Exception
            Timer8.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Switches the form to the web preview layout, hiding the players behind a fade-out and
    ''' fade-in. Any exception ends the sequence at the point reached, and the timers at the end
    ''' keep their previous states.
    ''' </summary>
    Private Sub SiteRefreshCat2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SiteRefreshCat2.Click
        Try
            ' Fade-out: n goes 90, 80, … 10, so Opacity steps 0.9 down to 0.1 in nine steps, 100
            ' ms apart. The loop stops once n drops to 0. Refresh is needed because Sleep keeps
            ' the message loop from painting between steps.
            Dim n As Integer = 90
            Do
                Me.Opacity = n / 100
                Me.Refresh()
                Thread.Sleep(100)
                n -= 10
            Loop Until n < 10
            ' The menu layout is undocked but kept visible, while the spare layout is hidden, so
            ' the preview display is the only docked view.
            MainMenuLayout.Dock = DockStyle.None
            MainMenuLayout.Visible = True
            SpareTableLayout.Visible = False
            ' With Dock Fill the preview panel takes all space left by other docked controls.
            WebPreviewDisplay.Dock = DockStyle.Fill
            WebPreviewDisplay.Visible = True
            CategorySelection.Dock = DockStyle.None
            CategorySelection.Visible = False
            CategorySelection2.Dock = DockStyle.None
            CategorySelection2.Visible = False
            ' All five players are undocked and hidden so they neither take layout space nor show
            ' over the preview.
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
            ' Maximizing happens while the form is nearly transparent, so the resize is not seen.
            Me.WindowState = FormWindowState.Maximized
            ' Fade-in: d starts at 0 and rises in tenths every 50 ms until it passes 1.1. Because
            ' tenths add up inexactly in Double, this takes about twelve steps, roughly 0.6 s.
            Dim d As Double = 0
            Do
                Me.Opacity = d
                Me.Refresh()
                Thread.Sleep(50)
                d += 0.1
            Loop Until d > 1.1
            Me.Opacity = 100
            ' After the layout change, Timer9 and Timer13 are stopped and Timer2 and Timer18
            ' started. These states hold only if everything above completed without throwing.
            Timer9.Enabled = False
            Timer2.Enabled = True
            Timer13.Enabled = False
            Timer18.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only file drops are handled. The first path of the dropped set is used and any further files
    ''' are ignored.
    ''' </summary>
    Private Sub CreatePictureBox4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox4.DragDrop
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                Dim pics As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
                Dim currentpicture As String = pics(0)
                'CreatePictureBox klein
                CreatePictureBox1.ImageLocation = currentpicture
                CreatePictureBox4.ImageLocation = currentpicture
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Accepting the drag here is what lets DragDrop fire. Without a file list, Effect stays at its
    ''' default and the drop is refused.
    ''' </summary>
    Private Sub CreatePictureBox4_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox4.DragEnter
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles drops on RunningMan despite the handler name, setting only that control's image to
    ''' the first dropped file.
    ''' </summary>
    Private Sub CreatePictureBox5_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles RunningMan.DragDrop
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                Dim pics As String() = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
                Dim currentpicture As String = pics(0)
                'CreatePictureBox klein
                RunningMan.ImageLocation = currentpicture
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same file-only acceptance rule as the DragEnter handler above, applied to RunningMan.
    ''' </summary>
    Private Sub CreatePictureBox5_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles RunningMan.DragEnter
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens CreateText14 only when the user counts as signed in; otherwise offers to open the
    ''' sign-in form.
    ''' </summary>
    Private Sub ClicToSellSomethingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClicToSellSomethingToolStripMenuItem.Click
        Try
            ' Being signed in is judged solely by both progressload fields being read-only. If
            ' either is editable, the user is treated as signed out. And evaluates both sides.
            If progressload.User.ReadOnly = True And progressload.Password.ReadOnly = True Then
                'CALL STEP
                CreateText14.Show()
                ' Restores the window in case it was minimized, then gives it TopMost and takes
                ' TopMost from progressload, so the two do not compete for the top.
                CreateText14.WindowState = FormWindowState.Normal
                CreateText14.TopMost = True
                progressload.TopMost = False
            Else
                ' Chr(13) inserts line breaks between the English and Spanish halves. The
                ' DialogResult is stored as its Integer value and compared against
                ' DialogResult.Yes below.
                Dim result8 As Integer = MessageBox.Show("To use this feature you have to Sign in. " + Chr(13) + "Would you like to Sign in now?" + Chr(13) + Chr(13) + "Para utilizar esta opción, debe hacer Sign in." + Chr(13) + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                ' Answering No does nothing further, and CreateText14 stays closed.
                If result8 = DialogResult.Yes Then
                    'CALL PROGRESSLOAD
                    progressload.Show()
                    progressload.WindowState = FormWindowState.Normal
                    ' TopMost is swapped the other way round from the signed-in path, so the
                    ' sign-in form comes in front of CreateText14.
                    CreateText14.TopMost = False
                    progressload.TopMost = True
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Turns on color-key transparency: any pixel painted exactly black becomes see-through, so
    ''' every control given a black BackColor here shows through as well.
    ''' </summary>
    Private Sub OnToolStripMenuItem7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnToolStripMenuItem7.Click
        Try
            Me.AllowTransparency = True
            ' The key and the background are the same color, which is what makes the form's own
            ' background disappear.
            Me.TransparencyKey = Color.Black
            Me.BackColor = Color.Black
            CreatePictureBox1.BackColor = Color.Black
            CreatePictureBox4.BackColor = Color.Black
            SplitPictureBox1.BackColor = Color.Black
            SplitPictureBox2.BackColor = Color.Black
            SplitPictureBox3.BackColor = Color.Black
            ' CreateText13 gets the same black key but not a black BackColor here, so only its
            ' black pixels vanish.
            CreateText13.AllowTransparency = True
            CreateText13.TransparencyKey = Color.Black
            WebPreviewDisplay.BackColor = Color.Black
            SpareTableLayout.BackColor = Color.Black
            MainMenuLayout.BackColor = Color.Black
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears only AllowTransparency. The black BackColors and keys set by the On handler stay in
    ''' place, so the form keeps its black look, now opaque.
    ''' </summary>
    Private Sub OffToolStripMenuItem7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffToolStripMenuItem7.Click
        Try
            Me.AllowTransparency = False
            CreateText13.AllowTransparency = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Paints the four border panels one chosen color. Cancelling leaves them unchanged.
    ''' </summary>
    Private Sub BordersColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BordersColorToolStripMenuItem.Click
        Try
            ' Reset on cancel returns the dialog to its default color, so the next time it opens
            ' it does not start from the last choice.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' The same color goes to all four panels, the ones shown by the handler below.
            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the four border panels behind the same fade-out and fade-in used for the layout
    ''' switch, so the panels appear without a visible jump.
    ''' </summary>
    Private Sub OnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnToolStripMenuItem.Click
        Try
            Dim n As Integer = 90
            Do
                Me.Opacity = n / 100
                Me.Refresh()
                Thread.Sleep(100)
                n -= 10
            Loop Until n < 10
            ' These are the panels colored by the border color handler, so a color chosen earlier
            ' is what appears here.
            Panel1.Visible = True
            Panel2.Visible = True
            Panel3.Visible = True
            Panel4.Visible = True
            ' The form is maximized while faded out, so the border panels show at the full screen
            ' size once it fades back in.
            Me.WindowState = FormWindowState.Maximized
            Dim d As Double = 0
            Do
                Me.Opacity = d
                Me.Refresh()
                Thread.Sleep(50)
                d += 0.1
            Loop Until d > 1.1
            Me.Opacity = 100
        Catch ex As Exception
        End Try
    End Sub

End Class
