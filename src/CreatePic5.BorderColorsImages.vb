Option Compare Text

Imports Microsoft.Win32
Imports System
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports AxWMPLib
Imports System.Timers
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Net
Imports System.Net.Mail
Imports System.Drawing
Imports System.ComponentModel
Imports System.Threading
Imports System.Windows
Imports System.Runtime.CompilerServices


Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the track bar to 100 first, so player 1 reads back 100 on the next line. Players 2 to 4
    ''' take their own track bar values, and the player on CreatePic12 is muted and its Timer15
    ''' stopped. If PlayerTrackBar's Maximum is below 100, TrackBar raises
    ''' ArgumentOutOfRangeException here, the Catch swallows it, and nothing after this line runs,
    ''' including the settings save.
    ''' </summary>
    Private Sub OnToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnToolStripMenuItem6.Click
        Try
            '-
            frmMain.PlayerTrackBar.Value = 100
            cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value 'Set Volume to selected level on the player volume
            CreatePic12.cmplayer12.settings.volume = 0 'Turn Off second player volume
            cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
            cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
            cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
            '-
            CreatePic12.Timer15.Enabled = False 'Turn Off Second Player
            '-
            cmplayer1.Update()
            CreatePic12.cmplayer12.Update()
            ' SoundOff is cleared and saved at once, so the change is persisted before the handler
            ' returns.
            My.Settings.SoundOff = ""
            My.Settings.Save()
            '-
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' The handler has three outcomes. With no user name, password or SignStatus, it shows a
    ''' subscription offer and stops. If "user:password" is found in the downloaded permit list, it
    ''' opens CreateText15. Otherwise it asks the user to sign in and falls back to the subscription
    ''' offer on No. Any download or display failure is swallowed by the Catch, so the user then
    ''' sees nothing.
    ''' </summary>
    Private Sub AnnotationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnnotationToolStripMenuItem.Click
        Try
            '-
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim wcClient As WebClient = New WebClient()
                Dim sa As String = "$0.00"
                ' DownloadString blocks the UI thread until the reply arrives. The text it returns
                ' is shown as the plan's price in both languages of the prompt below.
                Dim myValue As String = wcClient.DownloadString("https://downloads.photo-vendor.example/ULink/Body/MessageSubscription.txt")
                '-
                If myValue = "" Then
                    MsgBox("Please contact us at: http://www.photo-vendor.example")
                    Exit Sub
                End If
                '-
                If MessageBox.Show("This feature is available for just a: " + myValue.ToString + " subscription plan.]" + ControlChars.Cr + "Would you subscribe now?" + ControlChars.Cr + ControlChars.Cr + "Esta opción está disponible por solo " + myValue.ToString + " al mes en un plan de subscripción." + ControlChars.Cr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Process.Start("http://www.photo-vendor.example")
                End If
                '-
                Exit Sub
                '-
            End If
            '-
            Dim y As WebClient = New WebClient
            ' Builds the key to look for. For example, user "ann" with password "p1" gives
            ' "ann:p1".
            Dim x As String = progressload.User.Text + ":" + progressload.Password.Text
            ' The whole permit list is one string. The check below is a case-sensitive substring
            ' search in it, because String.Contains ignores Option Compare Text.
            Dim cl1 As String = y.DownloadString("https://downloads.photo-vendor.example/ULink/Body/usersPermit.txt")
            '-
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim wcClient As WebClient = New WebClient()
                Dim sa As String = "$0.00"
                Dim myValue As String = wcClient.DownloadString("https://downloads.photo-vendor.example/ULink/Body/MessageSubscription.txt")
                '-
                If myValue = "" Then
                    MsgBox("Please contact us at: http://www.photo-vendor.example")
                ElseIf MessageBox.Show("This feature is available for just a: " + myValue.ToString + " subscription plan.]" + ControlChars.Cr + "Would you subscribe now?" + ControlChars.Cr + ControlChars.Cr + "Esta opción está disponible por solo " + myValue.ToString + " al mes en un plan de subscripción." + ControlChars.Cr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Process.Start("http://www.photo-vendor.example")
                End If
                '-

                '-
            ElseIf cl1.Contains(x) Then
                CreateText15.Show()
                CreateText15.WindowState = FormWindowState.Normal
            ElseIf MessageBox.Show("To use this feature you have to Sign in. " + ControlChars.Cr + "Would you like to Sign in now?" + ControlChars.Cr + ControlChars.Cr + "Para utilizar esta opción, debe hacer Sign in." + ControlChars.Cr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                progressload.Show()
                progressload.WindowState = FormWindowState.Normal
            Else
                '-
                Dim wcClient As WebClient = New WebClient
                Dim sa As String = "$0.00"
                ' Same price download and prompt as the first branch, with the price shown in
                ' square brackets.
                Dim myValue As String = wcClient.DownloadString("https://downloads.photo-vendor.example/ULink/Body/MessageSubscription.txt")
                '-
                If myValue = "" Then
                    MsgBox("Please contact us at: http://www.photo-vendor.example")
                ElseIf MessageBox.Show("This feature is available for just a: [" + myValue.ToString + " subscription plan. ]" + ControlChars.Cr + "Would you like to subscribe now?" + ControlChars.Cr + ControlChars.Cr + "Esta opción está disponible por solo [" + myValue.ToString + " al mes en un plan de subscripción. ]" + ControlChars.Cr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    Process.Start("http://www.photo-vendor.example")
                End If
                '-

            End If
            '-
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Picks one colour for all four panels. Cancel only resets the dialog, so its next opening
    ''' starts from its defaults and the panels stay as they are.
    ''' </summary>
    Private Sub Panel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel2.Click
        Try
            '-
            If (ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                '-
                Panel1.BackgroundImage = Nothing
                ' Background images are cleared first because a panel paints its BackgroundImage
                ' over its BackColor, which would hide the new colour.
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing
                '-
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
                '-
                BorderPictureBox4.Visible = False
                BorderPictureBox3.Visible = False
                BorderPictureBox2.Visible = False
                BorderPictureBox1.Visible = False
                ' Unlike BorderPictureBox2_Click, which otherwise does the same, this also stops
                ' Timer26.
                Timer26.Enabled = False
                '-
            End If
            '-
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick one file that becomes the BackgroundImage of all four border boxes, which
    ''' then share a single Image instance.
    ''' </summary>
    Private Sub Panel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel4.Click
        Try
            '-
            OpenFileDialog2.Title = "dordaRix"
            If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog2.Reset()
            Else
                '-
                Dim oldImages() As Image = {BorderPictureBox4.BackgroundImage, BorderPictureBox3.BackgroundImage, BorderPictureBox2.BackgroundImage, BorderPictureBox1.BackgroundImage}
                ' The old images are captured before anything changes. If LoadBorderImage throws
                ' on an unreadable or non-image file, the Catch leaves all four boxes untouched.
                Dim newImage As Image = LoadBorderImage(OpenFileDialog2.FileName)
                BorderPictureBox4.BackgroundImage = newImage
                BorderPictureBox3.BackgroundImage = newImage
                BorderPictureBox2.BackgroundImage = newImage
                BorderPictureBox1.BackgroundImage = newImage
                ' Disposal comes only after every box holds the new image, so no box is left
                ' painting a disposed one. The shared instance from a previous pick appears four
                ' times in oldImages and is disposed once.
                DisposeBorderImages(oldImages)
                '-
                BorderPictureBox4.Visible = True
                BorderPictureBox3.Visible = True
                BorderPictureBox2.Visible = True
                BorderPictureBox1.Visible = True
                Timer26.Enabled = False
                '-
            End If
            '-
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' MouseHover fires once the pointer rests on the picture. Together with MouseLeave, this
    ''' pauses Timer6 while the pointer is over CreatePictureBox10.
    ''' </summary>
    Private Sub CreatePictureBox10_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatePictureBox10.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception : End Try
    End Sub

    Private Sub CreatePictureBox10_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatePictureBox10.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Clears the URL of all five players here and of the one on CreatePic12, restores player 1's
    ''' volume and mutes CreatePic12's. WebJukeOn is saved as "Off" before MusicSelectionsCollage is
    ''' called.
    ''' </summary>
    Private Sub CreatePictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatePictureBox10.Click
        Try
            cmplayer1.URL = ""
            cmplayer2.URL = ""
            cmplayer3.URL = ""
            cmplayer4.URL = ""
            cmplayer5.URL = ""
            CreatePic12.cmplayer12.URL = ""
            '-
            cmplayer1.settings.volume = 100
            CreatePic12.cmplayer12.settings.volume = 0
            My.Settings.WebJukeOn = "Off"
            My.Settings.Save()
            MusicSelectionsCollage()
        Catch ex As Exception : End Try
    End Sub

    Private Sub PostTouClicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostToDordaRixToolStripMenuItem.Click
        Try
            ' Being signed in is judged only by both progressload text boxes being ReadOnly. And
            ' evaluates both sides.
            If progressload.User.ReadOnly = True And progressload.Password.ReadOnly = True Then
                CreateText14.Show()
                CreateText14.WindowState = FormWindowState.Normal
                ' TopMost is swapped between the two forms in each branch, so whichever form was
                ' just shown sits above the other.
                CreateText14.TopMost = True
                progressload.TopMost = False
            ElseIf MessageBox.Show("To use this feature you have to Sign in. " + ControlChars.Cr + "Would you like to Sign in now?" + ControlChars.Cr + ControlChars.Cr + "Para utilizar esta opción, debe hacer Sign in." + ControlChars.Cr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                progressload.Show()
                progressload.WindowState = FormWindowState.Normal
                CreateText14.TopMost = False
                progressload.TopMost = True
            End If
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Animates CreatePictureBox1 in the direction of the checked radio button: 4 is top to bottom,
    ''' 8 bottom to top, 1 left to right and 2 right to left. The effect fields are ORed in. For
    ''' example, left to right with Activate and Blend ticked gives 1 Or &amp;H20000 Or &amp;H80000
    ''' = &amp;HA0001.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Try
            If rbTB.Checked = True Then
                ' CType throws InvalidCastException on empty or non-numeric speed text. The Catch
                ' then skips both the animation and ReRun.
                AnimateWindow(CreatePictureBox1.Handle.ToInt32, CType(txtSpeed.Text, Integer), 4 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf rbBT.Checked = True Then
                AnimateWindow(CreatePictureBox1.Handle.ToInt32, CType(txtSpeed.Text, Integer), 8 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf rbLR.Checked = True Then
                AnimateWindow(CreatePictureBox1.Handle.ToInt32, CType(txtSpeed.Text, Integer), 1 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf rbRL.Checked = True Then
                AnimateWindow(CreatePictureBox1.Handle.ToInt32, CType(txtSpeed.Text, Integer), 2 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf rbRL.Checked = True Then
                AnimateWindow(CreatePictureBox1.Handle.ToInt32, CType(txtSpeed.Text, Integer), 1 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            End If
            ' Runs after the animation call returns and restores the visibility that ReRun sets.
            ReRun()
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Same direction logic as Label8_Click, applied to SpareTableLayout instead of
    ''' CreatePictureBox1.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Try
        If rbTB.Checked = True Then
            AnimateWindow(SpareTableLayout.Handle.ToInt32, CType(txtSpeed.Text, Integer), 4 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
        ElseIf rbBT.Checked = True Then
            AnimateWindow(SpareTableLayout.Handle.ToInt32, CType(txtSpeed.Text, Integer), 8 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
        ElseIf rbLR.Checked = True Then
            AnimateWindow(SpareTableLayout.Handle.ToInt32, CType(txtSpeed.Text, Integer), 1 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
        ElseIf rbRL.Checked = True Then
            AnimateWindow(SpareTableLayout.Handle.ToInt32, CType(txtSpeed.Text, Integer), 2 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
        ElseIf rbRL.Checked = True Then
            AnimateWindow(SpareTableLayout.Handle.ToInt32, CType(txtSpeed.Text, Integer), 1 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
        End If
        ReRun()
        Catch ex As Exception : End Try
    End Sub

    Private Sub Timer18_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer18.Tick
        Try
            Dim myResult As Integer
            Dim myRnd As New Random
            ' Next(1, 7) returns 1 to 6, and each value selects tab index value minus 1, so 0 to
            ' 5. For example, 4 selects index 3.
            myResult = myRnd.Next(1, 7)
            If myResult = 1 Then
                TabControl1.SelectedIndex = 0
            ElseIf myResult = 2 Then
                TabControl1.SelectedIndex = 1
            ElseIf myResult = 3 Then
                TabControl1.SelectedIndex = 2
            ElseIf myResult = 4 Then
                TabControl1.SelectedIndex = 3
            ElseIf myResult = 5 Then
                TabControl1.SelectedIndex = 4
            ElseIf myResult = 6 Then
                TabControl1.SelectedIndex = 5
            End If
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Runs only while the mouse button is held on Panel3 or BorderPictureBox3, whose MouseDown and
    ''' MouseUp turn it on and off. Each tick grows all four panels 5 pixels each way, so ten ticks
    ''' add 50 to both width and height.
    ''' </summary>
    Private Sub Timer19_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer19.Tick
        Try
            Panel1.Width += 5
            Panel2.Width += 5
            Panel3.Width += 5
            Panel4.Width += 5
            '-
            Panel1.Height += 5
            Panel2.Height += 5
            Panel3.Height += 5
            Panel4.Height += 5
            '-

            '-
        Catch ex As Exception : End Try
    End Sub
    '-
    Private Sub Timer20_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer20.Tick
        ' The shrinking counterpart of Timer19, driven by holding the button on Panel1 or
        ' BorderPictureBox1. Ten ticks take 50 pixels off each dimension.
        Try
            Panel1.Width -= 5
            Panel2.Width -= 5
            Panel3.Width -= 5
            Panel4.Width -= 5
            '-
            Panel1.Height -= 5
            Panel2.Height -= 5
            Panel3.Height -= 5
            Panel4.Height -= 5
            '-

        Catch ex As Exception : End Try
    End Sub
    '-
    Private Sub Panel1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel1.DragDrop
        ' Shows BorderPictureBox1 on any drop. Effect is set only for file drops, and nothing is
        ' loaded here.
        Try
            '-
            BorderPictureBox1.Visible = True
            '-
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                '-
                e.Effect = DragDropEffects.All

            End If
        Catch ex As Exception : End Try
    End Sub

    Private Sub Panel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDoubleClick
        '-
    End Sub
    '-
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        ' Press and hold starts the shrink timer; the MouseUp handler below stops it.
        Try
            Timer20.Enabled = True
        Catch ex As Exception : End Try
    End Sub

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer20.Enabled = False
        Catch ex As Exception : End Try
    End Sub

    '-
    Private Sub Panel3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel3.DragEnter
        ' BorderPictureBox3 appears as soon as any drag enters. Only a file drag gets an effect.
        Try
            '-
            BorderPictureBox3.Visible = True
            '-
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                e.Effect = DragDropEffects.All

            End If
        Catch ex As Exception : End Try
    End Sub
    '-
    Private Sub Panel3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
        ' Double-clicking Panel3 hides SpareTableLayout but leaves its Dock as it is.
        Try
            '-
            SpareTableLayout.Visible = False
            '-
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Press and hold grows the panels through Timer19 until MouseUp.
    ''' </summary>
    Private Sub Panel3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDown
        Try
            Timer19.Enabled = True

        Catch ex As Exception : End Try
    End Sub

    Private Sub Panel3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseUp
        Try
            Timer19.Enabled = False
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Same flow as Panel4_Click, but the file goes into Image, which a PictureBox draws over its
    ''' BackgroundImage, so both can be set at once.
    ''' </summary>
    Private Sub BorderPictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorderPictureBox4.Click
        Try
            '-
            OpenFileDialog2.Title = "dordaRix"
            If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog2.Reset()
            Else
                '-
                Dim oldImages() As Image = {BorderPictureBox4.Image, BorderPictureBox3.Image, BorderPictureBox2.Image, BorderPictureBox1.Image}
                Dim newImage As Image = LoadBorderImage(OpenFileDialog2.FileName)
                BorderPictureBox4.Image = newImage
                BorderPictureBox3.Image = newImage
                BorderPictureBox2.Image = newImage
                BorderPictureBox1.Image = newImage
                DisposeBorderImages(oldImages)
                '-
                BorderPictureBox4.Visible = True
                BorderPictureBox3.Visible = True
                BorderPictureBox2.Visible = True
                BorderPictureBox1.Visible = True
                Timer26.Enabled = False
                '-
            End If
            '-
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Same colour change as Panel2_Click, except that Timer26 is left running.
    ''' </summary>
    Private Sub BorderPictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorderPictureBox2.Click
        Try
            '-
            If (ColorDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                ColorDialog1.Reset()
            Else
                '-
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing
                '-
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
                '-
                BorderPictureBox4.Visible = False
                BorderPictureBox3.Visible = False
                BorderPictureBox2.Visible = False
                BorderPictureBox1.Visible = False
                '-
            End If
            '-
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Same reveal-then-accept-files pattern as Panel3_DragEnter.
    ''' </summary>
    Private Sub BorderPictureBox3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox3.DragEnter
        Try
            '-
            BorderPictureBox3.Visible = True
            '-
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' The only handler here that makes MainMenuLayout visible again.
    ''' </summary>
    Private Sub BorderPictureBox3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox3.MouseDoubleClick
        Try
            MainMenuLayout.Visible = True
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Only the first dropped path is used, and the rest are ignored. ImageLocation makes the box
    ''' load the file itself, so a bad file ends in the box's ErrorImage, which DisposeBorderImages
    ''' avoids disposing.
    ''' </summary>
    Private Sub BorderPictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String
                ' Assign the files to an array.
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim myPic As String = MyFiles(0)
                BorderPictureBox1.ImageLocation = myPic
            End If
        Catch ex As Exception : End Try
    End Sub


    ''' <summary>
    ''' Same reveal-then-accept pattern for BorderPictureBox1, which pairs with its DragDrop handler
    ''' above.
    ''' </summary>
    Private Sub BorderPictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox1.DragEnter
        Try
            '-
            BorderPictureBox1.Visible = True
            '-
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Hides SpareTableLayout and also undocks it, unlike Panel3's double-click.
    ''' </summary>
    Private Sub BorderPictureBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox1.MouseDoubleClick

        Try
            '-
            SpareTableLayout.Visible = False
            SpareTableLayout.Dock = DockStyle.None
            '-
        Catch ex As Exception : End Try
    End Sub


    ''' <summary>
    ''' Same press-and-hold growth as Panel3_MouseDown.
    ''' </summary>
    Private Sub BorderPictureBox3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox3.MouseDown
        Try
            Timer19.Enabled = True
        Catch ex As Exception : End Try
    End Sub

    Private Sub BorderPictureBox3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox3.MouseUp
        Try
            Timer19.Enabled = False
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Same press-and-hold shrink as Panel1_MouseDown.
    ''' </summary>
    Private Sub BorderPictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox1.MouseDown
        Try
            Timer20.Enabled = True
        Catch ex As Exception : End Try
    End Sub
    Private Sub BorderPictureBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox1.MouseUp
        Try
            Timer20.Enabled = False
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Switches the form to a full-window web preview with a fade-out and fade-in around the
    ''' change. Both loops sleep on the UI thread, about 0.9 s out and 0.55 s in, so the form does
    ''' not respond meanwhile.
    ''' </summary>
    Private Sub MaximizedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaximizedToolStripMenuItem.Click
        Try
            '-
            For sngOpacity As Integer = 90 To 10 Step -10
                Me.Opacity = sngOpacity / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            '-
            WebPreviewDisplay.Dock = DockStyle.Fill
            WebPreviewDisplay.Visible = True
            SpareTableLayout.Dock = DockStyle.None
            SpareTableLayout.Visible = False
            MainMenuLayout.Dock = DockStyle.None
            MainMenuLayout.Visible = False
            '-
            Dim stlbl As Font = CurrentWebPageDisp.Font
            ' Only the family name of the old font is kept; size becomes 40 and style becomes Bold
            ' alone.
            CurrentWebPageDisp.Font = New Font(stlbl.Name, 40, FontStyle.Bold)
            '-
            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False
            '-
            cmplayer2.Dock = DockStyle.None
            cmplayer2.Visible = False
            '-
            cmplayer3.Dock = DockStyle.None
            cmplayer3.Visible = False
            '-
            cmplayer4.Dock = DockStyle.None
            cmplayer4.Visible = False
            '-
            cmplayer5.Dock = DockStyle.None
            cmplayer5.Visible = False
            '-
            Me.WindowState = FormWindowState.Maximized
            '-
            For dblOpacity As Double = 0 To 1.1 Step 0.1
                Me.Opacity = dblOpacity
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
            ' Clamped to 1.0 as well, which leaves the form fully opaque.
            Me.Opacity = 100
            '-
            Timer2.Enabled = False
            Timer9.Enabled = False
            Timer18.Enabled = False
            Timer13.Enabled = False
            '-
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Reads the whole file into memory first, so the file is not held locked the way
    ''' Image.FromFile holds it. The MemoryStream stays open because GDI+ needs its stream for the
    ''' image's lifetime.
    ''' </summary>
    Private Function LoadBorderImage(ByVal fileName As String) As Image
        Return Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(fileName)))
    End Function

    ''' <summary>
    ''' Callers must already have removed these images from every box before calling. Each distinct
    ''' non-Nothing image is disposed once. For example, {A, A, A, A} disposes A only at index 0,
    ''' and {A, B, A, Nothing} disposes A and B.
    ''' </summary>
    Private Sub DisposeBorderImages(ByVal images() As Image)
        For i As Integer = 0 To images.Length - 1
            ' A box's error and initial images stand in again after a failed or pending drop.
            Dim standIns() As Image = {BorderPictureBox1.ErrorImage, BorderPictureBox2.ErrorImage, BorderPictureBox3.ErrorImage, BorderPictureBox4.ErrorImage, BorderPictureBox1.InitialImage, BorderPictureBox2.InitialImage, BorderPictureBox3.InitialImage, BorderPictureBox4.InitialImage}
            ' IndexOf compares references, so "= i" holds only at an image's first occurrence. Any
            ' image that is also some box's ErrorImage or InitialImage is skipped.
            If images(i) IsNot Nothing AndAlso Array.IndexOf(images, images(i)) = i AndAlso Array.IndexOf(standIns, images(i)) < 0 Then
                images(i).Dispose()
            End If
        Next
    End Sub

End Class
