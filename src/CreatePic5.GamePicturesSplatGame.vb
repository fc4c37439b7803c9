Option Compare Text
Imports System.Drawing.Drawing2D
Imports System.IO
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer248 As System.Windows.Forms.Timer
    Friend WithEvents Timer252 As System.Windows.Forms.Timer
    Friend WithEvents Timer254 As System.Windows.Forms.Timer
    Friend WithEvents Timer255 As System.Windows.Forms.Timer
    Friend WithEvents Timer256 As System.Windows.Forms.Timer

    ''' <summary>
    ''' Drag handler for the first game picture. It also enforces the games-off state, because it
    ''' runs on every pointer move over the box.
    ''' </summary>
    Private Sub GamePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GamePictureBox1.MouseMove
        Dim old As Size
        Dim r As Random
        Dim Pheight As Integer
        Dim x, y As Integer
        Dim ex As Exception
        Try
            ' When GamesOff is checked, all eight game pictures are hidden and the three game
            ' timers are stopped before returning, so no drag or splat logic runs at all.
            If GamesOff.Checked = True Then
                GamePictureBox1.Visible = False
                GamePictureBox2.Visible = False
                GamePictureBox3.Visible = False
                GamePictureBox4.Visible = False
                GamePictureBox5.Visible = False
                GamePictureBox6.Visible = False
                GamePictureBox7.Visible = False
                GamePictureBox8.Visible = False
                Timer248.Enabled = False
                Timer252.Enabled = False
                Timer254.Enabled = False
                Return
            End If
            ' GamePicSelect runs on every move, before any drag step, and Timer252 is switched on
            ' so the splat check keeps polling while the player is moving the pointer over the
            ' box.
            GamePicSelect()
            Timer252.Enabled = True

            ' e.X and e.Y are relative to the picture box, so the difference from mPrevPos is how
            ' far the box must move to put the grab point back under the cursor. Example: grabbed
            ' at (20,30) and the cursor is now reported at (25,28), giving an offset of (5,-2);
            ' the box moves 5 right and 2 up, and the cursor again sits at (20,30) inside the box.
            old = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                GamePictureBox1.Cursor = System.Windows.Forms.Cursors.Cross
                ' Adding a Size to a Point shifts the control by the offset. mPrevPos is not
                ' touched while the button is down, so every move is measured against the same
                ' grab point.
                GamePictureBox1.Location += old
                ' Dragging the box above the top edge of its container ends this stage. The box is
                ' hidden and the next picture in the chain, box 2, is placed and shown.
                If GamePictureBox1.Location.Y < 0 Then
                    GamePictureBox1.Visible = False
                    r = New Random()
                    ' The next box keeps its current X, and only its Y is chosen at random.
                    x = GamePictureBox2.Location.X
                    ' Random.Next(n) returns 0 to n-1 of the primary screen's working-area height.
                    ' Draws of 55 or less, or 800 or more, are replaced by 65, so Y always ends in
                    ' 56..799. Example: with a height of 1040, a draw of 920 gives 65, a draw of
                    ' 40 gives 65, and a draw of 300 stays 300.
                    Pheight = r.Next(Screen.PrimaryScreen.WorkingArea.Height)
                    If Pheight <= 55 Or Pheight >= 800 Then
                        Pheight = 65
                    End If
                    y = Pheight
                    GamePictureBox2.Location = New Point(x, y)
                    GamePictureBox2.Visible = True
                End If
            Else
                ' Because the position is saved only while the left button is up, the last
                ' position seen before the press becomes the fixed grab point for the whole drag.
                mPrevPos = e.Location 'do nothng if the left mouse button is pressed down, just save the current coords for next time
            End If
        Catch ex
            'do nothing
        End Try

    End Sub
    ''' <summary>
    ''' Polls only the first visible game picture: the ElseIf chain checks boxes 1 to 8 in order and
    ''' stops at the first one that is visible. Each box has its own rolling-text label: 1 with
    ''' RollingText, 2 with RollingText5, 3 with RollingText3, 4 with RollingText2, 5 with
    ''' RollingText1, 6 with RollingText6, 7 with RollingText8 and 8 with RollingText7. When that
    ''' label's left edge is at or left of the box's left edge, the box shows Splat1, is disabled so
    ''' it receives no more mouse events and cannot be dragged, and Timer254 starts its countdown.
    ''' </summary>
    Private Sub Timer252_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer252.Tick
        Dim ex As Exception
        Try
            If GamePictureBox1.Visible = True Then
                ' Only the left X positions are compared, and vertical position plays no part.
                ' Example: label at X=120 and box at X=150 gives 120 <= 150, so the box is
                ' splatted even if the two are far apart vertically.
                If RollingText.Location.X <= GamePictureBox1.Location.X Then
                    GamePictureBox1.Image = My.Resources.Splat1
                    GamePictureBox1.Enabled = False
                    Timer254.Enabled = True
                End If
            ElseIf GamePictureBox2.Visible = True Then
                If RollingText5.Location.X <= GamePictureBox2.Location.X Then
                    GamePictureBox2.Image = My.Resources.Splat1
                    GamePictureBox2.Enabled = False
                    Timer254.Enabled = True
                End If
            ElseIf GamePictureBox3.Visible = True Then
                If RollingText3.Location.X <= GamePictureBox3.Location.X Then
                    GamePictureBox3.Image = My.Resources.Splat1
                    GamePictureBox3.Enabled = False
                    Timer254.Enabled = True
                End If
            ElseIf GamePictureBox4.Visible = True Then
                If RollingText2.Location.X <= GamePictureBox4.Location.X Then
                    GamePictureBox4.Image = My.Resources.Splat1
                    GamePictureBox4.Enabled = False
                    Timer254.Enabled = True
                End If
            ElseIf GamePictureBox5.Visible = True Then
                If RollingText1.Location.X <= GamePictureBox5.Location.X Then
                    GamePictureBox5.Image = My.Resources.Splat1
                    GamePictureBox5.Enabled = False
                    Timer254.Enabled = True
                End If
            ElseIf GamePictureBox6.Visible = True Then
                If RollingText6.Location.X <= GamePictureBox6.Location.X Then
                    GamePictureBox6.Image = My.Resources.Splat1
                    GamePictureBox6.Enabled = False
                    Timer254.Enabled = True
                End If
            ElseIf GamePictureBox7.Visible = True Then
                If RollingText8.Location.X <= GamePictureBox7.Location.X Then
                    GamePictureBox7.Image = My.Resources.Splat1
                    GamePictureBox7.Enabled = False
                    Timer254.Enabled = True
                End If
            ElseIf GamePictureBox8.Visible = True Then
                If RollingText7.Location.X <= GamePictureBox8.Location.X Then
                    GamePictureBox8.Image = My.Resources.Splat1
                    GamePictureBox8.Enabled = False
                    Timer254.Enabled = True
                End If
            End If
        Catch ex
        End Try
    End Sub

    ''' <summary>
    ''' Recovery countdown, with its state kept in timercount10. While the counter is nonzero it is
    ''' only decremented. When it is zero on entry, the timer stops itself, and the first visible
    ''' box is re-enabled after GamePicSelect, but only if its label has moved to the right of it.
    ''' The counter is then reset to 3, so after a reset the action comes on the fourth tick: 3, 2,
    ''' 1, 0, act.
    ''' </summary>
    Private Sub Timer254_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer254.Tick
        Dim ex As Exception
        Try
            If timercount10 = 0 Then
                ' The timer stops before the test. If the label still overlaps, Timer252 switches
                ' Timer254 back on at its next tick, and the countdown runs again from 3.
                Timer254.Enabled = False
                If GamePictureBox1.Visible = True Then
                    ' The label pairs match those in Timer252, and > here is the exact opposite of
                    ' <= there, so for any one position only one of the two handlers acts on the
                    ' box.
                    If RollingText.Location.X > GamePictureBox1.Location.X Then
                        GamePicSelect()
                        GamePictureBox1.Enabled = True
                    End If
                ElseIf GamePictureBox2.Visible = True Then
                    If RollingText5.Location.X > GamePictureBox2.Location.X Then
                        GamePicSelect()
                        GamePictureBox2.Enabled = True
                    End If
                ElseIf GamePictureBox3.Visible = True Then
                    If RollingText3.Location.X > GamePictureBox3.Location.X Then
                        GamePicSelect()
                        GamePictureBox3.Enabled = True
                    End If
                ElseIf GamePictureBox4.Visible = True Then
                    If RollingText2.Location.X > GamePictureBox4.Location.X Then
                        GamePicSelect()
                        GamePictureBox4.Enabled = True
                    End If
                ElseIf GamePictureBox5.Visible = True Then
                    If RollingText1.Location.X > GamePictureBox5.Location.X Then
                        GamePicSelect()
                        GamePictureBox5.Enabled = True
                    End If
                ElseIf GamePictureBox6.Visible = True Then
                    If RollingText6.Location.X > GamePictureBox6.Location.X Then
                        GamePicSelect()
                        GamePictureBox6.Enabled = True
                    End If
                ElseIf GamePictureBox7.Visible = True Then
                    If RollingText8.Location.X > GamePictureBox7.Location.X Then
                        GamePicSelect()
                        GamePictureBox7.Enabled = True
                    End If
                ElseIf GamePictureBox8.Visible = True Then
                    If RollingText7.Location.X > GamePictureBox8.Location.X Then
                        GamePicSelect()
                        GamePictureBox8.Enabled = True
                    End If
                End If
                timercount10 = 3
            Else
                timercount10 = timercount10 - 1
            End If
        Catch ex
        End Try
    End Sub

    ''' <summary>
    ''' Drag handler for box 3. It uses the same offset logic as box 1 but has no games-off check
    ''' and no GamePicSelect call. Dragging it above the top hides it and shows box 4 at a random
    ''' height.
    ''' </summary>
    Private Sub GamePictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GamePictureBox3.MouseMove
        Dim old As Size
        Dim r As Random
        Dim Pheight As Integer
        Dim x, y As Integer
        Dim ex As Exception
        Try
            old = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                GamePictureBox3.Cursor = System.Windows.Forms.Cursors.Cross
                GamePictureBox3.Location += old
                ' The chain moves box 3 to box 4 here. The later handlers move 4 to 5, 5 to 6, 6
                ' to 7, 7 to 8, and 8 back to 1.
                If GamePictureBox3.Location.Y < 0 Then
                    GamePictureBox3.Visible = False
                    r = New Random()
                    x = GamePictureBox4.Location.X
                    ' The same clamp as box 1 applies: out-of-range draws become 65, so Y always
                    ' lies in 56..799.
                    Pheight = r.Next(Screen.PrimaryScreen.WorkingArea.Height)
                    If Pheight <= 55 Or Pheight >= 800 Then
                        Pheight = 65
                    End If
                    y = Pheight
                    GamePictureBox4.Location = New Point(x, y)
                    GamePictureBox4.Visible = True
                End If
            Else
                mPrevPos = e.Location 'do nothng if the left mouse button is pressed down, just save the current coords for next time
            End If
        Catch ex
            'do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Drag handler for box 4. When it leaves through the top, box 5 takes over at box 5's own X
    ''' and a random height.
    ''' </summary>
    Private Sub GamePictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GamePictureBox4.MouseMove
        Dim old As Size
        Dim r As Random
        Dim Pheight As Integer
        Dim x, y As Integer
        Dim ex As Exception
        Try
            old = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                GamePictureBox4.Cursor = System.Windows.Forms.Cursors.Cross
                GamePictureBox4.Location += old
                If GamePictureBox4.Location.Y < 0 Then
                    GamePictureBox4.Visible = False
                    r = New Random()
                    x = GamePictureBox5.Location.X
                    Pheight = r.Next(Screen.PrimaryScreen.WorkingArea.Height)
                    If Pheight <= 55 Or Pheight >= 800 Then
                        Pheight = 65
                    End If
                    y = Pheight
                    GamePictureBox5.Location = New Point(x, y)
                    GamePictureBox5.Visible = True
                End If
            Else
                mPrevPos = e.Location 'do nothng if the left mouse button is pressed down, just save the current coords for next time
            End If
        Catch ex
            'do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Drag handler for box 5. When it leaves through the top, box 6 takes over at box 6's own X
    ''' and a random height.
    ''' </summary>
    Private Sub GamePictureBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GamePictureBox5.MouseMove
        Dim old As Size
        Dim r As Random
        Dim Pheight As Integer
        Dim x, y As Integer
        Dim ex As Exception
        Try
            old = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                GamePictureBox5.Cursor = System.Windows.Forms.Cursors.Cross
                GamePictureBox5.Location += old
                If GamePictureBox5.Location.Y < 0 Then
                    GamePictureBox5.Visible = False
                    r = New Random()
                    x = GamePictureBox6.Location.X
                    Pheight = r.Next(Screen.PrimaryScreen.WorkingArea.Height)
                    If Pheight <= 55 Or Pheight >= 800 Then
                        Pheight = 65
                    End If
                    y = Pheight
                    GamePictureBox6.Location = New Point(x, y)
                    GamePictureBox6.Visible = True
                End If
            Else
                mPrevPos = e.Location 'do nothng if the left mouse button is pressed down, just save the current coords for next time
            End If
        Catch ex
            'do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Drag handler for box 6. When it leaves through the top, box 7 takes over at box 7's own X
    ''' and a random height.
    ''' </summary>
    Private Sub GamePictureBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GamePictureBox6.MouseMove
        Dim old As Size
        Dim r As Random
        Dim Pheight As Integer
        Dim x, y As Integer
        Dim ex As Exception
        Try
            old = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                GamePictureBox6.Cursor = System.Windows.Forms.Cursors.Cross
                GamePictureBox6.Location += old
                If GamePictureBox6.Location.Y < 0 Then
                    GamePictureBox6.Visible = False
                    r = New Random()
                    x = GamePictureBox7.Location.X
                    Pheight = r.Next(Screen.PrimaryScreen.WorkingArea.Height)
                    If Pheight <= 55 Or Pheight >= 800 Then
                        Pheight = 65
                    End If
                    y = Pheight
                    GamePictureBox7.Location = New Point(x, y)
                    GamePictureBox7.Visible = True
                End If
            Else
                mPrevPos = e.Location 'do nothng if the left mouse button is pressed down, just save the current coords for next time
            End If
        Catch ex
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Drag handler for box 7. When it leaves through the top, box 8, the last one in the chain,
    ''' takes over.
    ''' </summary>
    Private Sub GamePictureBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GamePictureBox7.MouseMove
        Dim old As Size
        Dim r As Random
        Dim Pheight As Integer
        Dim x, y As Integer
        Dim ex As Exception
        Try
            old = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                GamePictureBox7.Cursor = System.Windows.Forms.Cursors.Cross
                GamePictureBox7.Location += old
                If GamePictureBox7.Location.Y < 0 Then
                    GamePictureBox7.Visible = False
                    r = New Random()
                    x = GamePictureBox8.Location.X
                    Pheight = r.Next(Screen.PrimaryScreen.WorkingArea.Height)
                    If Pheight <= 55 Or Pheight >= 800 Then
                        Pheight = 65
                    End If
                    y = Pheight
                    GamePictureBox8.Location = New Point(x, y)
                    GamePictureBox8.Visible = True
                End If
            Else
                mPrevPos = e.Location 'do nothng if the left mouse button is pressed down, just save the current coords for next time
            End If
        Catch ex
            'do nothing
        End Try
    End Sub

    ''' <summary>
    ''' Last box in the chain. When it leaves through the top, a congratulation text and a
    ''' two-language message are shown, and the chain starts again at box 1.
    ''' </summary>
    Private Sub GamePictureBox8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GamePictureBox8.MouseMove
        Dim old As Size
        Dim r As Random
        Dim Pheight As Integer
        Dim x, y As Integer
        Dim ex As Exception
        Try
            old = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                GamePictureBox8.Cursor = System.Windows.Forms.Cursors.Cross
                GamePictureBox8.Location += old
                If GamePictureBox8.Location.Y < 0 Then
                    GamePictureBox8.Visible = False
                    ' CurrentWebPageDisp is also written by Timer256, so this text stays only
                    ' until that timer's next tick.
                    CurrentWebPageDisp.Text = "Congratulations!"
                    ' The message gets its own Try, so a failure while showing UserMessage2 or
                    ' starting Timer28 still lets box 1 be repositioned below.
                    Try
                        UserMessage2.ExtWebTimingMsg2.Text = "You saved me!" & Chr(13) & "Me Salvastes!"
                        UserMessage2.Show()
                        Timer28.Enabled = True
                    Catch ex
                    End Try
                    r = New Random()
                    ' Box 1 reappears at its existing X and a random Y in 56..799, which starts
                    ' the round over.
                    x = GamePictureBox1.Location.X
                    Pheight = r.Next(Screen.PrimaryScreen.WorkingArea.Height)
                    If Pheight <= 55 Or Pheight >= 800 Then
                        Pheight = 65
                    End If
                    y = Pheight
                    GamePictureBox1.Location = New Point(x, y)
                    GamePictureBox1.Visible = True
                End If
            Else
                mPrevPos = e.Location 'do nothng if the left mouse button is pressed down, just save the current coords for next time
            End If
        Catch ex
            'do nothing
        End Try
    End Sub
    '*********  GAMES  ****************
    Private Sub RadioButton122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GamesOn.Click
        Dim ex As Exception
        Try
            ' Gate for the GamesOn button. VB's Or evaluates all three tests, and an empty user
            ' name, password or sign-in status counts as not signed in, which leads to the
            ' subscription offer instead of the game.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim client As New System.Net.WebClient
                'check subscribed users permit to resume EXPIRED TRIAL
                Dim PAYMENTN As String = "$0.00"
                'read subscribed permit file from Web
                Dim strWebPage As String = client.DownloadString("https://files.example/Body/MessageSubscription.txt")
                ' The downloaded message text is inserted twice into the offer, once in each
                ' language. An empty download shows the contact message instead. A failed download
                ' throws into the empty Catch, which also skips the reset of GamesOn at the end.
                If strWebPage = "" Then
                    'can't read the file
                    MsgBox("Please contact us at: http://www.vendor.example")
                Else
                    Dim result4 As DialogResult = MessageBox.Show("This feature is available for just a: " + strWebPage.ToString + " subscription plan.]" & Chr(13) & "Would you subscribe now?" & Chr(13) & Chr(13) & "Esta opción está disponible por solo " + strWebPage.ToString + " al mes en un plan de subscripción." & Chr(13) & "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    ' Yes opens the web site in the default browser through Process.Start, and No
                    ' ends the handler.
                    If (result4 = DialogResult.Yes) Then
                        'Open web page.
                        System.Diagnostics.Process.Start("http://www.vendor.example")
                    End If
                End If
            Else
                Dim client1 As New System.Net.WebClient
                'check subscribed users permit to resume EXPIRED TRIAL
                Dim CheckWho As String = progressload.User.Text + ":" + progressload.Password.Text
                'read subscribed permit file from Web
                Dim strWebPage4 As String = client1.DownloadString("https://files.example/Body/userlogin.txt")
                ' Signed-in path: the downloaded user list is searched for the text
                ' "user:password" built from the sign-in form. Any occurrence anywhere in the
                ' downloaded text counts as a match.
                If strWebPage4.Contains(CheckWho) Then
                    ' Start of the game: box 1 is placed at (49,40) and enabled, splat polling
                    ' starts, GamesOff is unchecked so box 1's move handler allows drags, the main
                    ' menu is hidden, and Timer11 is stopped.
                    GamePictureBox1.Visible = True
                    GamePictureBox1.Location = New Point(49, 40)
                    GamePicSelect()
                    GamePictureBox1.Enabled = True
                    Timer252.Enabled = True
                    GamesOff.Checked = False
                    MainMenuLayout.Visible = False
                    Timer11.Enabled = False
                Else
                    ' Signed in but not found in the list: the user is offered the sign-in form,
                    ' which is shown and restored to normal size on Yes.
                    Dim result2 As DialogResult = MessageBox.Show("To use this feature you have to Sign in.  Please Sign in and retry. " & Chr(13) & "Would you like to Sign in now?" & Chr(13) & Chr(13) & "Para utilizar esta opción, debe hacer Sign in.  Favor de hacer Sign in y volver a intentar." & Chr(13) & "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If (result2 = DialogResult.Yes) Then
                        progressload.Show()
                        progressload.WindowState = FormWindowState.Normal
                    End If
                End If
            End If
            ' GamesOn is unchecked after every path that does not throw, so the radio button works
            ' like a push button and never stays selected.
            GamesOn.Checked = False
        Catch ex
            'do nothing
        End Try
    End Sub
    ''' <summary>
    ''' Turns the game off. It hides all eight pictures, stops the three game timers, unchecks
    ''' GamesOn and shows the main menu again. Checking GamesOff also makes box 1's move handler
    ''' repeat this hiding.
    ''' </summary>
    Private Sub RadioButton123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GamesOff.Click
        Try
            GamePictureBox1.Visible = False
            GamePictureBox2.Visible = False
            GamePictureBox3.Visible = False
            GamePictureBox4.Visible = False
            GamePictureBox5.Visible = False
            GamePictureBox6.Visible = False
            GamePictureBox7.Visible = False
            GamePictureBox8.Visible = False
            Timer248.Enabled = False
            Timer252.Enabled = False
            Timer254.Enabled = False
            GamesOn.Checked = False
            MainMenuLayout.Visible = True
        Catch ex As Exception
            'do nothing
        End Try
    End Sub
    Private Sub Timer253_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer253.Tick
        Try
        Catch ex As Exception
            'do nothing
        End Try
    End Sub
    '===uMix Radio Button
    Private Sub RadioButton122_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uMix.Click
        Try
            ' Gate for the uMix button. It uses the same sign-in test as GamesOn, but the
            ' signed-in check reads a different list file, and a match opens frmMain.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim client As New System.Net.WebClient
                'check subscribed users permit to resume EXPIRED TRIAL
                Dim PAYMENTN As String = "$0.00"
                'read subscribed permit file from Web
                Dim strWebPage As String = client.DownloadString("https://files.example/Body/MessageSubscription.txt")
                If strWebPage = "" Then
                    'can't read the file
                    MsgBox("Please contact us at: http://www.vendor.example")
                Else
                    Dim result4 As DialogResult = MessageBox.Show("This feature is available for just a: " + strWebPage.ToString + " subscription plan.]" & Chr(13) & "Would you subscribe now?" & Chr(13) & Chr(13) & "Esta opción está disponible por solo " + strWebPage.ToString + " al mes en un plan de subscripción." & Chr(13) & "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If (result4 = DialogResult.Yes) Then
                        'Open web page.
                        System.Diagnostics.Process.Start("http://www.vendor.example")
                    End If
                End If
            Else
                Dim client1 As New System.Net.WebClient
                'check subscribed users permit to resume EXPIRED TRIAL
                Dim CheckWho As String = progressload.User.Text + ":" + progressload.Password.Text
                'read subscribed permit file from Web
                Dim strWebPage4 As String = client1.DownloadString("https://files.example/Body/usersPermit.txt")
                ' A match is again a plain substring test of "user:password" against the whole
                ' downloaded text.
                If strWebPage4.Contains(CheckWho) Then
                    'OK to run frmMain
                    frmMain.Show()
                    frmMain.WindowState = FormWindowState.Normal
                ElseIf MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " & Chr(13) & "Would you like to Sign in now?" & Chr(13) & Chr(13) & "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." & Chr(13) & "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    progressload.Show()
                    progressload.WindowState = FormWindowState.Normal
                    uMix.Checked = False
                Else
                    ' Declining sign-in falls through to the subscription offer, which here uses a
                    ' bracketed variant of the message.
                    Dim client As New System.Net.WebClient
                    'check subscribed users permit to resume EXPIRED TRIAL
                    Dim PAYMENT As String = "$0.00"
                    'read subscribed permit file from Web
                    Dim strWebPage As String = client.DownloadString("https://files.example/Body/MessageSubscription.txt")
                    If strWebPage = "" Then
                        'can't read the file
                        MsgBox("Please contact us at: http://www.vendor.example")
                        uMix.Checked = False
                    Else
                        Dim result3 As DialogResult = MessageBox.Show("This feature is available for just a: [" + strWebPage.ToString + " subscription plan. ]" & Chr(13) & "Would you like to subscribe now?" & Chr(13) & Chr(13) & "Esta opción está disponible por solo [" + strWebPage.ToString + " al mes en un plan de subscripción. ]" & Chr(13) & "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If (result3 = DialogResult.Yes) Then
                            'Open web page.
                            System.Diagnostics.Process.Start("http://www.vendor.example")
                        End If

                    End If
                    uMix.Checked = False
                End If
            End If
            ' uMix ends unchecked on every path that does not throw; the bare Catch swallows any
            ' exception, download failures included.
            uMix.Checked = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Refreshes the main rolling caption from the item selected in
    ''' PlayerControl.TransferGroupBox3. The interval is rewritten on every tick to 180000 ms, so
    ''' the first tick follows the interval set in the designer and later ticks come every 3
    ''' minutes.
    ''' </summary>
    Private Sub Timer255_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer255.Tick
        Try
            Dim CulturaInfo0 As String
            Timer255.Interval = 180000
            CulturaInfo0 = PlayerControl.TransferGroupBox3.SelectedItem 'Read New menu item
            RollingText.Text = CulturaInfo0
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for CurrentWebPageDisp, fed from TransferGroupBox2 every 300000 ms (5 minutes)
    ''' after the first tick. This also overwrites the congratulation text set by box 8.
    ''' </summary>
    Private Sub Timer256_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer256.Tick
        Try
            Dim CulturaInfo1 As String
            Timer256.Interval = 300000
            CulturaInfo1 = PlayerControl.TransferGroupBox2.SelectedItem
            CurrentWebPageDisp.Text = CulturaInfo1 'Read New menu item
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' After the first tick it runs every 30000 ms (30 s). Each run copies the text of one randomly
    ''' chosen CreateText form into both its rolling label and its radio button, so captions change
    ''' one pair at a time.
    ''' </summary>
    Private Sub Timer257_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer257.Tick
        Try
            Timer257.Interval = 30000
            Dim StartNextt As Integer
            Dim r1 As New Random()
            ' Random.Next(1, 9) excludes its upper bound, so StartNextt is 1 through 8. Example: a
            ' draw of 4 copies CreateText4.Text1 into RollingText4 and RadioButton4.
            StartNextt = r1.Next(1, 9)

            If StartNextt = 1 Then
                RollingText1.Text = CreateText1.Text1.Text
                RadioButton1.Text = CreateText1.Text1.Text
            ElseIf StartNextt = 2 Then
                RollingText2.Text = CreateText2.Text1.Text
                RadioButton2.Text = CreateText2.Text1.Text
            ElseIf StartNextt = 3 Then
                RollingText3.Text = CreateText3.Text1.Text
                RadioButton3.Text = CreateText3.Text1.Text
            ElseIf StartNextt = 4 Then
                RollingText4.Text = CreateText4.Text1.Text
                RadioButton4.Text = CreateText4.Text1.Text
            ElseIf StartNextt = 5 Then
                RollingText5.Text = CreateText5.Text1.Text
                RadioButton5.Text = CreateText5.Text1.Text
            ElseIf StartNextt = 6 Then
                RollingText6.Text = CreateText6.Text1.Text
                RadioButton6.Text = CreateText6.Text1.Text
            ElseIf StartNextt = 7 Then
                RollingText7.Text = CreateText7.Text1.Text
                RadioButton7.Text = CreateText7.Text1.Text
            ElseIf StartNextt = 8 Then
                RollingText8.Text = CreateText8.Text1.Text
                RadioButton8.Text = CreateText8.Text1.Text
            ElseIf StartNextt = 9 Then
                RollingText2.Text = CreateText2.Text1.Text
                RadioButton2.Text = CreateText2.Text1.Text
            End If
        Catch
        End Try
    End Sub

End Class
