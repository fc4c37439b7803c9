' Drives a player form that fades itself in and out, animates panel heights with timers, and lets
' the user drag the window by a panel. It also copies list-box selections to other forms. The Load
' handler starts the form at zero opacity and black as the see-through color, and the Shown
' handler then raises opacity step by step. Timer handlers grow or shrink a control by one unit
' per tick and turn themselves off at a target value. The mouse-move handler keeps the drag origin
' in the field mPrevPos between events.
Option Compare Text

Partial Public Class PlayerControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Last cursor position over Panel1, in the panel's own coordinates; Panel1_MouseMove reads and
    ''' rewrites it on every move to work out how far to shift the form.
    ''' </summary>
    Dim mPrevPos As Point


    ''' <summary>
    ''' There is no Try here, so an exception stops the method partway and reaches the caller.
    ''' </summary>
    Public Sub webing()
        ' Sets the selection to a fixed index, rising from 1 on SenderListBox to 30 on ListBox15.
        ' Each list must therefore hold at least index+1 items, for example 31 items for
        ' ListBox15, or setting SelectedIndex throws.
        Me.SenderListBox.SelectedIndex = 1
        Me.SenderGroupBoxA.SelectedIndex = 2
        Me.SenderGroupBoxb.SelectedIndex = 3
        Me.SenderGroupBoxc.SelectedIndex = 4
        Me.SenderGroupBoxd.SelectedIndex = 5
        Me.SenderGroupBoxE.SelectedIndex = 6
        Me.SenderGroupBoxF.SelectedIndex = 7
        Me.SenderGroupBoxG.SelectedIndex = 8
        Me.SenderGroupBoxH.SelectedIndex = 9
        Me.SenderGroupBoxi.SelectedIndex = 10
        Me.SenderGroupBoxj.SelectedIndex = 11
        Me.SenderGroupBoxk.SelectedIndex = 12
        Me.SenderGroupBoxl.SelectedIndex = 13
        Me.SenderGroupBoxm.SelectedIndex = 14
        Me.SenderGroupBoxn.SelectedIndex = 15
        Me.SenderGroupBoxo.SelectedIndex = 16
        Me.SenderGroupBoxp.SelectedIndex = 17
        Me.SenderGroupBoxq.SelectedIndex = 18
        Me.SenderGroupBoxr.SelectedIndex = 19
        Me.SenderGroupBoxs.SelectedIndex = 20
        Me.ListBox6.SelectedIndex = 21
        Me.ListBox7.SelectedIndex = 22
        Me.ListBox8.SelectedIndex = 23
        Me.ListBox9.SelectedIndex = 24
        Me.ListBox10.SelectedIndex = 25
        Me.ListBox11.SelectedIndex = 26
        Me.ListBox12.SelectedIndex = 27
        Me.ListBox13.SelectedIndex = 28
        Me.ListBox14.SelectedIndex = 29
        Me.ListBox15.SelectedIndex = 30

        ' Copies the text of each selection just made into RadioButton1 to RadioButton30 on
        ' CreatePic5, in the same order as the lists above.
        CreatePic5.RadioButton1.Text = Me.SenderListBox.SelectedItem.ToString
        CreatePic5.RadioButton2.Text = Me.SenderGroupBoxA.SelectedItem.ToString
        CreatePic5.RadioButton3.Text = Me.SenderGroupBoxb.SelectedItem.ToString
        CreatePic5.RadioButton4.Text = Me.SenderGroupBoxc.SelectedItem.ToString
        CreatePic5.RadioButton5.Text = Me.SenderGroupBoxd.SelectedItem.ToString
        CreatePic5.RadioButton6.Text = Me.SenderGroupBoxE.SelectedItem.ToString
        CreatePic5.RadioButton7.Text = Me.SenderGroupBoxF.SelectedItem.ToString
        CreatePic5.RadioButton8.Text = Me.SenderGroupBoxG.SelectedItem.ToString
        CreatePic5.RadioButton9.Text = Me.SenderGroupBoxH.SelectedItem.ToString
        CreatePic5.RadioButton10.Text = Me.SenderGroupBoxi.SelectedItem.ToString
        CreatePic5.RadioButton11.Text = Me.SenderGroupBoxj.SelectedItem.ToString
        CreatePic5.RadioButton12.Text = Me.SenderGroupBoxk.SelectedItem.ToString
        CreatePic5.RadioButton13.Text = Me.SenderGroupBoxl.SelectedItem.ToString
        CreatePic5.RadioButton14.Text = Me.SenderGroupBoxm.SelectedItem.ToString
        CreatePic5.RadioButton15.Text = Me.SenderGroupBoxn.SelectedItem.ToString
        CreatePic5.RadioButton16.Text = Me.SenderGroupBoxo.SelectedItem.ToString
        CreatePic5.RadioButton17.Text = Me.SenderGroupBoxp.SelectedItem.ToString
        CreatePic5.RadioButton18.Text = Me.SenderGroupBoxq.SelectedItem.ToString
        CreatePic5.RadioButton19.Text = Me.SenderGroupBoxr.SelectedItem.ToString
        CreatePic5.RadioButton20.Text = Me.SenderGroupBoxs.SelectedItem.ToString
        CreatePic5.RadioButton21.Text = Me.ListBox6.SelectedItem.ToString
        CreatePic5.RadioButton22.Text = Me.ListBox7.SelectedItem.ToString
        CreatePic5.RadioButton23.Text = Me.ListBox8.SelectedItem.ToString
        CreatePic5.RadioButton24.Text = Me.ListBox9.SelectedItem.ToString
        CreatePic5.RadioButton25.Text = Me.ListBox10.SelectedItem.ToString
        CreatePic5.RadioButton26.Text = Me.ListBox11.SelectedItem.ToString
        CreatePic5.RadioButton27.Text = Me.ListBox12.SelectedItem.ToString
        CreatePic5.RadioButton28.Text = Me.ListBox13.SelectedItem.ToString
        CreatePic5.RadioButton29.Text = Me.ListBox14.SelectedItem.ToString
        CreatePic5.RadioButton30.Text = Me.ListBox15.SelectedItem.ToString

        ' Only the first five radio buttons on CreatePic5 are repainted at once.
        CreatePic5.RadioButton1.Refresh()
        CreatePic5.RadioButton2.Refresh()
        CreatePic5.RadioButton3.Refresh()
        CreatePic5.RadioButton4.Refresh()
        CreatePic5.RadioButton5.Refresh()
    End Sub
    Public Sub clic()
        Try
            ' Random.Next(1, 21) excludes its upper bound, so rndclic is between 1 and 20. The
            ' branches then cycle through CreateText1 to CreateText8, for example 9 goes to
            ' CreateText1 and 17 also goes to CreateText1.
            Dim rndclic As Integer
            Dim rndclicmastercontroll As New Random
            rndclic = rndclicmastercontroll.Next(1, 21)
            If rndclic = 1 Then
                ' Each assignment has its own empty Catch, so a failure to read or assign a
                ' selection is dropped and the method returns without an error.
                Try
                    CreateText1.Text1.Text = Me.SenderListBox.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 2 Then
                Try
                    CreateText2.Text1.Text = Me.SenderGroupBoxA.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 3 Then
                Try
                    CreateText3.Text1.Text = Me.SenderGroupBoxb.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 4 Then
                Try
                    CreateText4.Text1.Text = Me.SenderGroupBoxc.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 5 Then
                Try
                    CreateText5.Text1.Text = Me.SenderGroupBoxd.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 6 Then
                Try
                    CreateText6.Text1.Text = Me.SenderGroupBoxE.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 7 Then
                Try
                    CreateText7.Text1.Text = Me.SenderGroupBoxF.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 8 Then
                Try
                    CreateText8.Text1.Text = Me.SenderGroupBoxG.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 9 Then
                Try
                    CreateText1.Text1.Text = Me.SenderGroupBoxH.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 10 Then
                Try

                    CreateText2.Text1.Text = Me.SenderGroupBoxi.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 11 Then
                Try

                    CreateText3.Text1.Text = Me.SenderGroupBoxj.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 12 Then
                Try
                    CreateText4.Text1.Text = Me.SenderGroupBoxk.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 13 Then
                Try
                    CreateText5.Text1.Text = Me.SenderGroupBoxl.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 14 Then
                Try
                    CreateText6.Text1.Text = Me.SenderGroupBoxm.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 15 Then
                Try
                    CreateText7.Text1.Text = Me.SenderGroupBoxn.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 16 Then
                Try
                    CreateText8.Text1.Text = Me.SenderGroupBoxo.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 17 Then
                Try
                    CreateText1.Text1.Text = Me.SenderGroupBoxp.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 18 Then
                Try
                    CreateText2.Text1.Text = Me.SenderGroupBoxq.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 19 Then
                Try
                    CreateText3.Text1.Text = Me.SenderGroupBoxr.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 20 Then
                Try
                    CreateText4.Text1.Text = Me.SenderGroupBoxs.SelectedItem
                Catch
                End Try
            ElseIf rndclic = 21 Then
                Try
                    ' Under Option Compare Text, this is a text-mode comparison against the empty
                    ' string.
                    If CreateText8.Text1.Text = "" Then
                        CreateText8.Text1.Text = Me.SenderGroupBoxA.SelectedItem
                    Else
                        CreateText8.Text1.Text = Me.SenderGroupBoxs.SelectedItem
                    End If
                Catch
                End Try

            End If
        Catch ex As Exception
            ' The outer exception is kept only in a local variable; nothing is reported to the
            ' caller.
            Dim er As Exception = ex
        End Try
    End Sub
    Private Sub Timer81_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer81.Tick
        Try
            ' Grows the panel by one unit per tick and disables this timer only when the height
            ' equals 170 exactly. Starting from 38, that takes 132 ticks.
            Me.playergrpcontrls.Height = Me.playergrpcontrls.Height + 1
            If playergrpcontrls.Height = 170 Then
                Timer81.Enabled = False
            End If

        Catch
        End Try
    End Sub

    Private Sub Timer89_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer89.Tick
        Try
            ' Shrinks the panel by one unit per tick until the height equals 38. This timer is the
            ' reverse of Timer81, which grows it to 170.
            Me.playergrpcontrls.Height = Me.playergrpcontrls.Height - 1
            If playergrpcontrls.Height = 38 Then
                Timer89.Enabled = False
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer51_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer51.Tick
        Try
            ' Shrinks PlayerGroup1 by one unit per tick and stops the timer when its height
            ' reaches exactly 45.
            Me.PlayerGroup1.Height = Me.PlayerGroup1.Height - 1
            If PlayerGroup1.Height = 45 Then
                Timer51.Enabled = False
            End If
        Catch
        End Try
    End Sub

    Private Sub PlayerControl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim Trans As Integer
            ' Fades out before closing, from 0.9 down to 0.1 in steps of 0.1. Nine steps with 50
            ' ms pauses hold the UI thread for about 450 ms.
            For Trans = 90 To 10 Step -10
                Me.Opacity = Trans / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
            Dim er As Exception = ex
        End Try
    End Sub

    ''' <summary>
    ''' Black becomes the transparency key, so areas painted black are see-through. The form then
    ''' takes its full size; it fades in once shown.
    ''' </summary>
    Private Sub PlayerControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            Me.Opacity = 0
            Me.Size = New Size(874, 657)
        Catch
        End Try
        ' Everything from here runs outside the Try above, so an exception from these lines or
        ' from CreatePic5.WebCatView1 is not caught in this handler.
        Me.SenderGroupBox.Size = New Size(858, 190)
        Me.SenderGroupBox.Location = New Point(5, 61)
        ' Hides the eight GroupBoxA to GroupBoxh panels when the form loads.
        Me.GroupBoxA.Visible = False
        Me.GroupBoxb.Visible = False
        Me.GroupBoxc.Visible = False
        Me.GroupBoxd.Visible = False
        Me.GroupBoxe.Visible = False
        Me.GroupBoxf.Visible = False
        Me.GroupBoxg.Visible = False
        Me.GroupBoxh.Visible = False
        CreatePic5.WebCatView1()
    End Sub

    Private Sub PlayerControl_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            Dim i As Double
            ' Raises opacity in steps of 0.1 with 100 ms sleeps on the UI thread, starting from
            ' the 0 set in Load. Refresh repaints the form after each step.
            For i = 0 To 1.1 Step 0.1
                Me.Opacity = i
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
        Catch
        End Try
    End Sub
    Private Sub Timer33_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer33.Tick
        Try
            ' Sets the interval to 1 ms on every tick. That value is also used as the step, so the
            ' track bar moves up by 1 each tick until it equals 100.
            Timer33.Interval = 1
            ' If the new value goes past the track bar's Maximum, setting Value throws and the
            ' empty Catch drops the error.
            Me.TrackBar1.Value = Me.TrackBar1.Value + Timer33.Interval
            If Me.TrackBar1.Value = 100 Then
                Timer33.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer25_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer25.Tick
        Try
            ' Mirror of Timer33: sets a 1 ms interval and lowers the track bar by 1 each tick,
            ' stopping the timer when the value equals 0.
            Timer25.Interval = 1

            Me.TrackBar1.Value = Me.TrackBar1.Value - Timer25.Interval
            If Me.TrackBar1.Value = 0 Then
                Timer25.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub poweroff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles poweroff.Click
        Try
            ' Close raises FormClosing, which runs the fade-out before the form goes away.
            Me.Close()
        Catch ex As Exception
            Dim er As Exception = ex
        End Try
    End Sub

    Private Sub TranspOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspOn.Click
        Try
            ' Restores the same settings Load applies, so black areas become see-through again.
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
        Catch ex As Exception
            Dim er As Exception = ex
        End Try
    End Sub

    Private Sub TranspOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TranspOff.Click
        Try
            ' Turns off per-pixel transparency and clears the key, so black areas are drawn as
            ' solid again.
            Me.AllowTransparency = False
            Me.TransparencyKey = Color.Empty
        Catch ex As Exception
            Dim er As Exception = ex
        End Try
    End Sub

    Private Sub Panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        Try
            ' Offset of the cursor from the last stored position, in Panel1 coordinates.
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Moves the form by the offset while the left button is held. The panel moves with
                ' the form, so the cursor's panel-relative position falls back by that offset.
                ' Setting mPrevPos to e.Location minus delta keeps the original grab point. For
                ' example, prev (10,10) and cursor (15,12) give delta (5,2): the form moves by
                ' (5,2) and mPrevPos stays (10,10).
                Me.Location = Me.Location + delta
                mPrevPos = e.Location - delta
            Else
                ' With no left button held, this only records the cursor, so the next press starts
                ' its drag from where the pointer is.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
End Class
