' Fades this form and CreatePic12 out together, minimizes this form, clears the chord lists, and
' runs startup and Timer8. It then brings both forms back to full opacity and shows CreatePic12's
' player filling a maximized window.
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    Sub ComputerMusicSearch()

        Dim previousState = WindowState
        Try
            ' Opacity steps from 0.9 down to 0.1 in nine 100 ms steps (about 0.9 s). The loop ends
            ' when i reaches 0.
            Dim i = 90
            Do
                Opacity = i / 100
                Refresh()

                CreatePic12.Opacity = i / 100
                CreatePic12.Refresh()

                Threading.Thread.Sleep(100)
                i -= 10
            Loop Until i < 10


            WindowState = FormWindowState.Minimized

            PlayerControl.chordsdjweb.Items.Clear()
            ChordsDJList1.Items.Clear()
            ChordsDJList2.Items.Clear()
            ChordsDJList3.Items.Clear()
            ChordsDJList4.Items.Clear()

            startup()
            Timer8.Start()

            Opacity = 100
            CreatePic12.Opacity = 100
            CreatePic12.Visible = True

            CreatePic12.Cmplayer12.Visible = True
            CreatePic12.Cmplayer12.Dock = DockStyle.Fill
            CreatePic12.WindowState = FormWindowState.Maximized
            CreatePic12.Cmplayer12.Location = Location
            CreatePic12.Cmplayer12.Size = Size

            ' While FrontPage is showing, focus is left alone.
            If FrontPage.Visible = True Then Exit Sub
            Focus()
            If CreateText13.Panel1.Visible = True Then CreateText13.Focus()

        Catch ex As Exception
            ' Undoes the fade and minimize so a failure doesn't leave the forms hidden, then
            ' rethrows.
            Opacity = 1
            CreatePic12.Opacity = 1
            WindowState = previousState
            Throw
        End Try
    End Sub


End Class
