Option Compare Text
Imports System.Net
Imports System.Media
Imports System.Threading
Imports System.Drawing.Drawing2D
Imports AxWMPLib
Imports System


Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the main menu panel but leaves its Dock setting as it is, unlike the TableLayoutPanel2
    ''' double-click handler, which also sets Dock to None.
    ''' </summary>
    Private Sub HideToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HideToolStripMenuItem1.Click
        Try
            MainMenuLayout.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub GamePictureBox2_MouseMove_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GamePictureBox2.MouseMove

        Try

            ' The offset is measured from the anchor point mPrevPos, both in the picture box's own
            ' coordinates; when no button is down the Else branch just moves the anchor to the
            ' cursor.
            Dim moveToPos As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                GamePictureBox2.Cursor = Cursors.Cross

                ' Moving the box by the offset brings the cursor back onto the anchor in box
                ' coordinates, so the anchor need not change during a drag; e.g. anchor (10,10)
                ' and cursor (14,7) move the box by (4,-3).
                GamePictureBox2.Location += moveToPos

                ''''begin secondary object
                If GamePictureBox2.Location.Y < 0 Then
                    ' Once the box has been dragged above the top edge of its container, it is
                    ' hidden and GamePictureBox3 is shown instead, keeping its own X and taking a
                    ' new random Y.
                    GamePictureBox2.Visible = False
                    Dim RandomClass As New Random
                    Dim RandomNumber As Integer
                    Dim XnewRate As Integer
                    Dim YnewRate As Integer
                    XnewRate = GamePictureBox3.Location.X
                    ' Next returns 0 up to one less than the working-area height; any draw at or
                    ' below 55, or at or above 800, becomes 65, e.g. a 1040-pixel working area
                    ' drawing 900 puts the box at Y=65.
                    RandomNumber = RandomClass.Next(Screen.PrimaryScreen.WorkingArea.Height)
                    If RandomNumber <= 55 Or RandomNumber >= 800 Then
                        RandomNumber = 65
                    End If
                    YnewRate = RandomNumber
                    GamePictureBox3.Location = New Point(XnewRate, YnewRate)
                    GamePictureBox3.Visible = True
                    ' Leaving here skips the Else branch, so mPrevPos stays at the drag anchor.
                    Exit Sub
                End If
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try

    End Sub
    Private Sub OnToolStripMenuItem3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnToolStripMenuItem3.Click
        Try

            ' Chr(13) is a carriage return, which puts the Spanish line under the English one.
            UserMessage2.ExtWebTimingMsg2.Text = "A Timed Scenario will load shortly." & Chr(13) & "Un Escenario cronometrada, subirá en breve."
            UserMessage2.Show()
            ' The Off item and both video collage handlers switch Timer11 off again.
            Timer11.Enabled = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OffToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffToolStripMenuItem1.Click
        Try
            Dim verifymatch As String
            Dim verifyUserPass As String
            ' If any one of user name, password or sign-in status is empty, the user counts as not
            ' signed in: Timer11 is enabled and no server check is made.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Timer11.Enabled = True
                Exit Sub
            Else
                Dim client11 As WebClient = New WebClient
                verifyUserPass = progressload.User.Text & ":" & progressload.Password.Text
                verifymatch = client11.DownloadString("https://files.example/permits/usersPermit.txt")
                ' Only a match turns Timer11 off. With no match Timer11 keeps whatever state it
                ' had, and a failed download is swallowed by the catch with the same result.
                If verifymatch.Contains(verifyUserPass) Then
                    Timer11.Enabled = False
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub Timer29_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer29.Tick

    End Sub

    ''' <summary>
    ''' The Scenario Options menu, named for the frames, opens the frames readout (coordinates).
    ''' </summary>
    Private Sub FrameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameToolStripMenuItem.Click
        Try
            coordinates.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' "CHOOSE A WEB LINK" opens the e-mail form (LinkSender) that sends a link or adds a news link.
    ''' </summary>
    Private Sub CategoryLbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryLbl.Click
        Try
            LinkSender.Show()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' "Links / Texts Options" opens the collage sender (PlayerControl), whose lists give the text
    ''' links and tickers their texts.
    ''' </summary>
    Private Sub WebAddressColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebAddressColorToolStripMenuItem.Click
        Try
            PlayerControl.Show()
        Catch ex As Exception
        End Try
    End Sub
End Class
