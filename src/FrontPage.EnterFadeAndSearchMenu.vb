' Handles the front form's transitions and pop-up menus. Clicking the left picture, either table
' panel, ToolStripMenuItem2 or EntrarToolStripMenuItem fades this form out, hides it, fades
' CreatePic5 in and then enables its Timer11. Hovering the picture or the panels dims this form
' and opens EnterMenuStrip at the cursor, and leaving them fades the form back up from fully
' transparent. The two text controls open search strips whose items copy their text into
' CreatePic5, check its top and search radio buttons, and call doIt. Every fade runs on the UI
' thread using Thread.Sleep, and every handler discards any exception in an empty Catch.
Partial Public Class FrontPage
    Inherits System.Windows.Forms.Form

    Private Sub FrontLeftPic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrontLeftPic.Click
        Try
            ' The Integer counts 90, 80 … 10, so opacity steps from 0.9 down to 0.1 in nine 50 ms
            ' steps, about 450 ms. When the count drops to 0 the loop stops, and opacity is never
            ' set to 0.
            Dim myCreatePicOpacity5 As Integer = 90
            While myCreatePicOpacity5 >= 10
                Me.Opacity = myCreatePicOpacity5 / 100
                ' Refresh repaints at once because Sleep keeps the message loop from painting
                ' between steps.
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myCreatePicOpacity5 = myCreatePicOpacity5 - 10
            End While
            ' The form is hidden only after the last step at 0.1.
            Me.Visible = False

            ' WebPreviewDisplay is made visible before CreatePic5 appears, so it is already drawn
            ' in the first frame of the fade.
            CreatePic5.WebPreviewDisplay.Visible = True
            Dim myCreatePicOpacity2 As Double = 0 / 100
            ' Opacity is zeroed before Visible is set, so CreatePic5 does not appear at its
            ' previous opacity.
            CreatePic5.Opacity = 0
            CreatePic5.Visible = True
            ' Adding 0.1 to a Double drifts. The sums run 0, 0.1 … 0.9999999999999999,
            ' 1.0999999999999999, and that last value still passes the 1.1 test. The loop makes 12
            ' passes, about 1.2 s at 100 ms each, and stops at 1.2.
            While myCreatePicOpacity2 <= 1.1
                CreatePic5.Opacity = myCreatePicOpacity2
                CreatePic5.Refresh()
                System.Threading.Thread.Sleep(100)
                myCreatePicOpacity2 = myCreatePicOpacity2 + 0.1
            End While
            ' Form.Opacity treats any value above 1 as 1, so 100 leaves CreatePic5 fully opaque.
            CreatePic5.Opacity = 100
            CreatePic5.Visible = True
            ' Timer11 is enabled only after the fade loop has returned and CreatePic5 is fully
            ' shown.
            CreatePic5.Timer11.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WebBrowser1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.GotFocus
        Try

            ' MousePosition is in screen coordinates, so the menu opens at the cursor whenever the
            ' browser takes focus, whether by mouse or keyboard.
            EnterMenuStrip.Show(MousePosition)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WebBrowser1_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        Try
            ' Cancel is set before any check, so every request to open a new window is blocked,
            ' whichever branch runs.
            e.Cancel = True
            ' The ReadyState and IsBusy checks only exit early, and Cancel is already True on
            ' every path.
            If WebBrowser1.ReadyState <> WebBrowserReadyState.Complete Then
                e.Cancel = True
                Exit Sub
            End If
            'Checks if the webbrowser is currently busy
            If WebBrowser1.IsBusy Then
                e.Cancel = True
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WebBrowser2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser2.GotFocus
        Try

            ' Same behaviour as WebBrowser1's focus handler, for the second browser.
            EnterMenuStrip.Show(MousePosition)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub WebBrowser2_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser2.NewWindow
        Try
            ' Every new-window request from the second browser is cancelled, just as for
            ' WebBrowser1.
            e.Cancel = True
            If WebBrowser2.ReadyState <> WebBrowserReadyState.Complete Then
                e.Cancel = True
                Exit Sub
            End If
            'Checks if the webbrowser is currently busy
            If WebBrowser2.IsBusy Then
                e.Cancel = True
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrontLeftPic_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrontLeftPic.MouseHover
        Try
            ' Hover dims from 0.8 down to 0.1 in eight 50 ms steps, about 400 ms, and leaves the
            ' form at 0.1 while the menu is open.
            Dim myF9Opacity1 As Integer = 80
            While myF9Opacity1 >= 10
                Me.Opacity = myF9Opacity1 / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myF9Opacity1 = myF9Opacity1 - 10
            End While

            ' The menu appears only once the dimming has finished, because the loop blocks the UI
            ' thread until then.
            EnterMenuStrip.Show(MousePosition)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrontLeftPic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrontLeftPic.MouseLeave
        Try

            ' The fade-back starts at 0, so the form drops from the hover's 0.1 to fully
            ' transparent before it rises. The drifting sums give 12 passes of 50 ms, about 600
            ' ms, ending at about 1.1, which Form holds at fully opaque.
            Dim myF9Opacity1 As Double = 0 / 100
            While myF9Opacity1 <= 1.1
                Me.Opacity = myF9Opacity1
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myF9Opacity1 = myF9Opacity1 + 0.1
            End While

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TableLayoutPanel4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableLayoutPanel4.MouseHover
        Try
            ' Same dimming as the picture's hover, for the panel: eight steps from 0.8 to 0.1.
            Dim myF9Opacity1 As Integer = 80
            While myF9Opacity1 >= 10
                Me.Opacity = myF9Opacity1 / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myF9Opacity1 = myF9Opacity1 - 10
            End While

            EnterMenuStrip.Show(MousePosition)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TableLayoutPanel4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableLayoutPanel4.MouseLeave
        Try

            ' Same 12-step fade-up from fully transparent as the picture's MouseLeave.
            Dim myF9Opacity1 As Double = 0 / 100
            While myF9Opacity1 <= 1.1
                Me.Opacity = myF9Opacity1
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myF9Opacity1 = myF9Opacity1 + 0.1
            End While

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TableLayoutPanel3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableLayoutPanel3.Click
        Try
            ' Same fade-out and switch to CreatePic5 as clicking the left picture.
            Dim myCreatePicOpacity5 As Integer = 90
            While myCreatePicOpacity5 >= 10
                Me.Opacity = myCreatePicOpacity5 / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myCreatePicOpacity5 = myCreatePicOpacity5 - 10
            End While
            Me.Visible = False

            CreatePic5.WebPreviewDisplay.Visible = True
            Dim myCreatePicOpacity2 As Double = 0 / 100
            CreatePic5.Opacity = 0
            CreatePic5.Visible = True
            While myCreatePicOpacity2 <= 1.1
                CreatePic5.Opacity = myCreatePicOpacity2
                CreatePic5.Refresh()
                System.Threading.Thread.Sleep(100)
                myCreatePicOpacity2 = myCreatePicOpacity2 + 0.1
            End While
            CreatePic5.Opacity = 100
            CreatePic5.Visible = True
            CreatePic5.Timer11.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TableLayoutPanel3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableLayoutPanel3.MouseHover
        Try
            ' Panel 3 hover dims the form to 0.1 and then shows EnterMenuStrip, like the other
            ' hover handlers.
            Dim myF9Opacity1 As Integer = 80
            While myF9Opacity1 >= 10
                Me.Opacity = myF9Opacity1 / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myF9Opacity1 = myF9Opacity1 - 10
            End While

            EnterMenuStrip.Show(MousePosition)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TableLayoutPanel3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableLayoutPanel3.MouseLeave
        Try

            ' Leaving panel 3 restores the form from 0 through the 12-pass fade-up.
            Dim myF9Opacity1 As Double = 0 / 100
            While myF9Opacity1 <= 1.1
                Me.Opacity = myF9Opacity1
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myF9Opacity1 = myF9Opacity1 + 0.1
            End While

        Catch ex As Exception

        End Try
    End Sub

    Private Sub TableLayoutPanel4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TableLayoutPanel4.Click
        Try
            ' Clicking panel 4 runs the same switch to CreatePic5: nine fade-out steps here, then
            ' twelve 100 ms fade-in steps.
            Dim myCreatePicOpacity5 As Integer = 90
            While myCreatePicOpacity5 >= 10
                Me.Opacity = myCreatePicOpacity5 / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myCreatePicOpacity5 = myCreatePicOpacity5 - 10
            End While
            Me.Visible = False

            CreatePic5.WebPreviewDisplay.Visible = True
            Dim myCreatePicOpacity2 As Double = 0 / 100
            CreatePic5.Opacity = 0
            CreatePic5.Visible = True
            While myCreatePicOpacity2 <= 1.1
                CreatePic5.Opacity = myCreatePicOpacity2
                CreatePic5.Refresh()
                System.Threading.Thread.Sleep(100)
                myCreatePicOpacity2 = myCreatePicOpacity2 + 0.1
            End While
            CreatePic5.Opacity = 100
            CreatePic5.Visible = True
            CreatePic5.Timer11.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrontPageTxt2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrontPageTxt2.Click
        Try

            ' Clicking the right text control only opens RightSearchitStrip at the cursor. The
            ' search itself runs when one of its items is chosen.
            RightSearchitStrip.Show(MousePosition)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SearchToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click
        Try
            ' The text is copied and both radio buttons are checked before doIt is called, so all
            ' three are in place when it runs. This form stays visible, and CreatePic5 is not
            ' shown here.
            CreatePic5.CurrentWebPageDisp.Text = FrontPageTxt2.Text
            CreatePic5.RBTextTop.Checked = True
            CreatePic5.RBTextSearch.Checked = True
            CreatePic5.doIt()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Try
            ' Same sequence as the search item above, but it copies FrontPageTxt1's text instead
            ' of FrontPageTxt2's.
            CreatePic5.CurrentWebPageDisp.Text = FrontPageTxt1.Text
            CreatePic5.RBTextTop.Checked = True
            CreatePic5.RBTextSearch.Checked = True
            CreatePic5.doIt()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrontPageTxt1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrontPageTxt1.Click
        Try

            ' Clicking the left text control opens LeftSearchitStrip at the cursor.
            LeftSearchitStrip.Show(MousePosition)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Try
            ' Choosing this menu item performs the full switch: the form fades to 0.1 and is
            ' hidden, then CreatePic5 fades in and Timer11 starts.
            Dim myCreatePicOpacity5 As Integer = 90
            While myCreatePicOpacity5 >= 10
                Me.Opacity = myCreatePicOpacity5 / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myCreatePicOpacity5 = myCreatePicOpacity5 - 10
            End While
            Me.Visible = False

            CreatePic5.WebPreviewDisplay.Visible = True
            Dim myCreatePicOpacity2 As Double = 0 / 100
            CreatePic5.Opacity = 0
            CreatePic5.Visible = True
            While myCreatePicOpacity2 <= 1.1
                CreatePic5.Opacity = myCreatePicOpacity2
                CreatePic5.Refresh()
                System.Threading.Thread.Sleep(100)
                myCreatePicOpacity2 = myCreatePicOpacity2 + 0.1
            End While
            CreatePic5.Opacity = 100
            CreatePic5.Visible = True
            CreatePic5.Timer11.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub EntrarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EntrarToolStripMenuItem.Click
        Try
            ' Same full switch to CreatePic5 as ToolStripMenuItem2. The UI stays blocked for about
            ' 1.65 s in total: 450 ms of fade-out plus 1.2 s of fade-in.
            Dim myCreatePicOpacity5 As Integer = 90
            While myCreatePicOpacity5 >= 10
                Me.Opacity = myCreatePicOpacity5 / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                myCreatePicOpacity5 = myCreatePicOpacity5 - 10
            End While
            Me.Visible = False

            CreatePic5.WebPreviewDisplay.Visible = True
            Dim myCreatePicOpacity2 As Double = 0 / 100
            CreatePic5.Opacity = 0
            CreatePic5.Visible = True
            While myCreatePicOpacity2 <= 1.1
                CreatePic5.Opacity = myCreatePicOpacity2
                CreatePic5.Refresh()
                System.Threading.Thread.Sleep(100)
                myCreatePicOpacity2 = myCreatePicOpacity2 + 0.1
            End While
            CreatePic5.Opacity = 100
            CreatePic5.Visible = True
            CreatePic5.Timer11.Enabled = True
        Catch ex As Exception

        End Try
    End Sub
End Class
