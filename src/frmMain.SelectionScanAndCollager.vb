' Event handlers on the main form drive media player controls hosted on the CreatePic5,
' CreatePic12, CreateText13 and PlayerControl forms. They load randomly chosen playlist entries
' into players, clear and rescan the selection lists, toggle border panels and an auto-color
' timer, and run two timers that randomly show, hide and move players to form a collage. Timer26
' on this form handles visibility and Timer9 handles positions; CreateText13.Timer26 is a separate
' timer on another form. Every handler swallows exceptions in an empty Catch, so a failure partway
' keeps the earlier steps and skips the rest.
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D.GraphicsPath
Imports System.Drawing.Drawing2D.CustomLineCap

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lays out the collage from saved positions and sizes in My.Settings. Docking is cleared first
    ''' so that the assigned Location and Size take effect; cmplayer5 is hidden and the other
    ''' players are shown.
    ''' </summary>
    Private Sub CreationRbtn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreationRbtn4.Click
        Try
            CreatePic5.cmplayer1.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = True
            CreatePic5.cmplayer2.Dock = DockStyle.None
            CreatePic5.cmplayer2.Visible = True
            CreatePic5.cmplayer3.Dock = DockStyle.None
            CreatePic5.cmplayer3.Visible = True
            CreatePic5.cmplayer4.Dock = DockStyle.None
            CreatePic5.cmplayer4.Visible = True
            CreatePic5.cmplayer5.Dock = DockStyle.None
            CreatePic5.cmplayer5.Visible = False
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.WebPreviewDisplay.Visible = True
            CreatePic5.cmplayer2.Dock = DockStyle.None
            CreatePic5.cmplayer2.Visible = True
            CreatePic5.WebPreviewDisplay.Location = My.Settings.CollageCPd
            CreatePic5.WebPreviewDisplay.Size = My.Settings.CollageCSPd
            ' cmplayer12 belongs to CreatePic12 and not CreatePic5, yet it is positioned from the
            ' same group of collage settings.
            CreatePic12.cmplayer12.Location = My.Settings.CollageCP13
            CreatePic12.cmplayer12.Size = My.Settings.CollageCSP13
            CreatePic5.cmplayer2.Location = My.Settings.CollageCP14
            CreatePic5.cmplayer2.Size = My.Settings.CollageCSP14
            CreatePic5.cmplayer3.Location = My.Settings.CollageCP15
            CreatePic5.cmplayer3.Size = My.Settings.CollageCSP15
            CreatePic5.cmplayer4.Location = My.Settings.CollageCP16
            CreatePic5.cmplayer4.Size = My.Settings.CollageCSP16
            ' Clearing Checked leaves the radio button unchecked after each use, so it behaves
            ' like a push button.
            CreationRbtn4.Checked = False
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' ChordsDJWeb is the source only when it has at least one item and ChordsDJList1 is empty.
    ''' Otherwise ChordsDJList1 feeds both cmplayer1 and cmplayer12.
    ''' </summary>
    Private Sub NextSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextSelection.Click
        Try
            ' Both counts are read on each click. The web list is used only when it has items and
            ' the local list is empty.
            If PlayerControl.ChordsDJWeb.Items.Count > 0 And CreatePic5.ChordsDJList1.Items.Count <= 0 Then
                If PlayerControl.ChordsDJWeb.Items.Count > 1 Then
                    Dim selectedindex As Integer
                    selectedindex = PlayerControl.ChordsDJWeb.SelectedIndex
                    ' A new Random is made on each click and seeded from the clock.
                    Dim rnd As New Random()
                    Try
                        Dim zaks4 As String
                        ' The count passes through a string and back. Next(1, count + 1) yields 1
                        ' to count inclusive, so with 5 items it gives 1 to 5, and subtracting 1
                        ' gives index 0 to 4.
                        zaks4 = CStr(PlayerControl.ChordsDJWeb.Items.Count)
                        Dim i4 As Integer = CInt(zaks4)
                        PlayerControl.WebJukeRan.Text = CStr(rnd.Next(1, i4 + 1))
                        PlayerControl.ChordsDJWeb.SelectedIndex = CInt(PlayerControl.WebJukeRan.Text) - 1
                    Catch ex As Exception
                    End Try
                    ' The URL comes from the selected item, which is the random pick unless the
                    ' inner Try failed. In that case the previous selection is used.
                    CreatePic12.cmplayer12.URL = CStr(PlayerControl.ChordsDJWeb.SelectedItem)
                    CreatePic12.cmplayer12.Update()
                    ' In this branch only cmplayer12 gets a new URL; cmplayer1 is left as it was
                    ' before SceneNextSelection is called.
                    CreatePic5.SceneNextSelection()
                Else
                    ' With exactly one web item nothing is re-selected, so the item that is
                    ' currently selected, if any, is loaded.
                    CreatePic12.cmplayer12.URL = CStr(PlayerControl.ChordsDJWeb.SelectedItem)
                    CreatePic12.cmplayer12.Update()
                    CreatePic5.SceneNextSelection()
                End If
            Else
                ' This branch runs when ChordsDJList1 has items or the web list is empty. Only
                ' with more than one local item is a random one chosen.
                If CreatePic5.ChordsDJList1.Items.Count > 1 Then
                    ' With several local items, one random index is chosen the same way as above,
                    ' and that one entry is sent to both cmplayer1 and cmplayer12 so they play the
                    ' same source.
                    Try
                        Dim rnd As New Random()
                        Dim zaks4 As String
                        zaks4 = CStr(CreatePic5.ChordsDJList1.Items.Count)
                        Dim i4 As Integer = CInt(zaks4)
                        CreatePic5.randomnum.Text = CStr(rnd.Next(1, i4 + 1))
                        CreatePic5.ChordsDJList1.SelectedIndex = CInt(CreatePic5.randomnum.Text) - 1
                        CreatePic5.cmplayer1.URL = CStr(CreatePic5.ChordsDJList1.SelectedItem)
                        CreatePic12.cmplayer12.URL = CStr(CreatePic5.ChordsDJList1.SelectedItem)
                        CreatePic5.cmplayer1.Update()
                        CreatePic12.cmplayer12.Update()
                    Catch ex As Exception
                    End Try
                Else
                    ' With one or no local items, the current selection is used unchanged for both
                    ' players.
                    Try
                        CreatePic5.cmplayer1.URL = CStr(CreatePic5.ChordsDJList1.SelectedItem)
                        CreatePic12.cmplayer12.URL = CStr(CreatePic5.ChordsDJList1.SelectedItem)
                        CreatePic5.cmplayer1.Update()
                        CreatePic12.cmplayer12.Update()
                    Catch ex As Exception
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fades both player forms out, empties every selection list, restarts the scan through
    ''' CreatePic5.startup and Timer8, then brings CreatePic12 up maximized with cmplayer12 filling
    ''' it.
    ''' </summary>
    Private Sub ScanSelectionsComputer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScanSelectionsComputer.Click
        Try
            ' The loop runs nine steps from 0.9 down to 0.1 opacity, sleeping 100 ms each. That
            ' blocks the UI thread for about 0.9 seconds, and Refresh forces each step to paint
            ' before the sleep.
            For opacityStep As Integer = 90 To 10 Step -10
                CreatePic5.Opacity = opacityStep / 100
                CreatePic5.Refresh()
                CreatePic12.Opacity = opacityStep / 100
                CreatePic12.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            WindowState = FormWindowState.Minimized
            ' The web list and all four local lists are cleared before startup runs, so any refill
            ' begins from empty lists.
            PlayerControl.ChordsDJWeb.Items.Clear()
            CreatePic5.ChordsDJList1.Items.Clear()
            CreatePic5.ChordsDJList2.Items.Clear()
            CreatePic5.ChordsDJList3.Items.Clear()
            CreatePic5.ChordsDJList4.Items.Clear()
            CreatePic5.startup()
            CreatePic5.Timer8.Start()
            ' Form.Opacity takes a value from 0 to 1 and clamps larger values, so 100 gives full
            ' opacity and undoes the fade.
            CreatePic5.Opacity = 100
            CreatePic12.Opacity = 100
            CreatePic12.Visible = True
            CreatePic12.cmplayer12.Visible = True
            CreatePic12.cmplayer12.Dock = DockStyle.Fill
            CreatePic12.WindowState = FormWindowState.Maximized
            ' Location and Size here are this form's own bounds. While cmplayer12 is docked Fill,
            ' its parent's layout sets its bounds, so these values matter only once Dock is
            ' cleared.
            CreatePic12.cmplayer12.Location = Location
            CreatePic12.cmplayer12.Size = Size
            CreatePic5.Focus()
            ' CreateText13 gets focus only when its border panel is showing, which lets the
            ' borders stay in front of CreatePic5.
            If CreateText13.Panel1.Visible = True Then
                CreateText13.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts the auto-color timer on CreateText13, not Timer26 on this form.
    ''' </summary>
    Private Sub RadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnAutoColorOn.Click
        Try
            CreateText13.Timer26.Enabled = True
        Catch ex As Exception
        End Try
    End Sub


    Private Sub RadioButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnAutoColorOff.Click
        Try
            CreateText13.Timer26.Enabled = False
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' The form is shown if it is hidden, then all four border panels are made visible. The four
    ''' border radio buttons are checked to match.
    ''' </summary>
    Private Sub RadioButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnBordersOn.Click
        Try
            If CreateText13.Visible = False Then CreateText13.Show()
            CreateText13.Panel1.Visible = True
            CreateText13.Panel2.Visible = True
            CreateText13.Panel3.Visible = True
            CreateText13.Panel4.Visible = True
            borderI.Checked = True
            borderII.Checked = True
            borderIII.Checked = True
            borderIV.Checked = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The four Off buttons are checked to mirror the state, and then the whole CreateText13 form
    ''' is closed rather than its panels being hidden.
    ''' </summary>
    Private Sub RadioButton6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TurnBordersOff.Click
        Try
            borderIOff.Checked = True
            borderIIOff.Checked = True
            borderIIIOff.Checked = True
            borderIVOff.Checked = True
            CreateText13.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears 3 transfer lists and 19 sender lists on PlayerControl. An exception on one list
    ''' leaves the lists after it untouched.
    ''' </summary>
    Private Sub ClearAlTexts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearAlTexts.Click

        Try
            PlayerControl.TransferGroupBox.Items.Clear()
            PlayerControl.TransferGroupBox2.Items.Clear()
            PlayerControl.TransferGroupBox3.Items.Clear()
            PlayerControl.SenderGroupBoxA.Items.Clear()
            PlayerControl.SenderGroupBoxb.Items.Clear()
            PlayerControl.SenderGroupBoxc.Items.Clear()
            PlayerControl.SenderGroupBoxd.Items.Clear()
            PlayerControl.SenderGroupBoxE.Items.Clear()
            PlayerControl.SenderGroupBoxF.Items.Clear()
            PlayerControl.SenderGroupBoxG.Items.Clear()
            PlayerControl.SenderGroupBoxH.Items.Clear()
            PlayerControl.SenderGroupBoxi.Items.Clear()
            PlayerControl.SenderGroupBoxj.Items.Clear()
            PlayerControl.SenderGroupBoxk.Items.Clear()
            PlayerControl.SenderGroupBoxl.Items.Clear()
            PlayerControl.SenderGroupBoxm.Items.Clear()
            PlayerControl.SenderGroupBoxn.Items.Clear()
            PlayerControl.SenderGroupBoxo.Items.Clear()
            PlayerControl.SenderGroupBoxp.Items.Clear()
            PlayerControl.SenderGroupBoxq.Items.Clear()
            PlayerControl.SenderGroupBoxr.Items.Clear()
            PlayerControl.SenderGroupBoxs.Items.Clear()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each tick picks a value from 1 to 20 with equal odds. Values 1, 7, 12, 15 and 20 show all
    ''' four players (25%), and 17 hides all four. Every other value shows or hides a single player,
    ''' so the visible set drifts from tick to tick. cmplayer5 is never changed here.
    ''' </summary>
    Private Sub Timer26_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer26.Tick
        Try
            Dim rnd4 As New Random()
            Dim i4 As Integer = rnd4.Next(1, 21)
            If i4 = 1 Then
                CreatePic5.cmplayer1.Visible = True
                CreatePic5.cmplayer2.Visible = True
                CreatePic5.cmplayer3.Visible = True
                CreatePic5.cmplayer4.Visible = True
            ElseIf i4 = 2 Then
                CreatePic5.cmplayer3.Visible = False
            ElseIf i4 = 3 Then
                CreatePic5.cmplayer2.Visible = True
            ElseIf i4 = 4 Then
                CreatePic5.cmplayer2.Visible = True
            ElseIf i4 = 5 Then
                CreatePic5.cmplayer4.Visible = False
            ElseIf i4 = 6 Then
                CreatePic5.cmplayer2.Visible = False
            ElseIf i4 = 7 Then
                CreatePic5.cmplayer1.Visible = True
                CreatePic5.cmplayer2.Visible = True
                CreatePic5.cmplayer3.Visible = True
                CreatePic5.cmplayer4.Visible = True
            ElseIf i4 = 8 Then
                CreatePic5.cmplayer2.Visible = True
            ElseIf i4 = 9 Then
                CreatePic5.cmplayer1.Visible = False
            ElseIf i4 = 10 Then
                CreatePic5.cmplayer4.Visible = True
            ElseIf i4 = 11 Then
                CreatePic5.cmplayer3.Visible = False
            ElseIf i4 = 12 Then
                CreatePic5.cmplayer1.Visible = True
                CreatePic5.cmplayer2.Visible = True
                CreatePic5.cmplayer3.Visible = True
                CreatePic5.cmplayer4.Visible = True
            ElseIf i4 = 13 Then
                CreatePic5.cmplayer3.Visible = True
            ElseIf i4 = 14 Then
                CreatePic5.cmplayer3.Visible = False
            ElseIf i4 = 15 Then
                CreatePic5.cmplayer1.Visible = True
                CreatePic5.cmplayer2.Visible = True
                CreatePic5.cmplayer3.Visible = True
                CreatePic5.cmplayer4.Visible = True
            ElseIf i4 = 16 Then
                CreatePic5.cmplayer2.Visible = True
            ElseIf i4 = 17 Then
                CreatePic5.cmplayer1.Visible = False
                CreatePic5.cmplayer2.Visible = False
                CreatePic5.cmplayer3.Visible = False
                CreatePic5.cmplayer4.Visible = False
            ElseIf i4 = 18 Then
                CreatePic5.cmplayer2.Visible = False
            ElseIf i4 = 19 Then
                CreatePic5.cmplayer1.Visible = True
            ElseIf i4 = 20 Then
                CreatePic5.cmplayer1.Visible = True
                CreatePic5.cmplayer2.Visible = True
                CreatePic5.cmplayer3.Visible = True
                CreatePic5.cmplayer4.Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Starts the collage visibility timer on this form. Timer9, which moves the players, is not
    ''' affected.
    ''' </summary>
    Private Sub ActivateCollager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateCollager.Click
        Try
            Timer26.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Stops only the visibility changes; players keep whatever visibility the last tick left them.
    ''' </summary>
    Private Sub DisactivateCollager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisactivateCollager.Click
        Try
            Timer26.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each tick moves one randomly chosen player to a random spot. Docking is cleared first
    ''' because a docked control's position is set by its parent's layout.
    ''' </summary>
    Private Sub Timer9_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer9.Tick
        Try
            Dim rnd2 As New Random()
            ' rnd3 and rnd4 are seeded from rnd2 rather than the clock, so generators created in
            ' the same instant do not repeat the same sequence.
            Dim rnd3 As New Random(rnd2.Next())
            Dim pointa As Point
            ' pointa sets only X and pointc only Y, each from 0 to 399. They are always used
            ' together as one coordinate pair.
            pointa.X = rnd2.Next(0, 400)
            Dim pointc As Point
            pointc.Y = rnd2.Next(0, 400)
            Dim sizea As Size
            ' sizea and sizeb are never used as sizes. Their Width of 50 to 799 and Height of 50
            ' to 399 become a second, wider coordinate pair.
            sizea.Width = rnd3.Next(50, 800)
            Dim sizeb As Size
            sizeb.Height = rnd3.Next(50, 400)

            Dim rnd4 As New Random(rnd2.Next())
            ' Next(1, 16) gives 1 to 15. Cases 1, 2, 5, 13 and 15 use the (0–399, 0–399) pair, and
            ' the other ten use the (50–799, 50–399) pair. For example, if rnd3 gave 620 and 130
            ' and i4 is 3, cmplayer4 moves to (620, 130).
            Dim i4 As Integer = rnd4.Next(1, 16)
            If i4 = 1 Then
                CreatePic5.cmplayer2.Dock = DockStyle.None
                CreatePic5.cmplayer2.Location = New Point(pointa.X, pointc.Y)
            ElseIf i4 = 2 Then
                CreatePic5.cmplayer3.Dock = DockStyle.None
                CreatePic5.cmplayer3.Location = New Point(pointa.X, pointc.Y)
            ElseIf i4 = 3 Then
                CreatePic5.cmplayer4.Dock = DockStyle.None
                CreatePic5.cmplayer4.Location = New Point(sizea.Width, sizeb.Height)
            ElseIf i4 = 4 Then
                CreatePic5.cmplayer2.Dock = DockStyle.None
                CreatePic5.cmplayer2.Location = New Point(sizea.Width, sizeb.Height)
            ElseIf i4 = 5 Then
                CreatePic5.cmplayer2.Dock = DockStyle.None
                CreatePic5.cmplayer2.Location = New Point(pointa.X, pointc.Y)
            ElseIf i4 = 6 Then
                CreatePic5.cmplayer4.Dock = DockStyle.None
                CreatePic5.cmplayer4.Location = New Point(sizea.Width, sizeb.Height)
            ElseIf i4 = 7 Then
                CreatePic5.cmplayer3.Dock = DockStyle.None
                CreatePic5.cmplayer3.Location = New Point(sizea.Width, sizeb.Height)
            ElseIf i4 = 8 Then
                CreatePic5.cmplayer1.Dock = DockStyle.None
                CreatePic5.cmplayer1.Location = New Point(sizea.Width, sizeb.Height)
            ElseIf i4 = 9 Then
                CreatePic5.cmplayer4.Dock = DockStyle.None
                CreatePic5.cmplayer4.Location = New Point(sizea.Width, sizeb.Height)
            ElseIf i4 = 10 Then
                CreatePic5.cmplayer2.Dock = DockStyle.None
                CreatePic5.cmplayer2.Location = New Point(sizea.Width, sizeb.Height)
            ElseIf i4 = 11 Then
                CreatePic5.cmplayer1.Dock = DockStyle.None
                CreatePic5.cmplayer1.Location = New Point(sizea.Width, sizeb.Height)
            ElseIf i4 = 12 Then
                CreatePic5.cmplayer3.Dock = DockStyle.None
                CreatePic5.cmplayer3.Location = New Point(sizea.Width, sizeb.Height)
            ElseIf i4 = 13 Then
                CreatePic5.cmplayer1.Dock = DockStyle.None
                CreatePic5.cmplayer1.Location = New Point(pointa.X, pointc.Y)
            ElseIf i4 = 14 Then
                CreatePic5.cmplayer3.Dock = DockStyle.None
                CreatePic5.cmplayer3.Location = New Point(sizea.Width, sizeb.Height)
            ElseIf i4 = 15 Then
                CreatePic5.cmplayer4.Dock = DockStyle.None
                CreatePic5.cmplayer4.Location = New Point(pointa.X, pointc.Y)
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
