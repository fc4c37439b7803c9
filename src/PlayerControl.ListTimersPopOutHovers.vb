' Event handlers for a form built from list boxes, group boxes and floating text controls. Several
' timers each pick a random item in their own list box. Each re-reads its period in seconds from
' MainPicTimmingTxt and runs only while StartSelectionsRoutine is checked. Timer368 scatters
' fifteen CreateText controls. AddMovToTxtPopOuts starts and stops it, and the move itself happens
' only while ExtendToTPopOuts is checked. Hovering a group box widens it over the whole row and
' hides the rest, and SendZoom lays the row out again. Files enter the lists by drag and drop, and
' SenderListBox can be written to a text file.
Option Compare Text
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Math
Imports DordaRix.ClicKeys
Imports System.ComponentModel
Imports System.Runtime.InteropServices


Partial Public Class PlayerControl
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Picks a random item in SenderGroupBoxA on each tick while StartSelectionsRoutine is checked,
    ''' and publishes the list's count in PiclistboxLbQtyA. Every failure lands in the empty Catch,
    ''' which leaves the interval, label and selection as far as they had got.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try

            ' When unchecked the timer keeps ticking and does nothing, so the check box pauses the
            ' selection without stopping the timer.
            If StartSelectionsRoutine.CheckState = CheckState.Checked Then

                ' The text is seconds. "3" gives 3000 ms and takes effect for the following ticks.
                ' A non-numeric value makes CInt throw. "0" is rejected by Timer.Interval, which
                ' needs at least 1. Either way the rest of the tick is skipped.
                Timer1.Interval = CInt(MainPicTimmingTxt.Text) * 1000

                ' The count is kept as label text and converted back to an Integer by the next
                ' call, so the label doubles as the upper bound of the draw.
                PiclistboxLbQtyA.Text = SenderGroupBoxA.Items.Count
                Dim MyInt As Integer
                Dim MyGen As New System.Random()
                ' Next excludes its upper bound, so with 4 items the draw is 0 to 3, each a valid
                ' index. With 0 items Next(0, 0) returns 0.
                MyInt = MyGen.Next(0, PiclistboxLbQtyA.Text)
                ' On an empty list, index 0 is out of range and throws, so an empty list never
                ' gets a selection here.
                SenderGroupBoxA.SelectedIndex = MyInt

            Else
            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' This is the same routine as Timer1_Tick, for list b. With 5 items the draw is 0 to 4,
    ''' giving indexes 0 to 4. Any index outside 0
    ''' to Count-1 throws into the empty Catch and leaves the selection as it was.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try

            If StartSelectionsRoutine.CheckState = CheckState.Checked Then
                Timer2.Interval = CInt(MainPicTimmingTxt.Text) * 1000
                PiclistboxLbQtyb.Text = SenderGroupBoxb.Items.Count
                Dim MyInt As Integer
                Dim MyGen As New System.Random()
                ' The label text written just above is converted back to an Integer to serve as
                ' the exclusive upper bound.
                MyInt = MyGen.Next(0, PiclistboxLbQtyb.Text)
                SenderGroupBoxb.SelectedIndex = MyInt
            Else
            End If

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same routine for SenderGroupBoxc with PiclistboxLbQtyc as its count label and Timer3 as its
    ''' clock.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try


            If StartSelectionsRoutine.CheckState = CheckState.Checked Then

                Timer3.Interval = CInt(MainPicTimmingTxt.Text) * 1000
                PiclistboxLbQtyc.Text = SenderGroupBoxc.Items.Count
                Dim MyInt As Integer
                Dim MyGen As New System.Random()
                MyInt = MyGen.Next(0, PiclistboxLbQtyc.Text)
                SenderGroupBoxc.SelectedIndex = MyInt


            Else
            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same routine for SenderGroupBoxd with PiclistboxLbQtyd and Timer4.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try

            If StartSelectionsRoutine.CheckState = CheckState.Checked Then
                Timer4.Interval = CInt(MainPicTimmingTxt.Text) * 1000
                PiclistboxLbQtyd.Text = SenderGroupBoxd.Items.Count
                Dim MyInt As Integer
                Dim MyGen As New System.Random()
                MyInt = MyGen.Next(0, PiclistboxLbQtyd.Text)
                SenderGroupBoxd.SelectedIndex = MyInt

            Else
            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same routine for SenderGroupBoxE with PiclistboxLbQtye and Timer5.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try

            If StartSelectionsRoutine.CheckState = CheckState.Checked Then
                Timer5.Interval = CInt(MainPicTimmingTxt.Text) * 1000
                PiclistboxLbQtye.Text = SenderGroupBoxE.Items.Count
                Dim MyInt As Integer
                Dim MyGen As New System.Random()
                MyInt = MyGen.Next(0, PiclistboxLbQtye.Text)
                SenderGroupBoxE.SelectedIndex = MyInt

            Else
            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same routine for SenderGroupBoxF with PiclistboxLbQtyf and Timer6.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Try
            If StartSelectionsRoutine.CheckState = CheckState.Checked Then

                Timer6.Interval = CInt(MainPicTimmingTxt.Text) * 1000

                PiclistboxLbQtyf.Text = SenderGroupBoxF.Items.Count
                Dim MyInt As Integer
                Dim MyGen As New System.Random()
                MyInt = MyGen.Next(0, PiclistboxLbQtyf.Text)
                SenderGroupBoxF.SelectedIndex = MyInt

            Else
            End If


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same routine for SenderGroupBoxG with PiclistboxLbQtyg, driven by Timer8.
    ''' </summary>
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        Try

            If StartSelectionsRoutine.CheckState = CheckState.Checked Then

                Timer8.Interval = CInt(MainPicTimmingTxt.Text) * 1000

                PiclistboxLbQtyg.Text = SenderGroupBoxG.Items.Count
                Dim MyInt As Integer
                Dim MyGen As New System.Random()
                MyInt = MyGen.Next(0, PiclistboxLbQtyg.Text)
                SenderGroupBoxG.SelectedIndex = MyInt

            Else
            End If


        Catch
        End Try
    End Sub
    Private Sub CompactSender_Click(sender As System.Object, e As System.EventArgs) Handles CompactSender.Click
        Try

            ' GFDown is shown before the form shrinks, so that control is the one the user sees in
            ' the compact state.
            GFDown.Visible = True
            ' The form is cut to 135 by 57 pixels. Controls placed beyond that area stay in place
            ' but are clipped out of view.
            Me.Size = New System.Drawing.Size(135, 57)


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drags the borderless form with the left mouse button, using mPrevPos as the grab point in
    ''' client coordinates.
    ''' </summary>
    Private Sub PlayerControl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' Distance from the grab point to the cursor. A press at (10, 10) followed by a move
            ' to (15, 12) gives (5, 2).
            Dim offSet As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The form moves by that distance, which brings the cursor back to the same spot
                ' relative to the form.
                Me.Location += offSet
                ' Since offSet is e.Location minus mPrevPos, this leaves mPrevPos unchanged while
                ' the button is held. The grab point stays fixed, and a reset here would make the
                ' form drift or jump.
                mPrevPos = e.Location - offSet

            Else
                ' Without the left button, every move records the cursor, so the point where the
                ' button is next pressed becomes the grab point.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
    Private Sub ExtendToTPopOuts_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtendToTPopOuts.CheckedChanged
        Try
            If ExtendToTPopOuts.CheckState = CheckState.Checked Then
                ' Checking the box only blocks the UI thread for 50 ms. Its effect on the text
                ' controls comes from Timer368 reading the box on each tick.
                Threading.Thread.Sleep(50)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Moves the fifteen CreateText controls to pseudo-random points on each tick, using the same
    ''' seconds setting as the list timers.
    ''' </summary>
    Private Sub Timer368_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer368.Tick
        Try

            ' The interval is refreshed even while ExtendToTPopOuts is unchecked, so a later check
            ' moves the controls at the current period.
            Timer368.Interval = CInt(MainPicTimmingTxt.Text) * 1000
            Dim a, b, c, d, f, g As Integer


            ' On .NET Framework a parameterless Random is seeded from the tick count. Instances
            ' created in the same instant produce the same sequence, so MyGen2 takes its seed from
            ' MyGen.
            Dim MyGen As New System.Random()
            Dim MyGen2 As New System.Random(MyGen.Next())
            Dim MyGen3 As New System.Random()
            Dim MyGen4 As New System.Random()
            Dim MyGen5 As New System.Random()
            Dim MyGen6 As New System.Random()
            ' The a, c and f values come from MyGen, and b, d and g from MyGen2. Each lies in 0 to
            ' 899.
            a = MyGen.Next(0, 900)
            b = MyGen2.Next(0, 900)
            c = MyGen.Next(0, 900)
            d = MyGen2.Next(0, 900)
            f = MyGen.Next(0, 900)
            g = MyGen2.Next(0, 900)

            If ExtendToTPopOuts.CheckState = CheckState.Checked Then

                ' Each coordinate is a sum of two draws minus a third, so it ranges from -899 to
                ' 1798. For example b = 100, c = 200, f = 50 gives x = 250. Points can fall off
                ' the form's client area, which hides that control until a later tick.
                CreateText1.Location = New Point(b + c - f, (a - d) + g)
                CreateText2.Location = New Point((c + a) - d, (b - f) + g)
                CreateText3.Location = New Point((g + c) - f, (b - d) + a)
                CreateText4.Location = New Point((a + f) - b, (c - d) + g)
                CreateText5.Location = New Point((b + c) - f, (g - a) + d)
                CreateText6.Location = New Point((a + c) - f, (b - g) + d)
                CreateText7.Location = New Point((f + d) - c, (b - a) + g)
                CreateText8.Location = New Point((d + c) - f, (b - a) + g)
                CreateText9.Location = New Point((f + c) - d, (b - a) + g)
                CreateText10.Location = New Point((d + c) - f, (b - a) + g)
                CreateText11.Location = New Point((g + c) - f, (b - a) + d)
                CreateText12.Location = New Point((d + c) - f, (b - a) + g)
                CreateText13.Location = New Point((a + c) - f, (b - a) + d)
                CreateText14.Location = New Point((d + c) - a, (b - f) + g)
                CreateText15.Location = New Point((c + d) - f, (b - a) + g)

            Else
            End If
        Catch
        End Try
    End Sub
    Private Sub AddMovToTPop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddMovToTxtPopOuts.CheckedChanged
        Try
            If AddMovToTxtPopOuts.CheckState = CheckState.Checked Then
                ' The timer runs only while this box is checked. Unchecking it leaves the controls
                ' wherever the last tick put them.
                Timer368.Start()
            Else
                Timer368.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sends one Enter keystroke to whichever window is active when it fires.
    ''' </summary>
    Private Sub Timer10_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer10.Tick
        Try
            SendKeys.Send("{ENTER}")

            ' The timer disables itself after the first tick, so it must be enabled again for each
            ' further keystroke.
            Timer10.Enabled = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs after the user confirms a file name in SaveFileDialog2. An error is shown in a message
    ''' box rather than dropped.
    ''' </summary>
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk
        Try
            ' This StreamWriter constructor creates the file or overwrites an existing one, so
            ' earlier contents are lost.
            Dim SW As New System.IO.StreamWriter(SaveFileDialog2.FileName)
            Dim i As Integer

            For i = 0 To SenderListBox.Items.Count - 1
                ' Each item's string form goes on its own line in list order. An empty list
                ' produces an empty file.
                SW.WriteLine(SenderListBox.Items(i))
            Next
            SW.Close()
            SW.Dispose()
            ' The confirmation is bilingual and appears only after the writer has been closed.
            MsgBox("Saved" & vbCr & "Guardado", MsgBoxStyle.Information, "Clic")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Clic")
        End Try
    End Sub
    Private Sub saveTxtList_Click(sender As System.Object, e As System.EventArgs) Handles saveTxtList.Click
        Try
            ' Only opens the dialog. The writing happens in SaveFileDialog2_FileOk, which fires
            ' only when a name is confirmed.
            SaveFileDialog2.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Restores the row of nine group boxes after a hover has widened one and hidden the others.
    ''' </summary>
    Private Sub SendZoom_Click(sender As System.Object, e As System.EventArgs) Handles SendZoom.Click
        Try

            SenderGroupBox.Visible = True
            GroupBoxA.Visible = True
            GroupBoxb.Visible = True
            GroupBoxc.Visible = True
            GroupBoxd.Visible = True
            GroupBoxe.Visible = True
            GroupBoxf.Visible = True
            GroupBoxg.Visible = True
            GroupBoxh.Visible = True

            ' Every box is 90 by 190 at y = 61, stepped 96 pixels apart so each gap is 6 pixels.
            SenderGroupBox.Size = New System.Drawing.Size(90, 190)
            SenderGroupBox.Location = New Point(5, 61)

            GroupBoxA.Size = New System.Drawing.Size(90, 190)
            ' 100 + 1 is 101, which is 5 plus the 96-pixel step, matching the pitch of the
            ' following boxes.
            GroupBoxA.Location = New Point(100 + 1, 61)

            GroupBoxb.Size = New System.Drawing.Size(90, 190)
            GroupBoxb.Location = New Point(197, 61)
            GroupBoxc.Size = New System.Drawing.Size(90, 190)
            GroupBoxc.Location = New Point(293, 61)
            GroupBoxd.Size = New System.Drawing.Size(90, 190)
            GroupBoxd.Location = New Point(389, 61)
            GroupBoxe.Size = New System.Drawing.Size(90, 190)
            GroupBoxe.Location = New Point(485, 61)
            GroupBoxf.Size = New System.Drawing.Size(90, 190)
            GroupBoxf.Location = New Point(581, 61)
            GroupBoxg.Size = New System.Drawing.Size(90, 190)
            GroupBoxg.Location = New Point(677, 61)
            GroupBoxh.Size = New System.Drawing.Size(90, 190)
            ' The last box starts at 773, so the row ends at 773 + 90 = 863.
            GroupBoxh.Location = New Point(773, 61)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Widens SenderGroupBox to cover the whole row and hides the other eight boxes. The GroupBox
    ''' hover handlers below repeat this for their own boxes.
    ''' </summary>
    Private Sub SenderGroupBox_MouseHover(sender As Object, e As System.EventArgs) Handles SenderGroupBox.MouseHover
        Try
            ' 848 + 5 + 5 = 858 wide from x = 5 reaches x = 863, the same right edge as the row
            ' laid out by SendZoom_Click.
            SenderGroupBox.Size = New System.Drawing.Size(848 + 5 + 5, 190)
            SenderGroupBox.Location = New Point(5, 61)
            ' No hover handler makes boxes visible again. Only SendZoom_Click restores the row,
            ' and until then only the widened box can receive further hovers.
            GroupBoxA.Visible = False
            GroupBoxb.Visible = False
            GroupBoxc.Visible = False
            GroupBoxd.Visible = False
            GroupBoxe.Visible = False
            GroupBoxf.Visible = False
            GroupBoxg.Visible = False
            GroupBoxh.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GroupBoxb_MouseHover(sender As Object, e As System.EventArgs) Handles GroupBoxb.MouseHover
        Try
            GroupBoxb.Size = New System.Drawing.Size(848 + 5 + 5, 190)
            GroupBoxb.Location = New Point(5, 61)
            SenderGroupBox.Visible = False
            GroupBoxA.Visible = False
            GroupBoxc.Visible = False
            GroupBoxd.Visible = False
            GroupBoxe.Visible = False
            GroupBoxf.Visible = False
            GroupBoxg.Visible = False
            GroupBoxh.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GroupBoxA_MouseHover(sender As Object, e As System.EventArgs) Handles GroupBoxA.MouseHover
        Try
            GroupBoxA.Size = New System.Drawing.Size(848 + 5 + 5, 190)
            GroupBoxA.Location = New Point(5, 61)
            SenderGroupBox.Visible = False
            GroupBoxb.Visible = False
            GroupBoxc.Visible = False
            GroupBoxd.Visible = False
            GroupBoxe.Visible = False
            GroupBoxf.Visible = False
            GroupBoxg.Visible = False
            GroupBoxh.Visible = False

        Catch ex As Exception
        End Try
    End Sub
    Private Sub GroupBoxc_MouseHover(sender As Object, e As System.EventArgs) Handles GroupBoxc.MouseHover
        Try
            GroupBoxc.Size = New System.Drawing.Size(848 + 5 + 5, 190)
            GroupBoxc.Location = New Point(5, 61)
            SenderGroupBox.Visible = False
            GroupBoxb.Visible = False
            GroupBoxA.Visible = False
            GroupBoxd.Visible = False
            GroupBoxe.Visible = False
            GroupBoxf.Visible = False
            GroupBoxg.Visible = False
            GroupBoxh.Visible = False

        Catch ex As Exception
        End Try
    End Sub

    Private Sub GroupBoxd_MouseHover(sender As Object, e As System.EventArgs) Handles GroupBoxd.MouseHover
        Try
            GroupBoxd.Size = New System.Drawing.Size(848 + 5 + 5, 190)
            GroupBoxd.Location = New Point(5, 61)
            SenderGroupBox.Visible = False
            GroupBoxb.Visible = False
            GroupBoxc.Visible = False
            GroupBoxA.Visible = False
            GroupBoxe.Visible = False
            GroupBoxf.Visible = False
            GroupBoxg.Visible = False
            GroupBoxh.Visible = False

        Catch ex As Exception
        End Try
    End Sub
    Private Sub GroupBoxe_MouseHover(sender As Object, e As System.EventArgs) Handles GroupBoxe.MouseHover
        Try
            GroupBoxe.Size = New System.Drawing.Size(848 + 5 + 5, 190)
            GroupBoxe.Location = New Point(5, 61)
            SenderGroupBox.Visible = False
            GroupBoxb.Visible = False
            GroupBoxc.Visible = False
            GroupBoxd.Visible = False
            GroupBoxA.Visible = False
            GroupBoxf.Visible = False
            GroupBoxg.Visible = False
            GroupBoxh.Visible = False

        Catch ex As Exception
        End Try
    End Sub
    Private Sub GroupBoxf_MouseHover(sender As Object, e As System.EventArgs) Handles GroupBoxf.MouseHover
        Try
            GroupBoxf.Size = New System.Drawing.Size(848 + 5 + 5, 190)
            GroupBoxf.Location = New Point(5, 61)
            SenderGroupBox.Visible = False
            GroupBoxb.Visible = False
            GroupBoxc.Visible = False
            GroupBoxd.Visible = False
            GroupBoxe.Visible = False
            GroupBoxA.Visible = False
            GroupBoxg.Visible = False
            GroupBoxh.Visible = False

        Catch ex As Exception
        End Try
    End Sub
    Private Sub GroupBoxg_MouseHover(sender As Object, e As System.EventArgs) Handles GroupBoxg.MouseHover
        Try
            GroupBoxg.Size = New System.Drawing.Size(848 + 5 + 5, 190)
            GroupBoxg.Location = New Point(5, 61)
            SenderGroupBox.Visible = False
            GroupBoxb.Visible = False
            GroupBoxc.Visible = False
            GroupBoxd.Visible = False
            GroupBoxe.Visible = False
            GroupBoxf.Visible = False
            GroupBoxA.Visible = False
            GroupBoxh.Visible = False

        Catch ex As Exception
        End Try
    End Sub
    Private Sub GroupBoxh_MouseHover(sender As Object, e As System.EventArgs) Handles GroupBoxh.MouseHover
        Try
            GroupBoxh.Size = New System.Drawing.Size(848 + 5 + 5, 190)
            GroupBoxh.Location = New Point(5, 61)

            SenderGroupBox.Visible = False
            GroupBoxb.Visible = False
            GroupBoxc.Visible = False
            GroupBoxd.Visible = False
            GroupBoxe.Visible = False
            GroupBoxf.Visible = False
            GroupBoxg.Visible = False
            GroupBoxA.Visible = False

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Offers OpenFileDialog2, then gives the lists default selections, refreshes the main count
    ''' and checks theprocessor.
    ''' </summary>
    Private Sub LoadSelecFiles_Click(sender As System.Object, e As System.EventArgs) Handles LoadSelecFiles.Click
        Try


            Try


                ' Cancel resets the dialog's properties to their defaults. The steps below run
                ' whatever the dialog returned.
                If OpenFileDialog2.ShowDialog = System.Windows.Forms.DialogResult.Cancel Then
                    OpenFileDialog2.Reset()

                End If


                ' When nothing is selected, every non-empty list is set to its first item. Empty
                ' lists are left without a selection.
                If SenderListBox.SelectedIndex = "-1" Then
                    ' The Count check comes first because index 0 on an empty list would throw,
                    ' and the first throw would skip all remaining lists.
                    If SenderListBox.Items.Count > 0 Then SenderListBox.SelectedIndex = "0"
                    If SenderGroupBoxA.Items.Count > 0 Then SenderGroupBoxA.SelectedIndex = "0"
                    If SenderGroupBoxb.Items.Count > 0 Then SenderGroupBoxb.SelectedIndex = "0"
                    If SenderGroupBoxc.Items.Count > 0 Then SenderGroupBoxc.SelectedIndex = "0"
                    If SenderGroupBoxd.Items.Count > 0 Then SenderGroupBoxd.SelectedIndex = "0"
                    If SenderGroupBoxE.Items.Count > 0 Then SenderGroupBoxE.SelectedIndex = "0"
                    If SenderGroupBoxF.Items.Count > 0 Then SenderGroupBoxF.SelectedIndex = "0"
                    If SenderGroupBoxG.Items.Count > 0 Then SenderGroupBoxG.SelectedIndex = "0"
                    If SenderGroupBoxH.Items.Count > 0 Then SenderGroupBoxH.SelectedIndex = "0"
                    If SenderGroupBoxi.Items.Count > 0 Then SenderGroupBoxi.SelectedIndex = "0"
                End If
                ' The count is written whether or not the list changed, so the label always
                ' matches SenderListBox after a load.
                PiclistboxLbQty1.Text = SenderListBox.Items.Count
                ' theprocessor is checked after every load, even a cancelled one.
                theprocessor.CheckState = System.Windows.Forms.CheckState.Checked
                MsgBox("Files Loaded" & vbCr & "Archivos Cargados", MsgBoxStyle.Information, "Clic")

            Catch
            End Try

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Appends each dropped file path to SenderGroupBoxA and selects the first item if nothing is
    ''' selected yet.
    ''' </summary>
    Private Sub SenderGroupBoxA_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxA.DragDrop

        Try
            ' For a file drop this returns an array of full paths. For other data it returns
            ' Nothing, and the loop then throws into the empty Catch without adding anything.
            Dim sPathString() As String = e.Data.GetData(Windows.Forms.DataFormats.FileDrop, True)
            Dim sEachFile As String


            'Enter all files to the listbox
            For Each sEachFile In sPathString
                ' Paths are appended as they come, so dropping the same file twice lists it twice.
                SenderGroupBoxA.Items.Add(sEachFile)
            Next
            PiclistboxLbQtyA.Text = SenderGroupBoxA.Items.Count
            ' An existing selection is kept, and only a list with no selection jumps to its first
            ' item.
            If SenderGroupBoxA.SelectedIndex = "-1" Then

                SenderGroupBoxA.SelectedIndex = "0"

            End If
        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Same as the SenderGroupBoxA handler, for SenderGroupBoxH with PiclistboxLbQtyh as its count
    ''' label.
    ''' </summary>
    Private Sub SenderGroupBoxH_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxH.DragDrop

        Try
            Dim sPathString() As String = e.Data.GetData(Windows.Forms.DataFormats.FileDrop, True)
            Dim sEachFile As String
            'Enter all files to the listbox
            For Each sEachFile In sPathString
                SenderGroupBoxH.Items.Add(sEachFile)
            Next
            PiclistboxLbQtyh.Text = SenderGroupBoxH.Items.Count
            If SenderGroupBoxH.SelectedIndex = "-1" Then

                SenderGroupBoxH.SelectedIndex = "0"

            End If
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Accepts a drag over SenderGroupBoxA only when it carries files. Any other data keeps the
    ''' default effect, so its drop is refused.
    ''' </summary>
    Private Sub SenderGroupBoxA_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxA.DragOver

        Try

            If e.Data.GetDataPresent(Windows.Forms.DataFormats.FileDrop) Then

                ' All effects are allowed so that copy, move and link drags are each accepted.
                e.Effect = DragDropEffects.All

            End If
        Catch
        End Try
    End Sub

End Class
