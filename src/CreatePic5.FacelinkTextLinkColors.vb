' Handles the form's picture, link-text and layout interactions. Clicking a link label opens its
' text in the browser. Image files dropped on the main picture box appear in two boxes, and a
' left-button drag over a loaded picture draws a selection rectangle from cropX and cropY. Two
' window-size commands fade this form and CreatePic12 out, change their state and layout, then
' fade both back in. Timer2 either picks one picture through GetFacelink, which stores its path in
' Facelnk for the double-click handler, or fills several boxes from random list entries; Timer1
' refreshes on a fifteen-minute cycle, and menu handlers share one FontDialog1 and one
' ColorDialog1.
Option Compare Text

#Region "Imports"

' The imported Namespaces
Imports System.Threading


#End Region

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

#Region "Create Page Objects Navigation - Link only Picture moves to site"


    Private Sub RollingText2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RollingText2.MouseClick
        Try

            ' The radio button is checked on every click, even when the text is not treated as a
            ' link below.
            RBText2.Checked = True

            ' Each test matches the suffix anywhere in the text, not just at its end, so
            ' "example.co.uk" passes through ".co", and ".co" also matches any ".com" text.
            ' String.Contains is a method call, so it compares ordinally and case-sensitively
            ' whatever Option Compare Text sets for this file.
            If RollingText2.Text.Contains(".gov") = True Or RollingText2.Text.Contains(".int") = True Or RollingText2.Text.Contains(".mobi") = True Or RollingText2.Text.Contains(".ca") = True Or RollingText2.Text.Contains(".es") = True Or
                RollingText2.Text.Contains(".tel") = True Or RollingText2.Text.Contains(".biz") = True Or RollingText2.Text.Contains(".us") = True Or RollingText2.Text.Contains(".me") = True Or RollingText2.Text.Contains(".co") = True Or
                RollingText2.Text.Contains(".edu") = True Or RollingText2.Text.Contains(".com") = True Or
                RollingText2.Text.Contains(".org") = True Or RollingText2.Text.Contains(".net") = True Or
                RollingText2.Text.Contains(".tv") = True Or RollingText2.Text.Contains(".xyz") = True Or
                RollingText2.Text.Contains(".info") = True Then



                Process.Start("http://" & (RollingText2.Text)) 'loads external page for extension

                ' The strip appears at the cursor only after the page launch succeeds; if
                ' Process.Start throws, the empty Catch skips this line.
                SearchitStrip.Show(MousePosition)

            End If

        Catch ex As Exception
        End Try

    End Sub



    'Enables pictures to be dragged and displayed
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            ' Handle FileDrop data.
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then

                ' Assign the files to an array.
                Dim files As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())

                ' Only the first dropped file is used; any further files in the same drop are
                ' ignored.
                Dim s = files(0)


                ' Both boxes receive the same path, so the main box and CreatePictureBox4 always
                ' show the same dropped file.
                CreatePictureBox1.ImageLocation = s
                CreatePictureBox4.ImageLocation = s

            End If

        Catch ex As Exception
        End Try

    End Sub

    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try


            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then

                ' Without an effect other than None the drop is refused and the DragDrop handler
                ' never runs, so only file drops are accepted here.
                e.Effect = DragDropEffects.All

            End If

        Catch
        End Try

    End Sub

    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' With no picture loaded there is nothing to frame, so moves are ignored.
            If (CreatePictureBox1.Image Is Nothing) Then

                Exit Sub

            End If
            If (e.Button = MouseButtons.Left) Then
                ' Repainting first erases the rectangle drawn on the previous move; without it
                ' every intermediate rectangle would stay on screen.
                CreatePictureBox1.Refresh()

                ' The size is measured from the start point, e.g. cropX 40 and pointer at 100
                ' gives a width of 60; moving left of the start gives a negative width.
                cropWidth = e.X - cropX

                cropHeight = e.Y - cropY

                ' Graphics from CreateGraphics draw straight onto the control and are not kept, so
                ' the next repaint removes the rectangle.
                Using g As Graphics = CreatePictureBox1.CreateGraphics()
                    g.DrawRectangle(cropPen, cropX, cropY, cropWidth, cropHeight)
                End Using


            End If
            ' A full collection is forced on every mouse move, whether or not a button is held.
            GC.Collect()


        Catch ex As Exception
            ' Visual Basic reports argument errors as Err number 5; those end the handler
            ' silently, while any other error is shown in a dialog.
            If Err.Number = 5 Then
                Exit Sub
            End If
            MessageBox.Show(ex.Message, " Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

#End Region

#Region "ToolStrip.Maximum Size or Minimum Size"
    Private Sub Maxi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Maxi.Click
        ' The integer fade-out runs 90 down to 10, giving opacities 0.9 to 0.1 in nine steps of
        ' 100 ms.
        Dim fadeOut As Integer
        Dim fadeIn As Double
        Try

            ' Thread.Sleep holds the UI thread, so each Refresh call is what forces the new
            ' opacity to be painted before the next step.
            For fadeOut = 90 To 10 Step -10
                Me.Opacity = fadeOut / 100
                Me.Refresh()
                ' CreatePic12 fades in step with this form so the two windows change together.
                My.Forms.CreatePic12.Opacity = fadeOut / 100
                My.Forms.CreatePic12.Refresh()
                Thread.Sleep(100)
            Next

            WebPreviewDisplay.Dock = DockStyle.Fill

            MainMenuLayout.Size = New Size(600, 162)
            ' CreatePic12 takes this form's position and size while both are still in their old
            ' window state.
            My.Forms.CreatePic12.Location = Me.Location
            My.Forms.CreatePic12.Size = Me.Size

            CurrentWebPageDisp.TextAlign = HorizontalAlignment.Center

            'This is good for 1 or 2 monitors
            My.Forms.CreatePic12.WindowState = FormWindowState.Normal

            ' The method always returns both forms to the normal window state, whatever their
            ' state was.
            Me.WindowState = FormWindowState.Normal

            ' The Double counter adds 0.1 each pass, so it reaches about 1.0, and rounding decides
            ' whether a final 1.1 pass also runs; Form.Opacity treats values above 1 as fully
            ' opaque.
            For fadeIn = 0 To 1.1 Step 0.1
                Me.Opacity = fadeIn
                Me.Refresh()
                My.Forms.CreatePic12.Opacity = fadeIn
                My.Forms.CreatePic12.Refresh()
                Thread.Sleep(50)
            Next

            ' Form.Opacity clamps values above 1, so 100 leaves the form fully opaque after the
            ' loop.
            Me.Opacity = 100
            My.Forms.CreatePic12.Opacity = 100
        Catch ex As Exception

        End Try


    End Sub

    Private Sub Mini_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mini.Click
        Dim fadeOut As Integer
        Dim fadeIn As Double
        Try

            For fadeOut = 90 To 10 Step -10
                Me.Opacity = fadeOut / 100
                Me.Refresh()
                My.Forms.CreatePic12.Opacity = fadeOut / 100
                My.Forms.CreatePic12.Refresh()
                Thread.Sleep(100)
            Next

            WebPreviewDisplay.Dock = DockStyle.Fill

            ' Docking is cleared first so the explicit 757 by 300 size is not overridden by the
            ' dock layout.
            MainMenuLayout.Dock = DockStyle.None
            MainMenuLayout.Size = New Size(757, 300)

            CurrentWebPageDisp.TextAlign = HorizontalAlignment.Center

            'This is good for 1 or 2 monitors
            My.Forms.CreatePic12.WindowState = FormWindowState.Maximized

            ' Unlike Maxi_Click, this handler maximizes both forms and does not copy this form's
            ' size to CreatePic12.
            Me.WindowState = FormWindowState.Maximized

            For fadeIn = 0 To 1.1 Step 0.1
                Me.Opacity = fadeIn
                Me.Refresh()
                My.Forms.CreatePic12.Opacity = fadeIn
                My.Forms.CreatePic12.Refresh()
                Thread.Sleep(50)
            Next

            ' Any fade value left below 1 is overridden here; the clamp to 1 makes both forms
            ' fully opaque.
            My.Forms.CreatePic12.Opacity = 100
            Me.Opacity = 100

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region " Timer Control -Fades Rest Images To Transition Im , too see use fademe instead of timer1"

    ''' <summary>
    ''' Shows a random picture of TransitionList in CreatePictureBox1 and keeps its path in Facelnk,
    ''' which a double-click on the picture opens. An empty list throws to the caller's fallback.
    ''' </summary>
    Private Sub GetFacelink()
        ' Next(count) yields an index from 0 to count minus 1; with four items the pick is 0, 1, 2
        ' or 3.
        Dim pick As Integer = New Random().Next(TransitionList.Items.Count)
        Facelnk.Text = CStr(TransitionList.Items(pick))
        CreatePictureBox1.Visible = True
        ' Showing the box and setting its path together puts the picked picture on screen in one
        ' step.
        CreatePictureBox1.ImageLocation = Facelnk.Text
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try

            'Pick a number from 1 to 4.
            Dim r As New System.Random()

            ' The upper bound is exclusive, so ranint is 1 to 4; case 2 runs on about one tick in
            ' four and GetFacelink on the other three.
            Dim ranint As Integer = r.Next(1, 5)

            Select Case ranint
                Case 1

                    GetFacelink()
                Case 2

                    Try


                        If TransitionList.Items.Count > 0 Then ' this makes sure there are items

                            Dim i As Integer = TransitionList.SelectedIndex

                            ' Next(1, total + 1) gives 1 to total and subtracting 1 makes an
                            ' index, e.g. five items give 1 to 5 and indexes 0 to 4; the number
                            ' also passes through randomnum.Text.
                            Dim h As New System.Random()
                            Dim total As Integer = CInt(CStr(TransitionList.Items.Count))
                            randomnum.Text = h.Next(1, total + 1)
                            TransitionList.SelectedIndex = CInt(randomnum.Text) - 1

                            ' Each list has its own Try, so one failing list does not stop the
                            ' rest; an empty list gives Next(1, 1) = 1, index 0, and that
                            ' assignment throws.
                            Try

                                total = CInt(CStr(ListBox31.Items.Count))
                                randomnum.Text = h.Next(1, total + 1)
                                ListBox31.SelectedIndex = CInt(randomnum.Text) - 1

                            Catch
                            End Try
                            Try

                                total = CInt(CStr(ListBox32.Items.Count))
                                randomnum.Text = h.Next(1, total + 1)
                                ListBox32.SelectedIndex = CInt(randomnum.Text) - 1

                            Catch
                            End Try

                            Try
                                total = CInt(CStr(ListBox33.Items.Count))
                                randomnum.Text = h.Next(1, total + 1)
                                ListBox33.SelectedIndex = CInt(randomnum.Text) - 1

                            Catch
                            End Try
                            Try

                                total = CInt(CStr(ListBox34.Items.Count))
                                randomnum.Text = h.Next(1, total + 1)
                                ListBox34.SelectedIndex = CInt(randomnum.Text) - 1

                            Catch
                            End Try

                            ' This path does not set Facelnk, so a double-click still opens the
                            ' path stored by the last GetFacelink call.
                            CreatePictureBox1.Visible = True

                            CreatePictureBox1.ImageLocation = CStr(TransitionList.SelectedItem)

                            CreatePictureBox4.Visible = True

                            CreatePictureBox4.ImageLocation = CStr(TransitionList.SelectedItem)

                            SplitPictureBox1.Visible = True

                            ' The split boxes show whatever the list boxes now have selected,
                            ' including a selection left from earlier if a list's random pick
                            ' failed.
                            SplitPictureBox1.ImageLocation = CStr(ListBox31.SelectedItem)

                            SplitPictureBox2.Visible = True

                            SplitPictureBox2.ImageLocation = CStr(ListBox32.SelectedItem)

                            SplitPictureBox3.Visible = True

                            SplitPictureBox3.ImageLocation = CStr(ListBox33.SelectedItem)


                        End If

                    Catch ex As Exception
                    End Try

                Case 3

                    GetFacelink()
                Case 4

                    GetFacelink()
                Case 5

                    GetFacelink()
            End Select
        Catch ex As Exception
            ' Case 2 catches its own errors, so this fallback runs for exceptions from
            ' GetFacelink, such as an empty TransitionList, and sets all five boxes to the bundled
            ' image.
            CreatePictureBox1.Image = My.Resources.JUSTClicPg
            CreatePictureBox4.Image = My.Resources.JUSTClicPg
            SplitPictureBox1.Image = My.Resources.JUSTClicPg
            SplitPictureBox2.Image = My.Resources.JUSTClicPg
            SplitPictureBox3.Image = My.Resources.JUSTClicPg


        End Try

    End Sub


    'set message board font and color
    Private Sub MessageBoardToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessageBoardToolStripMenuItem.Click
        Try

            ' On Cancel the shared dialog is reset so its next use starts from defaults, and the
            ' current font stays.
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Return

            Else


                RollingText.Font = FontDialog1.Font

            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same ColorDialog1 as the link-colour items, so the last chosen colour is
    ''' preselected next time unless a Cancel reset it.
    ''' </summary>
    Private Sub MessageBoardToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MessageBoardToolStripMenuItem1.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else
                RollingText.ForeColor = ColorDialog1.Color

            End If
        Catch ex As Exception
        End Try
    End Sub


    ' Rolling Link Text Changes Color and Font
    Private Sub LinksBoardToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinksBoardToolStripMenuItem1.Click
        ' This item also colours RollingText, the same control as the message-board colour item
        ' above.
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else
                RollingText.ForeColor = ColorDialog1.Color

            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Text Link Color Setting"


    ''' <summary>
    ''' Each Text Link item follows one pattern: show ColorDialog1, reset it and leave the colour
    ''' unchanged on Cancel, otherwise colour the RollingText control with the same number.
    ''' </summary>
    Private Sub Link1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Link1ToolStripMenuItem.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else
                RollingText1.ForeColor = ColorDialog1.Color


            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Textlink2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textlink2ToolStripMenuItem.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else
                ' The colour chosen here for RollingText2 also stays as the dialog's starting
                ' colour for the next item opened.
                RollingText2.ForeColor = ColorDialog1.Color


            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Textlink3ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textlink3ToolStripMenuItem.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else
                RollingText3.ForeColor = ColorDialog1.Color


            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Textlink4ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textlink4ToolStripMenuItem.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else
                RollingText4.ForeColor = ColorDialog1.Color


            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Textlink5ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textlink5ToolStripMenuItem.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else
                RollingText5.ForeColor = ColorDialog1.Color


            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Textlink6ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textlink6ToolStripMenuItem.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else
                RollingText6.ForeColor = ColorDialog1.Color


            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub Textlink7ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textlink7ToolStripMenuItem.Click
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else

                ' Any exception from the dialog is swallowed, so a failure leaves RollingText7's
                ' colour as it was.
                RollingText7.ForeColor = ColorDialog1.Color


            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Textlink8ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textlink8ToolStripMenuItem.Click
        Try

            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else
                RollingText8.ForeColor = ColorDialog1.Color


            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "TextLink Font Setting"  ' Change Fonts

    ''' <summary>
    ''' Each font item shows the shared FontDialog1, which starts from the last font picked unless a
    ''' Cancel reset it, and applies the result only to the RollingText control with the same
    ''' number.
    ''' </summary>
    Private Sub RollingText1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText1ToolStripMenuItem.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Return

            Else
                RollingText1.Font = FontDialog1.Font


            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub RollingText2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText2ToolStripMenuItem.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Return

            Else
                RollingText2.Font = FontDialog1.Font


            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A non-Cancel result, such as OK, sets RollingText3's font; Cancel resets the dialog and
    ''' returns.
    ''' </summary>
    Private Sub RollingText3ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText3ToolStripMenuItem.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Return

            Else
                RollingText3.Font = FontDialog1.Font


            End If

        Catch ex As Exception
        End Try
    End Sub


    Private Sub RollingText4ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText4ToolStripMenuItem.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Return

            Else
                RollingText4.Font = FontDialog1.Font


            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub RollingText5ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText5ToolStripMenuItem.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Return

            Else
                RollingText5.Font = FontDialog1.Font


            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub RollingText6ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText6ToolStripMenuItem.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Return

            Else
                RollingText6.Font = FontDialog1.Font


            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub RollingText7ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText7ToolStripMenuItem.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Return

            Else
                RollingText7.Font = FontDialog1.Font


            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub RollingText8ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollingText8ToolStripMenuItem.Click
        Try
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                FontDialog1.Reset()

                Return

            Else
                ' The dialog's Font is assigned directly, so RollingText8 shares that Font with
                ' any other control given the same pick.
                RollingText8.Font = FontDialog1.Font


            End If

        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region " Digital Clock Updates and rolling text Updates "
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try

            ' The first tick fires after the interval set before this handler runs; from then on
            ' ticks come every 900000 ms, fifteen minutes.
            Timer1.Interval = 900000

            ' The three refreshes run in order on the UI thread, with a 25 ms pause after Connect;
            ' an exception in one skips the rest until the next tick.
            Connect()
            Thread.Sleep(25)


            MusicRefresh()


            WebCatView1()


        Catch ex As Exception
        End Try


    End Sub

    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try

            ' Facelnk holds the picture path last stored by GetFacelink, so the shell opens that
            ' file with its associated program; any failure is ignored.
            Process.Start(Facelnk.Text)


        Catch
        End Try
    End Sub

    Private Sub OnToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles OnToolStripMenuItem2.Click
        Try


            ' The On item puts double inset borders on both table layouts and a 3-D border on the
            ' main picture.
            WebPreviewDisplay.CellBorderStyle = TableLayoutPanelCellBorderStyle.InsetDouble
            SpareTableLayout.CellBorderStyle = TableLayoutPanelCellBorderStyle.InsetDouble
            CreatePictureBox1.BorderStyle = BorderStyle.Fixed3D

        Catch ex As Exception
        End Try
    End Sub

    Private Sub OffToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles OffToolStripMenuItem2.Click
        Try

            WebPreviewDisplay.CellBorderStyle = TableLayoutPanelCellBorderStyle.None
            SpareTableLayout.CellBorderStyle = TableLayoutPanelCellBorderStyle.None
            ' Off clears the borders on both tables and the picture together.
            CreatePictureBox1.BorderStyle = BorderStyle.None


        Catch ex As Exception
        End Try
    End Sub

    Private Sub SingleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SingleToolStripMenuItem.Click
        Try

            WebPreviewDisplay.CellBorderStyle = TableLayoutPanelCellBorderStyle.Single
            SpareTableLayout.CellBorderStyle = TableLayoutPanelCellBorderStyle.Single
            CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle


        Catch ex As Exception
        End Try

    End Sub

    Private Sub InsetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InsetToolStripMenuItem.Click
        Try

            WebPreviewDisplay.CellBorderStyle = TableLayoutPanelCellBorderStyle.Inset 'bright
            SpareTableLayout.CellBorderStyle = TableLayoutPanelCellBorderStyle.Inset 'bright
            ' PictureBox offers only None, FixedSingle and Fixed3D, so the Inset item reuses the
            ' plain single border for the picture.
            CreatePictureBox1.BorderStyle = BorderStyle.FixedSingle


        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "Moveable Picture Boxes"

    Private Sub CreatePictureBox2_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles CreatePictureBox2.MouseDoubleClick

    End Sub

    Private Sub CreatePictureBox2_MouseLeave(sender As Object, e As EventArgs) Handles CreatePictureBox2.MouseLeave
        Try

            ' Leaving either movable box switches Timer6 on; no handler here switches it off.
            Timer6.Enabled = True

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox2_MouseMove(sender As Object, e As MouseEventArgs) Handles CreatePictureBox2.MouseMove
        Dim moveBy As Size
        Try

            ' moveBy is the pointer's offset from the stored grab point, in this box's own
            ' coordinates.
            moveBy = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                ' Moving the box by the offset keeps the same point under the cursor: grab point
                ' (10,10) and pointer (15,12) move the box by (5,2).
                CreatePictureBox2.Location += moveBy
                ' After the move, the pointer sits at e.Location - moveBy in the box's new
                ' coordinates, which is the old grab point (10,10) again.
                mPrevPos = e.Location - moveBy
                Exit Sub
            End If
            ' Without a button held, the grab point follows the pointer, so a drag starts from
            ' where the button was pressed.
            mPrevPos = e.Location

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles ActivateMultipleVideos and shares Timer6 with the other movable box.
    ''' </summary>
    Private Sub CreatePictureBox3_MouseLeave(sender As Object, e As EventArgs) Handles ActivateMultipleVideos.MouseLeave
        Try

            Timer6.Enabled = True

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox3_MouseMove(sender As Object, e As MouseEventArgs) Handles ActivateMultipleVideos.MouseMove
        Dim moveBy As Size
        Try

            moveBy = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                ' mPrevPos is shared with CreatePictureBox2's handler; the plain moves on entering
                ' this box reset it before any drag.
                ActivateMultipleVideos.Location += moveBy
                mPrevPos = e.Location - moveBy
                Exit Sub
            End If
            mPrevPos = e.Location

        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Border Style - FixedSingle,Fixed3D,None"

    Private Sub OnToolStripMenuItem3_Click(sender As Object, e As EventArgs)
        Try

            ' Only the picture's border changes here; the table layouts keep their cell borders.
            CreatePictureBox1.BorderStyle = BorderStyle.Fixed3D

        Catch ex As Exception
        End Try
    End Sub

    Private Sub OffToolStripMenuItem3_Click(sender As Object, e As EventArgs)
        Try

            CreatePictureBox1.BorderStyle = BorderStyle.None

        Catch ex As Exception
        End Try
    End Sub

#End Region

    Private Sub ColorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ColorToolStripMenuItem.Click
        Try
            ' Cancel resets ColorDialog1 and leaves CurrentWebPageDisp's text colour unchanged.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then

                ColorDialog1.Reset()

                Return

            Else
                CurrentWebPageDisp.ForeColor = ColorDialog1.Color

            End If
        Catch ex As Exception
        End Try
    End Sub

End Class 'The End
