' Moves a set of this form's controls sideways on each Timer6 tick to make a continuous scrolling
' display. Each control has its own fixed pixel step, either leftward or rightward. A control that
' passes one edge is wrapped to the other edge. The form's current Width is read on every tick, so
' the wrap points follow any resize.
Imports AxWMPLib
Imports System.Math
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    Private Sub Timer6_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' If an exception occurs, the moves and wraps after it are skipped for this tick only, and
        ' the next tick carries on from the positions already set.
        Try

            ' Steps that differ by control make the texts drift at different speeds; RollingText
            ' moves 5 pixels left per tick.
            RollingText.Left = RollingText.Left - 5
            RollingText1.Left = RollingText1.Left - 6
            RollingText2.Left = RollingText2.Left - 7
            RollingText3.Left = RollingText3.Left - 8
            RollingText4.Left = RollingText4.Left - 9
            RollingText5.Left = RollingText5.Left - 5
            RollingText6.Left = RollingText6.Left - 3
            RollingText7.Left = RollingText7.Left - 5
            RollingText8.Left = RollingText8.Left - 4

            ' A positive step moves a control to the right, so these need the right-edge wrap test
            ' below.
            RollingMainMOptIcon.Left = RollingMainMOptIcon.Left + 5
            Reminder.Left = Reminder.Left + 3
            CarPictureBox1.Left = CarPictureBox1.Left - 2
            CarPictureBox2.Left = CarPictureBox2.Left - 4
            CarPictureBox3.Left = CarPictureBox3.Left + 6
            CarPictureBox4.Left = CarPictureBox4.Left - 8

            CreatePictureBox2.Left = CreatePictureBox2.Left + 4
            ActivateMultipleVideos.Left = ActivateMultipleVideos.Left - 4
            RollingPicturePanel.Left = RollingPicturePanel.Left - 6
            RunningMan.Left = RunningMan.Left - 9
            ActivateCurrentVideo.Left = ActivateCurrentVideo.Left - 5
            NextSelection.Left = NextSelection.Left - 7
            AddVideosToList.Left = AddVideosToList.Left - 8
            CreatePictureBox9.Left = CreatePictureBox9.Left - 7
            CreatePictureBox10.Left = CreatePictureBox10.Left - 9
            CreatePictureBox11.Left = CreatePictureBox11.Left - 10

            FileExplorerPictureBox.Left = FileExplorerPictureBox.Left + 3
            WebJukePictureBox.Left = WebJukePictureBox.Left + 5

            ProgramExit.Left = ProgramExit.Left + 5
            Maxi.Left = Maxi.Left + 6
            Mini.Left = Mini.Left - 5

            ' A rightward mover wraps once its Left reaches Width and is placed at minus its own
            ' width, just out of view on the left. With Width 800 and an icon 50 wide, Left 800
            ' becomes -50.
            If RollingMainMOptIcon.Left >= Width Then RollingMainMOptIcon.Left = -RollingMainMOptIcon.Width
            ' A leftward mover wraps at minus the form's Width, not its own width, and restarts at
            ' Width. With Width 800, CarPictureBox1 at step 2 takes 400 ticks to go from 0 to
            ' -800, then jumps to 800.
            If CarPictureBox1.Left <= -Width Then CarPictureBox1.Left = Width
            If CarPictureBox2.Left <= -Width Then CarPictureBox2.Left = Width
            If CarPictureBox3.Left >= Width Then CarPictureBox3.Left = -CarPictureBox3.Width
            If CarPictureBox4.Left <= -Width Then CarPictureBox4.Left = Width


            ' The texts share the leftward rule, so each re-enters from the right at its own
            ' speed.
            If RollingText.Left <= -Width Then RollingText.Left = Width
            If RollingText1.Left <= -Width Then RollingText1.Left = Width
            If RollingText2.Left <= -Width Then RollingText2.Left = Width
            If RollingText3.Left <= -Width Then RollingText3.Left = Width
            If RollingText4.Left <= -Width Then RollingText4.Left = Width
            If RollingText5.Left <= -Width Then RollingText5.Left = Width
            If RollingText6.Left <= -Width Then RollingText6.Left = Width
            If RollingText7.Left <= -Width Then RollingText7.Left = Width
            If RollingText8.Left <= -Width Then RollingText8.Left = Width

            If Reminder.Left >= Width Then Reminder.Left = -Reminder.Width
            If ProgramExit.Left >= Width Then ProgramExit.Left = -ProgramExit.Width
            If Maxi.Left >= Width Then Maxi.Left = -Maxi.Width
            ' Mini steps left while ProgramExit and Maxi step right, so it uses the left-edge
            ' test.
            If Mini.Left <= -Width Then Mini.Left = Width

            ' Each test's direction matches the sign of that control's step above.
            If CreatePictureBox2.Left >= Width Then CreatePictureBox2.Left = -CreatePictureBox2.Width
            If ActivateMultipleVideos.Left <= -Width Then ActivateMultipleVideos.Left = Width
            If RollingPicturePanel.Left <= -Width Then RollingPicturePanel.Left = Width
            If RunningMan.Left <= -Width Then RunningMan.Left = Width
            If ActivateCurrentVideo.Left <= -Width Then ActivateCurrentVideo.Left = Width
            If NextSelection.Left <= -Width Then NextSelection.Left = Width
            If AddVideosToList.Left <= -Width Then AddVideosToList.Left = Width
            If CreatePictureBox9.Left <= -Width Then CreatePictureBox9.Left = Width
            If CreatePictureBox10.Left <= -Width Then CreatePictureBox10.Left = Width
            If CreatePictureBox11.Left <= -Width Then CreatePictureBox11.Left = Width

            If FileExplorerPictureBox.Left >= Width Then FileExplorerPictureBox.Left = -FileExplorerPictureBox.Width
            If WebJukePictureBox.Left >= Width Then WebJukePictureBox.Left = -WebJukePictureBox.Width

        Catch ex As Exception
        End Try

    End Sub

End Class
