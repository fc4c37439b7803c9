' Switches this form into a display mode that puts the CreatePic12 window, maximized with its
' cmplayer12 player filling it, together with a frame of four border panels on this form. Each of
' the three entry handlers first needs at least one item in ChordsDJList1 or
' PlayerControl.ChordsDJWeb; otherwise it shows a bilingual prompt and stops. After that check,
' each handler moves the pointer, runs EffectSelect, EffectTable and EffectWebDisplayer, hides
' layouts or the five cmplayer controls, and sets the panels to 15 pixels wide. Two of the
' handlers start Timer26, whose ticks recolour the panels or RollingText2. The first menu handler
' instead fades this form in and stops several other timers. Each handler ends by handing focus to
' this form and then to CreateText13, unless FrontPage is visible.
Imports AxWMPLib
Imports WMPLib
Imports DordaRix.CreateText13


Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form


    Private Sub SplitPictureBox3_Click(sender As Object, e As EventArgs) Handles SplitPictureBox3.Click
        ' Any exception from the steps below is swallowed by the empty Catch, so a failing step
        ' leaves the layout changed only up to that point, with no message.
        Try


            ' VB's And does not short-circuit, so both counts are always read; the prompt appears
            ' only when both lists are empty. For example, an empty ChordsDJList1 with two items
            ' in ChordsDJWeb passes the check. When the prompt appears, the handler exits before
            ' any layout change.
            If ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count <= 0 Then UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." & vbCr & "Añadir Selecciones de Música o Videos a su carpeta de Música." : UserMessage2.Show() : Exit Sub

            ' Moves the mouse pointer to screen point (10,10), near the top-left corner, before
            ' the layout is switched.
            Dim p As Point = New Point(10, 10)
            Cursor.Position = p
            ' The three Effect routines run before the docking and visibility settings below, so
            ' those settings are applied after whatever the routines change.
            Call EffectSelect()
            Call EffectTable()
            Call EffectWebDisplayer()

            ' Only the web preview stays docked, at the bottom; the spare and main menu layouts
            ' are undocked and hidden.
            SpareTableLayout.Dock = DockStyle.None
            SpareTableLayout.Visible = False
            MainMenuLayout.Dock = DockStyle.None
            MainMenuLayout.Visible = False
            WebPreviewDisplay.Dock = DockStyle.Bottom
            WebPreviewDisplay.Visible = True
            Panel1.Visible = True
            Panel2.Visible = True
            Panel3.Visible = True
            Panel4.Visible = True
            Panel1.Width = 15
            Panel2.Width = 15
            Panel3.Width = 15
            Panel4.Width = 15
            ' Black is only the starting colour; Timer26, enabled just below, replaces it with
            ' random colours tick by tick.
            Panel1.BackColor = Color.Black
            Panel2.BackColor = Color.Black
            Panel3.BackColor = Color.Black
            Panel4.BackColor = Color.Black
            Timer26.Enabled = True



            ' WindowState 2 is FormWindowState.Maximized, and cmplayer12 is docked to fill
            ' CreatePic12, so the Location and Size copied from this form are overridden by the
            ' Fill dock.
            CreatePic12.Visible = True
            CreatePic12.cmplayer12.Visible = True
            CreatePic12.cmplayer12.Dock = DockStyle.Fill
            CreatePic12.WindowState = 2
            CreatePic12.cmplayer12.Location = Me.Location
            CreatePic12.cmplayer12.Size = Me.Size

            CreatePic12.Opacity = 21

            ' Each split picture box loads, as its image location, the entry selected in its
            ' matching list box: ListBox31, 32 and 33 feed boxes 1, 2 and 3.
            SplitPictureBox1.ImageLocation = ListBox31.SelectedItem
            SplitPictureBox2.ImageLocation = ListBox32.SelectedItem
            SplitPictureBox3.ImageLocation = ListBox33.SelectedItem

            ' While FrontPage is visible, the handler stops here and leaves focus where it is.
            ' Otherwise this form takes focus first, and CreateText13 takes it next when its
            ' Panel1 is showing, so CreateText13 ends up focused.
            If FrontPage.Visible = True Then Exit Sub
            Me.Focus()
            If CreateText13.Panel1.Visible Then CreateText13.Focus()

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Each tick picks one case from 1 to 13, because the upper bound of Random.Next is exclusive.
    ''' Cases 1, 4, 6 and 8 recolour all four panels. Cases 2, 3, 5, 7, 9, 10 and 11 recolour a
    ''' single panel. Panel1 and Panel2 are each picked about three times as often as Panel3.
    ''' </summary>
    Private Sub Timer26_Tick(sender As Object, e As EventArgs) Handles Timer26.Tick
        ' The empty Catch drops any failure from GetRandomColor or a colour assignment, so that
        ' tick changes nothing and the timer keeps firing.
        Try
            Dim ABC2 As Integer

            Dim j2 As New Random()

            ' Example: a draw of 5 recolours only Panel3, and a draw of 13 leaves every panel
            ' alone and recolours the text of RollingText2 instead.
            ABC2 = j2.Next(1, 14)


            ' Every branch ends in Exit Sub, so at most one branch acts per tick even though each
            ' is a separate If.
            If ABC2 = 1 Then Panel1.BackColor = GetRandomColor() : Panel2.BackColor = GetRandomColor() : Panel3.BackColor = GetRandomColor() : Panel4.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 2 Then Panel1.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 3 Then Panel2.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 4 Then Panel1.BackColor = GetRandomColor() : Panel2.BackColor = GetRandomColor() : Panel3.BackColor = GetRandomColor() : Panel4.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 5 Then Panel3.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 6 Then Panel1.BackColor = GetRandomColor() : Panel2.BackColor = GetRandomColor() : Panel3.BackColor = GetRandomColor() : Panel4.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 7 Then Panel4.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 8 Then Panel1.BackColor = GetRandomColor() : Panel2.BackColor = GetRandomColor() : Panel3.BackColor = GetRandomColor() : Panel4.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 9 Then Panel1.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 10 Then Panel4.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 11 Then Panel2.BackColor = GetRandomColor() : Exit Sub
            ' Case 12 is a nested single-line If, so the four recolours and the Exit Sub run only
            ' when all four panels are visible; otherwise the tick changes nothing. The =
            ' comparison binds tighter than And, so the test is three Visible flags Anded with
            ' Panel4.Visible = True.
            If ABC2 = 12 Then If Panel1.Visible And Panel2.Visible And Panel3.Visible And Panel4.Visible = True Then Panel1.BackColor = GetRandomColor() : Panel2.BackColor = GetRandomColor() : Panel3.BackColor = GetRandomColor() : Panel4.BackColor = GetRandomColor() : Exit Sub
            If ABC2 = 13 Then RollingText2.ForeColor = GetRandomColor() : Exit Sub


        Catch ex As Exception

        End Try
    End Sub

    Private Sub WebViewIIIToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WebViewIIIToolStripMenuItem.Click
        ' Unlike the other two handlers here, this one reports any exception to the user by
        ' showing its message in a MessageBox.
        Try


            ' This is the same empty-list check as in the picture-box handler, but here the
            ' pointer moves before the prompt. The p declared inside the single-line If is scoped
            ' to that statement, which is why p1 is declared below.
            If ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count <= 0 Then Dim p As Point = New Point(10, 10) : Cursor.Position = p : UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." & vbCr & "Añadir Selecciones de Música o Videos a su carpeta de Música." : UserMessage2.Show() : Exit Sub


            Dim p1 As Point = New Point(10, 10)
            Cursor.Position = p1

            ' All five embedded players are undocked and hidden before the branch, so neither
            ' branch depends on their earlier state.
            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False

            cmplayer2.Dock = DockStyle.None
            cmplayer2.Visible = False

            cmplayer3.Dock = DockStyle.None
            cmplayer3.Visible = False

            cmplayer4.Dock = DockStyle.None
            cmplayer4.Visible = False

            cmplayer5.Dock = DockStyle.None
            cmplayer5.Visible = False

            ' Both branches carry out the same steps; the Else only hides the players once more at
            ' its start. The result therefore does not depend on which list holds the items, and
            ' any change made to one branch must be repeated in the other.
            If PlayerControl.ChordsDJWeb.Items.Count > 0 Then

                Call EffectSelect()
                Call EffectTable()
                Call EffectWebDisplayer()

                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = True
                Panel1.Visible = True
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = True
                Panel1.Width = 15
                Panel2.Width = 15
                Panel3.Width = 15
                Panel4.Width = 15


                ' Hiding the players again after the Effect calls keeps them hidden even if those
                ' calls changed them.
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False

                cmplayer2.Dock = DockStyle.None
                cmplayer2.Visible = False

                cmplayer3.Dock = DockStyle.None
                cmplayer3.Visible = False

                cmplayer4.Dock = DockStyle.None
                cmplayer4.Visible = False

                cmplayer5.Dock = DockStyle.None
                cmplayer5.Visible = False

                ' cmplayer12 is sized to this form before both windows are maximized, and it is
                ' sized again once CreatePic12 is shown below.
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size
                Me.WindowState = 2
                CreatePic12.WindowState = 2


                ' Fade-in: the opacity starts at 0 and rises by 0.1 every 50 ms until the counter
                ' exceeds 1.1. Since 0.1 is not exact in binary, the eleventh sum lands just under
                ' 1.1, so the body runs twelve times, about 600 ms. The loop blocks the UI thread,
                ' and Refresh is what repaints each step.
                Dim T22ABC As Double = 0

                Do
                    Me.Opacity = T22ABC
                    Me.Refresh()
                    System.Threading.Thread.Sleep(50)
                    T22ABC = T22ABC + 0.1
                Loop Until T22ABC > 1.1

                Me.Opacity = 100
                CreatePic12.Opacity = 100


                ' This mode stops these five timers. Unlike the other handlers, it neither starts
                ' Timer26 nor resets the panel colours, so the border keeps whatever colours it
                ' already had.
                Timer9.Enabled = False
                Timer13.Enabled = False
                Timer2.Enabled = False
                Timer18.Enabled = False
                Timer11.Enabled = False


                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = 2
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size

                ' The same focus rule as in the picture-box handler applies: it stops while
                ' FrontPage is visible, otherwise CreateText13 ends up focused when its Panel1 is
                ' showing.
                If FrontPage.Visible = True Then Exit Sub
                Me.Focus()
                If CreateText13.Panel1.Visible Then CreateText13.Focus()


            Else

                ' Reached when ChordsDJWeb is empty, which after the check above means only
                ' ChordsDJList1 has items; the steps mirror the branch above.
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False

                cmplayer2.Dock = DockStyle.None
                cmplayer2.Visible = False

                cmplayer3.Dock = DockStyle.None
                cmplayer3.Visible = False

                cmplayer4.Dock = DockStyle.None
                cmplayer4.Visible = False

                cmplayer5.Dock = DockStyle.None
                cmplayer5.Visible = False

                Call EffectSelect()
                Call EffectTable()
                Call EffectWebDisplayer()

                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = True
                Panel1.Visible = True
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = True
                Panel1.Width = 15
                Panel2.Width = 15
                Panel3.Width = 15
                Panel4.Width = 15


                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False

                cmplayer2.Dock = DockStyle.None
                cmplayer2.Visible = False

                cmplayer3.Dock = DockStyle.None
                cmplayer3.Visible = False

                cmplayer4.Dock = DockStyle.None
                cmplayer4.Visible = False

                cmplayer5.Dock = DockStyle.None
                cmplayer5.Visible = False


                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size


                Me.WindowState = 2
                CreatePic12.WindowState = 2


                ' This is the same twelve-step fade of 50 ms per step as in the branch above,
                ' again blocking the UI thread.
                Dim T3ABC As Double = 0

                Do
                    Me.Opacity = T3ABC
                    Me.Refresh()
                    System.Threading.Thread.Sleep(50)
                    T3ABC = T3ABC + 0.1
                Loop Until T3ABC > 1.1

                Me.Opacity = 100
                CreatePic12.Opacity = 100


                Timer9.Enabled = False
                Timer13.Enabled = False
                Timer2.Enabled = False
                Timer18.Enabled = False
                Timer11.Enabled = False

                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = 2
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size


                ' This follows the same focus rule as the other branch.
                If FrontPage.Visible = True Then Exit Sub
                Me.Focus()
                If CreateText13.Panel1.Visible Then CreateText13.Focus()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub WebViewIIIToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles WebViewIIIToolStripMenuItem1.Click


        ' The empty Catch swallows errors silently here, unlike the previous menu handler, which
        ' displays them.
        Try


            ' This is the same check as in the other handlers: the prompt appears only when both
            ' lists are empty, and the handler exits before touching the layout.
            If ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count <= 0 Then Dim p As Point = New Point(10, 10) : Cursor.Position = p : UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." & vbCr & "Añadir Selecciones de Música o Videos a su carpeta de Música." : UserMessage2.Show() : Exit Sub


            Dim p1 As Point = New Point(10, 10)
            Cursor.Position = p1

            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False

            cmplayer2.Dock = DockStyle.None
            cmplayer2.Visible = False

            cmplayer3.Dock = DockStyle.None
            cmplayer3.Visible = False

            cmplayer4.Dock = DockStyle.None
            cmplayer4.Visible = False

            cmplayer5.Dock = DockStyle.None
            cmplayer5.Visible = False

            ' Both branches are identical apart from the extra hiding of the players at the start
            ' of the Else. This mode neither fades nor maximizes this form and stops no other
            ' timers; it resets the border to black, starts Timer26 and shows CreatePic12
            ' maximized.
            If PlayerControl.ChordsDJWeb.Items.Count > 0 Then

                Call EffectSelect()
                Call EffectTable()
                Call EffectWebDisplayer()

                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = True
                Panel1.Visible = True
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = True
                Panel1.Width = 15
                Panel2.Width = 15
                Panel3.Width = 15
                Panel4.Width = 15
                Panel1.BackColor = Color.Black
                Panel2.BackColor = Color.Black
                Panel3.BackColor = Color.Black
                Panel4.BackColor = Color.Black

                ' Timer26 starts only after the panels have been made visible and set to black, so
                ' its first tick recolours a frame that is already showing.
                CreatePic12.Opacity = 31
                Timer26.Enabled = True

                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = 2
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size

                If FrontPage.Visible = True Then Exit Sub
                Me.Focus()
                If CreateText13.Panel1.Visible Then CreateText13.Focus()


            Else

                ' Reached when only ChordsDJList1 has items; from here the steps match the branch
                ' above.
                cmplayer1.Dock = DockStyle.None
                cmplayer1.Visible = False

                cmplayer2.Dock = DockStyle.None
                cmplayer2.Visible = False

                cmplayer3.Dock = DockStyle.None
                cmplayer3.Visible = False

                cmplayer4.Dock = DockStyle.None
                cmplayer4.Visible = False

                cmplayer5.Dock = DockStyle.None
                cmplayer5.Visible = False

                Call EffectSelect()
                Call EffectTable()
                Call EffectWebDisplayer()


                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                MainMenuLayout.Dock = DockStyle.None
                MainMenuLayout.Visible = True
                Panel1.Visible = True
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = True
                Panel1.Width = 15
                Panel2.Width = 15
                Panel3.Width = 15
                Panel4.Width = 15
                Panel1.BackColor = Color.Black
                Panel2.BackColor = Color.Black
                Panel3.BackColor = Color.Black
                Panel4.BackColor = Color.Black

                ' As in the branch above, Timer26 starts only after the black reset, so the panel
                ' colours cycle from black.
                CreatePic12.Opacity = 31
                Timer26.Enabled = True

                CreatePic12.Visible = True
                CreatePic12.cmplayer12.Visible = True
                CreatePic12.cmplayer12.Dock = DockStyle.Fill
                CreatePic12.WindowState = 2
                CreatePic12.cmplayer12.Location = Me.Location
                CreatePic12.cmplayer12.Size = Me.Size


                ' This follows the same focus rule as the other handlers: while FrontPage is
                ' visible, focus is left unchanged.
                If FrontPage.Visible = True Then Exit Sub
                Me.Focus()
                If CreateText13.Panel1.Visible Then CreateText13.Focus()
            End If

        Catch ex As Exception

        End Try
    End Sub


End Class
