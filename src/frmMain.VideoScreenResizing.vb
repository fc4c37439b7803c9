Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Brings the Web Preview back as a floating pane at (5,5) without changing any other section.
    ''' </summary>
    Private Sub BlankVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlankVideo.Click
        Try

            ' Dock is cleared first so that the Location below takes effect.
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.WebPreviewDisplay.Visible = True
            CreatePic5.WebPreviewDisplay.Location = New Point(5, 5)
            ' Unchecking lets the same radio button be clicked again, and it leaves no radio
            ' button in its group looking selected.
            BlankVideo.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Empties the main selection list on the player control and resets its count label to match.
    ''' </summary>
    Private Sub MiddleSideSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiddleSideSelections.Click
        Try

            ' If the Clear throws, the label keeps its old count and the button stays checked,
            ' because the empty Catch skips the rest.
            PlayerControl.ChordsDJWeb.Items.Clear()

            ' The count label is set by hand and is not bound to the list, so it must be reset
            ' together with the Clear to stay in step.
            MainSelQty.Text = "0"

            Me.MiddleSideSelections.Checked = False

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Empties left-side list 4 on the presentation screen and resets LeftSideQty.
    ''' </summary>
    Private Sub RadioButton3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        Try

            CreatePic5.ChordsDJList4.Items.Clear()

            LeftSideQty.Text = "0"

            RadioButton3.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Empties right-side list 2 on the presentation screen and resets RightSideQty.
    ''' </summary>
    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        Try

            CreatePic5.ChordsDJList2.Items.Clear()

            RightSideQty.Text = "0"

            RadioButton4.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Empties bottom-right list 3 on the presentation screen and resets BottomRightQty.
    ''' </summary>
    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        Try

            CreatePic5.ChordsDJList3.Items.Clear()

            BottomRightQty.Text = "0"

            RadioButton5.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    'Starts the resizing of the Web Preview
    Private Sub ChngVideoSz1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz1.MouseDown
        Try

            ' Shrinking runs only while the mouse button is held: MouseDown enables the timer and
            ' the matching MouseUp disables it. The control that got the MouseDown captures the
            ' mouse, so the MouseUp arrives there even if the pointer leaves it.
            Timer1.Enabled = True

        Catch MouseDown_Err As System.Exception
            ' THE MOUSEDOWN ERRORS SEEM TO BE CAUSED BY NOT DOING THE PROPER ORDER OF HITTING RADIOBUTTONS OUTSIDE OF AUTOMATED PLAYBACK
            ' THIS SUPPRESSES ERRORS WHEN CLICKED BEFORE APPROPRIATE RADIOBUTTON HAS BEEN CLICKED
        End Try
    End Sub

    'Initiates the 1st direction of the 1st resizing mouse down event
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try

            ' Each tick takes 5 pixels off both width and height, so the pane keeps shrinking for
            ' as long as the button is held. The step size is the same for every pane in both
            ' directions.
            CreatePic5.WebPreviewDisplay.Width = CreatePic5.WebPreviewDisplay.Width - 5
            CreatePic5.WebPreviewDisplay.Height = CreatePic5.WebPreviewDisplay.Height - 5

        Catch ex As Exception

        End Try
    End Sub

    'Initiates the 2nd direction of the 1st resizing mouse down event
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try

            ' Each tick adds 5 pixels to both width and height. Timer2 is paired with
            ' ChngVideoSz1b, opposite to Timer1 on ChngVideoSz1.
            CreatePic5.WebPreviewDisplay.Width = CreatePic5.WebPreviewDisplay.Width + 5
            CreatePic5.WebPreviewDisplay.Height = CreatePic5.WebPreviewDisplay.Height + 5

        Catch ex As Exception

        End Try
    End Sub

    'Stops the first resizing
    Private Sub ChngVideoSz1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz1.MouseUp
        Try

            Timer1.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    'Initiates the 1st direction of the 2nd resizing mouse down event
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try

            ' Timers 3 to 8 repeat the same 5-pixel step for players 2, 3 and 4: odd timers shrink
            ' and even timers grow.
            CreatePic5.cmplayer2.Width = CreatePic5.cmplayer2.Width - 5
            CreatePic5.cmplayer2.Height = CreatePic5.cmplayer2.Height - 5

        Catch ex As Exception

        End Try
    End Sub

    'Initiates the 2nd direction of the 2nd resizing mouse down event
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try

            CreatePic5.cmplayer2.Width = CreatePic5.cmplayer2.Width + 5
            CreatePic5.cmplayer2.Height = CreatePic5.cmplayer2.Height + 5

        Catch ex As Exception

        End Try
    End Sub

    'Initiates the 1st direction of the 3rd resizing mouse down event
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try

            CreatePic5.cmplayer3.Width = CreatePic5.cmplayer3.Width - 5
            CreatePic5.cmplayer3.Height = CreatePic5.cmplayer3.Height - 5

        Catch ex As Exception

        End Try
    End Sub

    'Initiates the 2nd direction of the 3rd resizing mouse down event
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Try

            CreatePic5.cmplayer3.Width = CreatePic5.cmplayer3.Width + 5
            CreatePic5.cmplayer3.Height = CreatePic5.cmplayer3.Height + 5

        Catch ex As Exception

        End Try
    End Sub

    'Initiates the 1st direction of the 4th resizing mouse down event
    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        Try

            CreatePic5.cmplayer4.Width = CreatePic5.cmplayer4.Width - 5
            CreatePic5.cmplayer4.Height = CreatePic5.cmplayer4.Height - 5

        Catch ex As Exception

        End Try
    End Sub

    'Initiates the 2nd direction of the 4th resizing mouse down event
    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        Try

            CreatePic5.cmplayer4.Width = CreatePic5.cmplayer4.Width + 5
            CreatePic5.cmplayer4.Height = CreatePic5.cmplayer4.Height + 5

        Catch ex As Exception

        End Try
    End Sub

    'Starts the 2nd resizing
    Private Sub ChngVideoSz2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz2.MouseDown
        Try

            Timer3.Enabled = True

        Catch ex As Exception

        End Try
    End Sub

    'Stops the 2nd resizing
    Private Sub ChngVideoSz2_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz2.MouseUp
        Try

            Timer3.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    'Starts the 3rd resizing
    Private Sub ChngVideoSz3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz3.MouseDown
        Try

            Timer5.Enabled = True

        Catch ex As Exception

        End Try
    End Sub

    'Stops the 3rd resizing
    Private Sub ChngVideoSz3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz3.MouseUp
        Try

            Timer5.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    'Starts the 4th resizing
    Private Sub ChngVideoSz4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz4.MouseDown
        Try

            Timer7.Enabled = True

        Catch ex As Exception

        End Try
    End Sub

    'Stops the 4th resizing
    Private Sub ChngVideoSz4_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz4.MouseUp
        Try

            Timer7.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    'Starts the 2nd direction of the 1st resizing
    Private Sub ChngVideoSz1b_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz1b.MouseDown
        Try

            Timer2.Enabled = True

        Catch ex As Exception
            ' THE MOUSEDOWN ERRORS SEEM TO BE CAUSED BY NOT DOING THE PROPER ORDER OF HITTING RADIOBUTTONS OUTSIDE OF AUTOMATED PLAYBACK
            ' THIS SUPPRESSES ERRORS WHEN CLICKED BEFORE APPROPRIATE RADIOBUTTON HAS BEEN CLICKED
        End Try
    End Sub

    'Stops the 2nd direction of the 1st resizing
    Private Sub ChngVideoSz1b_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz1b.MouseUp
        Try

            Timer2.Enabled = False

        Catch ex As Exception
            ' THE MOUSEDOWN ERRORS SEEM TO BE CAUSED BY NOT DOING THE PROPER ORDER OF HITTING RADIOBUTTONS OUTSIDE OF AUTOMATED PLAYBACK
            ' THIS SUPPRESSES ERRORS WHEN CLICKED BEFORE APPROPRIATE RADIOBUTTON HAS BEEN CLICKED
        End Try
    End Sub

    'Starts the 2nd direction of the 2nd resizing
    Private Sub ChngVideoSz2b_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz2b.MouseDown
        Try

            Timer4.Enabled = True

        Catch ex As Exception
            ' THE MOUSEDOWN ERRORS SEEM TO BE CAUSED BY NOT DOING THE PROPER ORDER OF HITTING RADIOBUTTONS OUTSIDE OF AUTOMATED PLAYBACK
            ' THIS SUPPRESSES ERRORS WHEN CLICKED BEFORE APPROPRIATE RADIOBUTTON HAS BEEN CLICKED
        End Try
    End Sub

    'Stops the 2nd direction of the 2nd resizing
    Private Sub ChngVideoSz2b_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz2b.MouseUp
        Try

            Timer4.Enabled = False

        Catch ex As Exception
            ' THE MOUSEDOWN ERRORS SEEM TO BE CAUSED BY NOT DOING THE PROPER ORDER OF HITTING RADIOBUTTONS OUTSIDE OF AUTOMATED PLAYBACK
            ' THIS SUPPRESSES ERRORS WHEN CLICKED BEFORE APPROPRIATE RADIOBUTTON HAS BEEN CLICKED
        End Try
    End Sub

    'Starts the 2nd direction of the 3rd resizing
    Private Sub ChngVideoSz3b_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz3b.MouseDown
        Try

            Timer6.Enabled = True

        Catch ex As Exception
            ' THE MOUSEDOWN ERRORS SEEM TO BE CAUSED BY NOT DOING THE PROPER ORDER OF HITTING RADIOBUTTONS OUTSIDE OF AUTOMATED PLAYBACK
            ' THIS SUPPRESSES ERRORS WHEN CLICKED BEFORE APPROPRIATE RADIOBUTTON HAS BEEN CLICKED
        End Try
    End Sub

    'Stops the 2nd direction of the 3rd resizing
    Private Sub ChngVideoSz3b_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz3b.MouseUp
        Try

            Timer6.Enabled = False

        Catch ex As Exception
            ' THE MOUSEDOWN ERRORS SEEM TO BE CAUSED BY NOT DOING THE PROPER ORDER OF HITTING RADIOBUTTONS OUTSIDE OF AUTOMATED PLAYBACK
            ' THIS SUPPRESSES ERRORS WHEN CLICKED BEFORE APPROPRIATE RADIOBUTTON HAS BEEN CLICKED
        End Try
    End Sub

    'Starts the 2nd direction of the 4th resizing
    Private Sub ChngVideoSz4b_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz4b.MouseDown
        Try

            Timer8.Enabled = True

        Catch ex As Exception
            ' THE MOUSEDOWN ERRORS SEEM TO BE CAUSED BY NOT DOING THE PROPER ORDER OF HITTING RADIOBUTTONS OUTSIDE OF AUTOMATED PLAYBACK
            ' THIS SUPPRESSES ERRORS WHEN CLICKED BEFORE APPROPRIATE RADIOBUTTON HAS BEEN CLICKED
        End Try
    End Sub

    'Stops the 2nd direction of the 4th resizing
    Private Sub ChngVideoSz4b_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ChngVideoSz4b.MouseUp
        Try

            Timer8.Enabled = False

        Catch ex As Exception
            ' THE MOUSEDOWN ERRORS SEEM TO BE CAUSED BY NOT DOING THE PROPER ORDER OF HITTING RADIOBUTTONS OUTSIDE OF AUTOMATED PLAYBACK
            ' THIS SUPPRESSES ERRORS WHEN CLICKED BEFORE APPROPRIATE RADIOBUTTON HAS BEEN CLICKED
        End Try
    End Sub

    'Sets the Web Preview to its original size
    Private Sub ChngVideoSzRst1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngVideoSzRst1.Click
        Try

            ' All four reset buttons restore the same 792 by 490 size. Location and Dock are left
            ' as they are.
            CreatePic5.WebPreviewDisplay.Size = New System.Drawing.Size(792, 490)

            ChngVideoSzRst1.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    'Sets the Webplayer#2 preview to its original size
    Private Sub ChngVideoSzRst2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngVideoSzRst2.Click
        Try

            CreatePic5.cmplayer2.Size = New System.Drawing.Size(792, 490)

            ChngVideoSzRst2.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    'Sets the Webplayer#3 preview to its original size
    Private Sub ChngVideoSzRst3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngVideoSzRst3.Click
        Try

            CreatePic5.cmplayer3.Size = New System.Drawing.Size(792, 490)

            ChngVideoSzRst3.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    'Sets the Webplayer#4 preview to its original size
    Private Sub ChngVideoSzRst4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngVideoSzRst4.Click
        Try

            CreatePic5.cmplayer4.Size = New System.Drawing.Size(792, 490)

            ChngVideoSzRst4.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    'Shows the Web Preview and players 2 to 4, then returns focus to the Create form, or to the Text13 form when its panel is visible.
    Private Sub ChngVideoSzRstAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngVideoSzRstAll.Click
        Try

            ' Puts the presentation screen into its multi-pane layout: the Web Preview floats at
            ' (5,5), players 2 to 4 are docked, and every other section is hidden.
            CreatePic5.SpareTableLayout.Dock = DockStyle.None
            CreatePic5.SpareTableLayout.Visible = False

            ' Dock must be cleared before setting Location, because a docked control ignores its
            ' Location and the preview would not sit at (5,5).
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.WebPreviewDisplay.Visible = True
            CreatePic5.WebPreviewDisplay.Location = New Point(5, 5)

            CreatePic5.TableLayoutPanel6.Visible = False
            CreatePic5.RollingText.Visible = False

            CreatePic5.MainMenuLayout.Dock = DockStyle.None
            CreatePic5.MainMenuLayout.Visible = False

            CreatePic5.cmplayer1.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = False

            ' While docked to Top or Bottom, a player's width follows its parent, so the grow,
            ' shrink and reset buttons change only its height. Docked Left, only its width can
            ' change.
            CreatePic5.cmplayer2.Dock = DockStyle.Top 'continue to dock
            CreatePic5.cmplayer2.Visible = True

            CreatePic5.cmplayer3.Dock = DockStyle.Bottom 'continue to dock
            CreatePic5.cmplayer3.Visible = True

            CreatePic5.cmplayer4.Dock = DockStyle.Left 'continue to dock
            CreatePic5.cmplayer4.Visible = True

            ' Any exception before this line is swallowed and leaves this button checked. Panes
            ' already changed stay changed.
            ChngVideoSzRstAll.Checked = False

            'Return focus to CreatePic5
            CreatePic5.Focus()

            ' CreatePic5 takes focus first. When the Text13 panel is showing, this second call
            ' takes focus away again, so the order matters.
            If CreateText13.Panel1.Visible = True Then

                CreateText13.Focus()

            End If

        Catch ex As Exception

        End Try
    End Sub

    'Hides all navigation video players
    Private Sub ChngVideoSzRstHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChngVideoSzRstHide.Click
        Try

            ' Hides every section of the presentation screen and clears each Dock, leaving nothing
            ' visible there until another layout is chosen.
            CreatePic5.SpareTableLayout.Dock = DockStyle.None
            CreatePic5.SpareTableLayout.Visible = False

            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.WebPreviewDisplay.Visible = False

            CreatePic5.TableLayoutPanel6.Visible = False
            CreatePic5.RollingText.Visible = False

            CreatePic5.MainMenuLayout.Dock = DockStyle.None
            CreatePic5.MainMenuLayout.Visible = False

            CreatePic5.cmplayer1.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = False

            CreatePic5.cmplayer2.Dock = DockStyle.None
            CreatePic5.cmplayer2.Visible = False

            CreatePic5.cmplayer3.Dock = DockStyle.None
            CreatePic5.cmplayer3.Visible = False

            CreatePic5.cmplayer4.Dock = DockStyle.None
            CreatePic5.cmplayer4.Visible = False

            ' Unchecking makes the radio button behave like a push button that can be clicked
            ' again at once.
            ChngVideoSzRstHide.Checked = False

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Lets the operator drag the borderless panel by holding the left button anywhere on the form.
    ''' The grab point is recorded only while no left button is held, so it stays fixed for the
    ''' whole drag.
    ''' </summary>
    Private Sub frmMain_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' The offset is in form client coordinates. Grabbed at (10,10) and moved to (15,12),
            ' the form moves by (5,2), which puts the cursor back at (10,10) relative to the form,
            ' so the next move again measures from the same point.
            Dim diff As New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The cross cursor is set on every move while dragging.
                Me.Cursor = Cursors.Cross
                Me.Location += diff
            Else
                ' With no left button held, every move refreshes the grab point, so the first drag
                ' step measures from where the press happened.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Minimizing is the only way shown here to put the panel away, since the form is moved by
    ''' dragging rather than by a title bar.
    ''' </summary>
    Private Sub MinimizeControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizeControl.Click
        Try

            Me.WindowState = FormWindowState.Minimized

        Catch ex As Exception

        End Try
    End Sub

End Class
