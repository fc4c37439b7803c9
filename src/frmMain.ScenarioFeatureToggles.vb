' Controls on frmMain that change how the CreateText13 form looks and what its four border panels
' show. Two buttons start or stop Timer9, and two more pause or resume CreatePic5.Timer21. The
' border-style and color buttons apply one setting to Panel1 through Panel4, and the Video,
' Picture and None radio buttons choose, for each panel, a BorderPictureBox, a cmplayer control or
' nothing. The collage on and off handlers fade CreateText13 by stepping Opacity with blocking
' sleeps, and the off handler ends by reusing the CText13OpaTrackBar mapping. Every handler wraps
' its work in a Try with an empty Catch, so a failure stops the handler silently and keeps any
' assignments already made.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Features1"

    ''' <summary>
    ''' Enabling Timer9 starts its tick events, and DisactivateCollaging2 disables it again; neither
    ''' handler changes any other state.
    ''' </summary>
    Private Sub ActivateCollaging2_Click(sender As Object, e As EventArgs) Handles ActivateCollaging2.Click

        Try

            Timer9.Enabled = True

        Catch ex As Exception

        End Try

    End Sub

    Private Sub DisactivateCollaging2_Click(sender As Object, e As EventArgs) Handles DisactivateCollaging2.Click

        Try


            Timer9.Enabled = False

        Catch ex As Exception

        End Try


    End Sub

#Region "FeaturesTextFramesNormal"

    ''' <summary>
    ''' Gives all four CreateText13 border panels a single-line border; BorderStyle3d and
    ''' BorderStyleNone set the same four panels, so the last button clicked decides the style.
    ''' </summary>
    Private Sub RadioButton1_Click_2(sender As Object, e As EventArgs) Handles BorderStyleSing.Click

        Try


            CreateText13.Panel1.BorderStyle = BorderStyle.FixedSingle
            CreateText13.Panel2.BorderStyle = BorderStyle.FixedSingle
            CreateText13.Panel3.BorderStyle = BorderStyle.FixedSingle
            CreateText13.Panel4.BorderStyle = BorderStyle.FixedSingle

        Catch ex As Exception

        End Try


    End Sub

    Private Sub BorderStyle3d_Click(sender As Object, e As EventArgs) Handles BorderStyle3d.Click

        Try

            CreateText13.Panel1.BorderStyle = BorderStyle.Fixed3D
            CreateText13.Panel2.BorderStyle = BorderStyle.Fixed3D
            CreateText13.Panel3.BorderStyle = BorderStyle.Fixed3D
            CreateText13.Panel4.BorderStyle = BorderStyle.Fixed3D

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BorderStyleNone_Click(sender As Object, e As EventArgs) Handles BorderStyleNone.Click

        Try

            CreateText13.Panel1.BorderStyle = BorderStyle.None
            CreateText13.Panel2.BorderStyle = BorderStyle.None
            CreateText13.Panel3.BorderStyle = BorderStyle.None
            CreateText13.Panel4.BorderStyle = BorderStyle.None

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Fades CreateText13 out, then shows it with its picture box pointed at the item selected in
    ''' CreatePic5.ListBox31 and all four panels visible, and starts CreatePic5.Timer21.
    ''' </summary>
    Private Sub ActivateCollaging4_Click(sender As Object, e As EventArgs) Handles ActivateCollaging4.Click

        Try
            Dim i As Integer

            ' Steps Opacity through 0.9, 0.8 and so on down to 0.1: nine steps 50 ms apart, about
            ' 450 ms in all. The sleeps block the UI thread, so Refresh forces each level to paint
            ' before the next sleep.
            For i = 90 To 10 Step -10



                CreateText13.Opacity = i / 100

                CreateText13.Refresh()

                Threading.Thread.Sleep(50)

            Next i

            Threading.Thread.Sleep(50)
            CreateText13.Show()
            CreateText13.CreatePictureBox1.Visible = True
            ' The selected list item is used directly as the image location, so ListBox31 must
            ' hold path or URL strings.
            CreateText13.CreatePictureBox1.ImageLocation = CreatePic5.ListBox31.SelectedItem
            CreateText13.Panel1.Visible = True
            CreateText13.Panel2.Visible = True
            CreateText13.Panel3.Visible = True
            CreateText13.Panel4.Visible = True
            ' This is the same timer that the PausePicSlides buttons disable and re-enable.
            CreatePic5.Timer21.Enabled = True
            CreateText13.Opacity = 100
            CText13OpaTrackBar.Value = 0


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Maps the bar inversely, so moving it toward Maximum makes CreateText13 more transparent, and
    ''' the label shows the matching percentage.
    ''' </summary>
    Private Sub CreatePic13TrackBar_Scroll(sender As Object, e As EventArgs) Handles CText13OpaTrackBar.Scroll

        Try

            ' The two ends of the bar get fixed label text; the formula is used only between them.
            If CText13OpaTrackBar.Value = CText13OpaTrackBar.Maximum Then

                LabelOpacity3.Text = "0%"


            ElseIf CText13OpaTrackBar.Value = CText13OpaTrackBar.Minimum Then

                LabelOpacity3.Text = "100%"

            Else

                LabelOpacity3.Text = CText13OpaTrackBar.Maximum - CText13OpaTrackBar.Value + 1 & "%"

            End If

            ' Opacity uses Maximum - Value + 1 at every position. For example, with a Maximum of
            ' 100 and a Value of 30, the label reads 71% and Opacity becomes 0.71. At Value =
            ' Maximum the label reads 0% while Opacity becomes 0.01.
            CreateText13.Opacity = Val(CText13OpaTrackBar.Maximum - CText13OpaTrackBar.Value + 1) / 100

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fades CreateText13 out and hides its picture box, then fades the form back in. It next keys
    ''' transparency on black, enables drops on the picture boxes and finally restores the opacity
    ''' chosen on CText13OpaTrackBar.
    ''' </summary>
    Private Sub DeactivateCollaging4_Click(sender As Object, e As EventArgs) Handles DeactivateCollaging4.Click

        Try
            Dim i As Integer

            ' Uses the same nine-step fade as ActivateCollaging4, from 0.9 down to 0.1 at 50 ms
            ' per step.
            For i = 90 To 10 Step -10

                CreateText13.Opacity = i / 100

                CreateText13.Refresh()


                Threading.Thread.Sleep(50)

            Next i

            CreateText13.CreatePictureBox1.Visible = False
            ' Replaces the image the collage showed with the bgroundBlack resource while the box
            ' is hidden.
            CreateText13.CreatePictureBox1.Image = My.Resources.bgroundBlack
            Threading.Thread.Sleep(50)

            Try


                Dim ii As Double


                ' A Double counter stepping 0.1 from 0 fades the form back in at 100 ms per step,
                ' a little over a second in total. Accumulated rounding decides whether a final
                ' step lands near 1.1, and the Opacity property clamps any value above 1.
                For ii = 0 To 1.1 Step 0.1

                    CreateText13.Opacity = ii

                    CreateText13.Refresh()

                    Threading.Thread.Sleep(100)


                Next ii

                ' Transparency errors are caught here on their own, so the AllowDrop and opacity
                ' steps below still run.
                Try

                    CreateText13.AllowTransparency = True
                    ' With TransparencyKey set to black, black areas of the form are drawn
                    ' transparent, the same setting PicTransparencyOn applies.
                    CreateText13.TransparencyKey = Color.Black


                Catch ex As Exception

                End Try


                ' Enables dropping onto the main picture box and all four border picture boxes.
                CreateText13.CreatePictureBox1.AllowDrop = True
                CreateText13.BorderPictureBox1.AllowDrop = True
                CreateText13.BorderPictureBox2.AllowDrop = True
                CreateText13.BorderPictureBox3.AllowDrop = True
                CreateText13.BorderPictureBox4.AllowDrop = True

                ' Reapplies the mapping from CreatePic13TrackBar_Scroll, so the form ends at the
                ' user's chosen opacity instead of the last fade-in level.
                CreateText13.Opacity = Val(CText13OpaTrackBar.Maximum - CText13OpaTrackBar.Value + 1) / 100

            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Turns on layered transparency keyed on black; PicTransparencyOff turns layering off and
    ''' clears the key.
    ''' </summary>
    Private Sub PicTransparencyOn_Click(sender As Object, e As EventArgs) Handles PicTransparencyOn.Click

        Try

            CreateText13.AllowTransparency = True


            CreateText13.TransparencyKey = Color.Black

        Catch ex As Exception

        End Try

    End Sub

    Private Sub PicTransparencyOff_Click(sender As Object, e As EventArgs) Handles PicTransparencyOff.Click

        Try

            CreateText13.AllowTransparency = False


            ' Clearing the key keeps layering off, so black areas of CreateText13 draw again.
            CreateText13.TransparencyKey = Color.Empty


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Pauses the slide timer that ActivateCollaging4 starts; PausePicSlidesOff enables it again.
    ''' </summary>
    Private Sub PausePicSlidesOn_Click(sender As Object, e As EventArgs) Handles PausePicSlidesOn.Click

        Try

            CreatePic5.Timer21.Enabled = False


        Catch ex As Exception

        End Try

    End Sub

    Private Sub PausePicSlidesOff_Click(sender As Object, e As EventArgs) Handles PausePicSlidesOff.Click

        Try

            CreatePic5.Timer21.Enabled = True


        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "ScenariosText8"


    'CreateText13
    Private Sub Video1_CheckedChanged(sender As Object, e As EventArgs) Handles Video1.CheckedChanged

        Try

            ' The first four assignments are overridden by the block after them. The net result is
            ' Panel1 visible with a single-line border, BorderPictureBox1 hidden and undocked, and
            ' cmplayer1 visible and filling the panel.
            If Video1.Checked = True Then

                CreateText13.BorderPictureBox1.Visible = True
                CreateText13.BorderPictureBox1.Dock = DockStyle.Fill
                CreateText13.cmplayer1.Visible = False
                CreateText13.cmplayer1.Dock = DockStyle.None


                CreateText13.Panel1.Visible = True
                CreateText13.BorderPictureBox1.Visible = False
                CreateText13.BorderPictureBox1.Dock = DockStyle.None
                CreateText13.cmplayer1.Visible = True
                CreateText13.cmplayer1.Dock = DockStyle.Fill

                CreateText13.Panel1.BorderStyle = BorderStyle.FixedSingle


                ' UserMessage is shown modelessly with a bilingual notice, so this handler returns
                ' at once without waiting for it to close.
                UserMessage.ExtWebTimingMsg.Text = "The Selection will be begin shortly." + vbCr + vbCr + "En breve comenzará la Selección."

                UserMessage.Show()

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Clears panel 1 completely: both image properties are set to Nothing and the player's URL is
    ''' emptied, so a later Picture1 or Video1 choice starts from a blank slot. FeatureNone2 to
    ''' FeatureNone4 do the same for their own panels.
    ''' </summary>
    Private Sub None1_CheckedChanged(sender As Object, e As EventArgs) Handles FeatureNone1.CheckedChanged

        Try

            ' CheckedChanged also fires when another choice clears this radio button; this test
            ' makes only the newly checked button act.
            If FeatureNone1.Checked = True Then

                CreateText13.BorderPictureBox1.Visible = False

                CreateText13.cmplayer1.Visible = False

                CreateText13.BorderPictureBox1.Image = Nothing
                CreateText13.BorderPictureBox1.BackgroundImage = Nothing

                CreateText13.cmplayer1.URL = ""
                CreateText13.cmplayer1.Update()

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Shows BorderPictureBox1 filling its panel and hides and undocks cmplayer1. Unlike
    ''' FeatureNone1, it leaves the player's URL unchanged.
    ''' </summary>
    Private Sub Picture1_CheckedChanged(sender As Object, e As EventArgs) Handles Picture1.CheckedChanged

        Try


            If Picture1.Checked = True Then

                CreateText13.BorderPictureBox1.Visible = True
                CreateText13.BorderPictureBox1.Dock = DockStyle.Fill

                CreateText13.cmplayer1.Visible = False
                CreateText13.cmplayer1.Dock = DockStyle.None

            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Applies the same clearing as FeatureNone1 to panel 2's picture box and player.
    ''' </summary>
    Private Sub None2_CheckedChanged(sender As Object, e As EventArgs) Handles FeatureNone2.CheckedChanged

        Try


            If FeatureNone2.Checked = True Then

                CreateText13.BorderPictureBox2.Visible = False

                CreateText13.cmplayer2.Visible = False
                CreateText13.BorderPictureBox2.Image = Nothing
                CreateText13.BorderPictureBox2.BackgroundImage = Nothing
                CreateText13.cmplayer2.URL = ""
                CreateText13.cmplayer2.Update()

            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub None3_CheckedChanged(sender As Object, e As EventArgs) Handles FeatureNone3.CheckedChanged
        Try

            If FeatureNone3.Checked = True Then

                CreateText13.BorderPictureBox3.Visible = False

                CreateText13.cmplayer3.Visible = False
                CreateText13.BorderPictureBox3.Image = Nothing
                CreateText13.BorderPictureBox3.BackgroundImage = Nothing
                CreateText13.cmplayer3.URL = ""
                CreateText13.cmplayer3.Update()

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub None4_CheckedChanged(sender As Object, e As EventArgs) Handles FeatureNone4.CheckedChanged

        Try


            If FeatureNone4.Checked = True Then

                CreateText13.BorderPictureBox4.Visible = False

                CreateText13.cmplayer4.Visible = False
                CreateText13.BorderPictureBox4.Image = Nothing
                CreateText13.BorderPictureBox4.BackgroundImage = Nothing
                CreateText13.cmplayer4.URL = ""
                CreateText13.cmplayer4.Update()

            End If

        Catch ex As Exception

        End Try

    End Sub


#Region "Video2,3,4"

    ''' <summary>
    ''' Runs the same sequence as Video1 for panel 2: the picture box ends hidden and the player
    ''' fills Panel2. Video3 and Video4 repeat it for panels 3 and 4.
    ''' </summary>
    Private Sub Video2_CheckedChanged(sender As Object, e As EventArgs) Handles Video2.CheckedChanged

        Try


            If Video2.Checked = True Then

                CreateText13.BorderPictureBox2.Visible = True
                CreateText13.BorderPictureBox2.Dock = DockStyle.Fill

                CreateText13.cmplayer2.Visible = False
                CreateText13.cmplayer2.Dock = DockStyle.None

                CreateText13.Panel2.Visible = True
                CreateText13.BorderPictureBox2.Visible = False
                CreateText13.BorderPictureBox2.Dock = DockStyle.None
                CreateText13.cmplayer2.Visible = True
                CreateText13.cmplayer2.Dock = DockStyle.Fill

                CreateText13.Panel2.BorderStyle = BorderStyle.FixedSingle

                UserMessage.ExtWebTimingMsg.Text = "The Selection will be begin shortly." + vbCr + vbCr + "En breve comenzará la Selección."
                UserMessage.Show()

            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub Video3_CheckedChanged(sender As Object, e As EventArgs) Handles Video3.CheckedChanged

        Try

            If Video3.Checked = True Then

                CreateText13.BorderPictureBox3.Visible = True
                CreateText13.BorderPictureBox3.Dock = DockStyle.Fill

                CreateText13.cmplayer3.Visible = False
                CreateText13.cmplayer3.Dock = DockStyle.None

                CreateText13.Panel3.Visible = True
                CreateText13.BorderPictureBox3.Visible = False
                CreateText13.BorderPictureBox3.Dock = DockStyle.None
                CreateText13.cmplayer3.Visible = True
                CreateText13.cmplayer3.Dock = DockStyle.Fill

                CreateText13.Panel3.BorderStyle = BorderStyle.FixedSingle

                UserMessage.ExtWebTimingMsg.Text = "The Selection will be begin shortly." + vbCr + vbCr + "En breve comenzará la Selección."
                UserMessage.Show()

            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub Video4_CheckedChanged(sender As Object, e As EventArgs) Handles Video4.CheckedChanged

        Try

            If Video4.Checked = True Then

                CreateText13.BorderPictureBox4.Visible = True
                CreateText13.BorderPictureBox4.Dock = DockStyle.Fill

                CreateText13.cmplayer4.Visible = False
                CreateText13.cmplayer4.Dock = DockStyle.None

                CreateText13.Panel4.Visible = True
                CreateText13.BorderPictureBox4.Visible = False
                CreateText13.BorderPictureBox4.Dock = DockStyle.None
                CreateText13.cmplayer4.Visible = True
                CreateText13.cmplayer4.Dock = DockStyle.Fill

                CreateText13.Panel4.BorderStyle = BorderStyle.FixedSingle

                UserMessage.ExtWebTimingMsg.Text = "The Selection will be begin shortly." + vbCr + vbCr + "En breve comenzará la Selección."
                UserMessage.Show()

            End If

        Catch ex As Exception

        End Try


    End Sub


    ''' <summary>
    ''' Picture2 and Picture3 only switch visibility, while Picture4 also asks for an image file.
    ''' </summary>
    Private Sub Picture2_CheckedChanged(sender As Object, e As EventArgs) Handles Picture2.CheckedChanged

        Try


            If Picture2.Checked = True Then

                CreateText13.BorderPictureBox2.Visible = True
                CreateText13.BorderPictureBox2.Dock = DockStyle.Fill

                CreateText13.cmplayer2.Visible = False
                CreateText13.cmplayer2.Dock = DockStyle.None


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Picture3_CheckedChanged(sender As Object, e As EventArgs) Handles Picture3.CheckedChanged

        Try


            If Picture3.Checked = True Then

                CreateText13.BorderPictureBox3.Visible = True
                CreateText13.BorderPictureBox3.Dock = DockStyle.Fill

                CreateText13.cmplayer3.Visible = False
                CreateText13.cmplayer3.Dock = DockStyle.None


            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Picture4_CheckedChanged(sender As Object, e As EventArgs) Handles Picture4.CheckedChanged

        Try


            If Picture4.Checked = True Then

                CreateText13.BorderPictureBox4.Visible = True
                CreateText13.BorderPictureBox4.Dock = DockStyle.Fill

                CreateText13.cmplayer4.Visible = False
                CreateText13.cmplayer4.Dock = DockStyle.None

                Try

                    'INSERT A PICTURE IN A
                    Me.OpenFileDialog2.Title = "dordaRix"

                    ' On cancel the dialog is reset and the handler exits, leaving
                    ' BorderPictureBox4 visible with the background it already had.
                    If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                        OpenFileDialog2.Reset()
                        Exit Sub

                    End If


                    ' The old image is kept until the new one loads, so a failed load leaves the
                    ' current background in place. It is disposed only after the box no longer
                    ' references it.
                    Dim oldImage As Image = CreateText13.BorderPictureBox4.BackgroundImage
                    ' Image.FromFile keeps the chosen file open for as long as the image exists.
                    CreateText13.BorderPictureBox4.BackgroundImage = Image.FromFile(OpenFileDialog2.FileName)
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                    CreateText13.BorderPictureBox4.Visible = True

                    ' Stops frmMain's Timer26, which RadioButton6 also does after loading a
                    ' picture.
                    Me.Timer26.Enabled = False

                    ' These are frmMain's own Panel1 to Panel4, not CreateText13's, docked right,
                    ' bottom, left and top.
                    Panel1.Dock = DockStyle.Right
                    Panel2.Dock = DockStyle.Bottom
                    Panel3.Dock = DockStyle.Left
                    Panel4.Dock = DockStyle.Top


                Catch ex As Exception

                End Try

            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region


    ''' <summary>
    ''' Loads one chosen file into all four border picture boxes and makes all four visible.
    ''' </summary>
    Private Sub RadioButton6_Click_2(sender As Object, e As EventArgs) Handles RadioButton6.Click

        Try

            Me.OpenFileDialog2.Title = "dordaRix"


            If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                OpenFileDialog2.Reset()
                Exit Sub

            End If


            ' The old images are captured before replacement and disposed only after all four
            ' boxes point at new ones.
            Dim oldImages() As Image = {CreateText13.BorderPictureBox4.BackgroundImage, CreateText13.BorderPictureBox3.BackgroundImage, CreateText13.BorderPictureBox2.BackgroundImage, CreateText13.BorderPictureBox1.BackgroundImage}
            ' The file is loaded four times so that each box owns a separate Image, and disposing
            ' one box's image cannot affect the others. If a load fails partway, the earlier boxes
            ' keep the new image and the saved old images are not disposed.
            CreateText13.BorderPictureBox4.BackgroundImage = Image.FromFile(OpenFileDialog2.FileName)
            CreateText13.BorderPictureBox3.BackgroundImage = Image.FromFile(OpenFileDialog2.FileName)
            CreateText13.BorderPictureBox2.BackgroundImage = Image.FromFile(OpenFileDialog2.FileName)
            CreateText13.BorderPictureBox1.BackgroundImage = Image.FromFile(OpenFileDialog2.FileName)
            For Each oldImage As Image In oldImages
                If oldImage IsNot Nothing Then oldImage.Dispose()
            Next
            CreateText13.BorderPictureBox4.Visible = True
            CreateText13.BorderPictureBox3.Visible = True
            CreateText13.BorderPictureBox2.Visible = True
            CreateText13.BorderPictureBox1.Visible = True

            Me.Timer26.Enabled = False

        Catch ex As Exception


        End Try


    End Sub

    ''' <summary>
    ''' Panel background images are cleared first because a BackgroundImage is drawn over BackColor,
    ''' and the border picture boxes are hidden so they do not cover the chosen color.
    ''' </summary>
    Private Sub ManualColor_Click(sender As Object, e As EventArgs) Handles ManualColor.Click

        Try

            ' On cancel, Reset returns ColorDialog1 to its default color and the panels stay
            ' unchanged.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()
                Exit Sub

            End If

            CreateText13.Panel1.BackgroundImage = Nothing
            CreateText13.Panel2.BackgroundImage = Nothing
            CreateText13.Panel3.BackgroundImage = Nothing
            CreateText13.Panel4.BackgroundImage = Nothing
            CreateText13.Panel1.BackColor = ColorDialog1.Color
            CreateText13.Panel2.BackColor = ColorDialog1.Color
            CreateText13.Panel3.BackColor = ColorDialog1.Color
            CreateText13.Panel4.BackColor = ColorDialog1.Color
            CreateText13.BorderPictureBox4.Visible = False
            CreateText13.BorderPictureBox3.Visible = False
            CreateText13.BorderPictureBox2.Visible = False
            CreateText13.BorderPictureBox1.Visible = False

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hides the four border picture boxes but keeps their images, so making them visible again
    ''' shows the same pictures.
    ''' </summary>
    Private Sub RadioButton1_Click_3(sender As Object, e As EventArgs) Handles RadioButton1.Click

        Try


            CreateText13.BorderPictureBox4.Visible = False
            CreateText13.BorderPictureBox3.Visible = False
            CreateText13.BorderPictureBox2.Visible = False
            CreateText13.BorderPictureBox1.Visible = False


        Catch ex As Exception

        End Try

    End Sub


#End Region


    ''' <summary>
    ''' Makes sure CreateText9 is on screen, then applies the chosen font to its ScenarioText1. On
    ''' cancel, FontDialog1 is reset and the font is left as it was.
    ''' </summary>
    Private Sub FontSize1_Click(sender As Object, e As EventArgs) Handles FontSize1.Click

        Try


            If CreateText9.Visible = False Then

                CreateText9.Show()

            End If

            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

            Else

                CreateText9.ScenarioText1.Font = FontDialog1.Font

            End If

            ' Unchecking FontSize1 after the dialog means it does not stay shown as selected.
            FontSize1.Checked = False


        Catch ex As Exception

        End Try


    End Sub


#End Region

End Class
