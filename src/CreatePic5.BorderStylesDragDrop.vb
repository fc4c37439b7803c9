Option Compare Text
Option Strict Off
Option Explicit On
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start point of a crop drag, in CreatePictureBox1 client pixels. It is taken from e.X and e.Y
    ''' on a left-button press.
    ''' </summary>
    Dim cropX As Integer, cropY As Integer
    ''' <summary>
    ''' Pen rebuilt on each left press over CreatePictureBox1 from cropPenColor, cropPenSize and
    ''' cropDashStyle. It stays alive after MouseUp, and the next press disposes it before making a
    ''' new one.
    ''' </summary>
    Public cropPen As Pen

    ''' <summary>
    ''' Fades the form out and switches to the web preview layout with all five players hidden. It
    ''' then maximizes, fades back in and swaps which timers run.
    ''' </summary>
    Private Sub NormalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        Try
            ' Ninety down to ten in steps of ten gives nine passes, and / always yields a Double,
            ' so opacity goes 0.9 to 0.1 over about 0.9 s. The UI thread sleeps throughout, and
            ' Refresh paints each step.
            For OpacityLevel = 90 To 10 Step -10
                Me.Opacity = OpacityLevel / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            ' MainMenuLayout stays shown but loses its dock while WebPreviewDisplay fills the
            ' form.
            MainMenuLayout.Dock = DockStyle.None
            MainMenuLayout.Visible = True
            SpareTableLayout.Visible = False
            WebPreviewDisplay.Dock = DockStyle.Fill
            WebPreviewDisplay.Visible = True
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
            ' Maximizing happens while the form is nearly transparent, so the resize is hardly
            ' seen.
            Me.WindowState = FormWindowState.Maximized
            For OpacityLevel = 0 To 1.1 Step 0.1
                Me.Opacity = OpacityLevel
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
            ' Whatever value the fade loop stopped on, this leaves the form fully opaque.
            Me.Opacity = 100
            ' Timer9 and Timer13 go off and Timer2 and Timer18 go on. For Timer9 and Timer18 this
            ' is the opposite of NoneToolStripMenuItem1_Click.
            Timer9.Enabled = False
            Timer2.Enabled = True
            Timer13.Enabled = False
            Timer18.Enabled = True
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' The three border items each set one style on all four panels, so the panels are kept
    ''' matched.
    ''' </summary>
    Private Sub NoneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoneToolStripMenuItem.Click
        Try
            Panel1.BorderStyle = BorderStyle.None
            Panel2.BorderStyle = BorderStyle.None
            Panel3.BorderStyle = BorderStyle.None
            Panel4.BorderStyle = BorderStyle.None
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FixedSingleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FixedSingleToolStripMenuItem.Click
        Try
            Panel1.BorderStyle = BorderStyle.FixedSingle
            Panel2.BorderStyle = BorderStyle.FixedSingle
            Panel3.BorderStyle = BorderStyle.FixedSingle
            Panel4.BorderStyle = BorderStyle.FixedSingle
        Catch ex As Exception
        End Try
    End Sub
    Private Sub DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DToolStripMenuItem.Click
        Try
            Panel1.BorderStyle = BorderStyle.Fixed3D
            Panel2.BorderStyle = BorderStyle.Fixed3D
            Panel3.BorderStyle = BorderStyle.Fixed3D
            Panel4.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only the first path of a multi-file drop is used, and the rest are ignored. GetData returns
    ''' Object, and Option Strict Off lets it convert to String() at run time.
    ''' </summary>
    Private Sub BorderPictureBox3_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox3.DragDrop
        Try
            If e.Data.GetDataPresent([DataFormats].FileDrop) Then
                Dim MyFiles() As String
                ' Assign the files to an array.    
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim strFilename As String
                strFilename = MyFiles(0)
                ' ImageLocation makes the box load the picture from that path.
                BorderPictureBox3.ImageLocation = strFilename
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as the BorderPictureBox3 drop: the first dropped file becomes the box's image.
    ''' </summary>
    Private Sub BorderPictureBox2_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox2.DragDrop
        Try
            If e.Data.GetDataPresent([DataFormats].FileDrop) Then
                Dim MyFiles() As String
                ' Assign the files to an array.    
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim strFilename As String
                strFilename = MyFiles(0)
                BorderPictureBox2.ImageLocation = strFilename
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A DragDrop event only follows when a drag has set an effect other than None, so this is what
    ''' lets files land on BorderPictureBox2. The box is made visible as soon as any drag enters,
    ''' even one that isn't a file list.
    ''' </summary>
    Private Sub BorderPictureBox2_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox2.DragEnter
        Try
            BorderPictureBox2.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    Private Sub BorderPictureBox4_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox4.DragDrop
        Try
            If e.Data.GetDataPresent([DataFormats].FileDrop) Then
                Dim MyFiles() As String
                ' Assign the files to an array.    
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim strFilename As String
                strFilename = MyFiles(0)
                BorderPictureBox4.ImageLocation = strFilename
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as BorderPictureBox2's DragEnter, for BorderPictureBox4.
    ''' </summary>
    Private Sub BorderPictureBox4_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox4.DragEnter
        Try
            BorderPictureBox4.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A drag entering Panel1 reveals BorderPictureBox1, and the effect set here lets a file drop
    ''' happen on the panel.
    ''' </summary>
    Private Sub Panel1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Panel1.DragEnter
        Try
            BorderPictureBox1.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' A file dropped on Panel2 loads into BorderPictureBox2, the same result as dropping it on the
    ''' box itself.
    ''' </summary>
    Private Sub Panel2_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Panel2.DragDrop
        Try
            If e.Data.GetDataPresent([DataFormats].FileDrop) Then
                Dim MyFiles() As String
                ' Assign the files to an array.    
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim strFilename As String
                strFilename = MyFiles(0)
                BorderPictureBox2.ImageLocation = strFilename
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Accepts file drags on Panel2 so that Panel2_DragDrop can run.
    ''' </summary>
    Private Sub Panel2_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Panel2.DragEnter
        Try
            BorderPictureBox2.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    Private Sub Panel4_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Panel4.DragDrop
        Try
            BorderPictureBox4.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Accepts file drags on Panel4 and reveals BorderPictureBox4.
    ''' </summary>
    Private Sub Panel4_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Panel4.DragEnter
        Try
            BorderPictureBox4.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Switches to the main menu layout for users found in a downloaded sign-in list. Anyone else
    ''' is asked to sign in through progressload.
    ''' </summary>
    Private Sub NoneToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoneToolStripMenuItem1.Click
        Try
            Dim WebRead1 As New System.Net.WebClient
            Dim SubscriberUserName As String = ""
            Dim SubscriberUserNamesPasswordList As String = ""
            ' The key is user and password joined by a colon, so user ann with password 123 gives
            ' ann:123. String.Contains is an ordinal, case-sensitive substring search, and Option
            ' Compare Text doesn't affect it.
            SubscriberUserName = progressload.User.Text & ":" & (progressload.Password.Text)
            ' DownloadString blocks the UI thread until the text arrives. A network failure
            ' throws, and the empty Catch ends the handler with no message.
            SubscriberUserNamesPasswordList = WebRead1.DownloadString("https://downloads.example/content/userlogin.txt")
            If SubscriberUserNamesPasswordList.Contains(SubscriberUserName) Then
                For OpacityLevel = 90 To 10 Step -10
                    Me.Opacity = OpacityLevel / 100
                    Me.Refresh()
                    System.Threading.Thread.Sleep(100)
                Next
                ' Opposite of NormalToolStripMenuItem_Click: the web preview and spare layouts are
                ' undocked and hidden, and MainMenuLayout takes the Fill dock.
                WebPreviewDisplay.Dock = DockStyle.None
                WebPreviewDisplay.Visible = False
                SpareTableLayout.Dock = DockStyle.None
                SpareTableLayout.Visible = False

                MainMenuLayout.Dock = DockStyle.Fill
                MainMenuLayout.Visible = True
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
                Me.WindowState = FormWindowState.Maximized
                For OpacityLevel = 0 To 1.1 Step 0.1
                    Me.Opacity = OpacityLevel
                    Me.Refresh()
                    System.Threading.Thread.Sleep(50)
                Next
                Me.Opacity = 100
                ' Timer2 and Timer9 run and Timer13 and Timer18 stop in the main menu view.
                Timer2.Enabled = True
                Timer9.Enabled = True
                Timer18.Enabled = False
                Timer13.Enabled = False
            Else
                ' MessageBox.Show returns a DialogResult. Option Strict Off lets it sit in an
                ' Integer and still compare with DialogResult.Yes.
                Dim output As Integer = MessageBox.Show("To use this feature you have to Sign in.  Please Sign in and retry. " & vbCr & "Would you like to Sign in now?" & vbCr & vbCr & "Para utilizar esta opción, debe hacer Sign in.  Favor de hacer Sign in y volver a intentar." & vbCr & "¿Desea hacer Sign in ahora?",
                                      "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If output = DialogResult.Yes Then
                    ' Setting Normal brings progressload back if it was minimized.
                    progressload.Show()
                    progressload.WindowState = FormWindowState.Normal
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Pausing stops all five slide timers and mirrors the state in frmMain's PausePicSlidesOn
    ''' check. It writes Paused as "Yes" to disk at once.
    ''' </summary>
    Private Sub YesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesToolStripMenuItem.Click
        Try
            Timer2.Enabled = False
            Timer9.Enabled = False
            Timer21.Enabled = False
            Timer22.Enabled = False
            Timer23.Enabled = False
            frmMain.PausePicSlidesOn.Checked = True
            My.Settings.Paused = "Yes"
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Exact reverse of the Yes item: the same five timers go on, the check is cleared and Paused
    ''' is saved as "No".
    ''' </summary>
    Private Sub NoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoToolStripMenuItem.Click
        Try
            Timer2.Enabled = True
            Timer9.Enabled = True
            Timer21.Enabled = True
            Timer22.Enabled = True
            Timer23.Enabled = True
            frmMain.PausePicSlidesOn.Checked = False
            My.Settings.Paused = "No"
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drag-to-move on SpareTableLayout, worked through with mPrevPos at (50,50) and a left-drag
    ''' event at (55,52). That gives mDif (5,2), so this form moves by (5,2) and mPrevPos becomes
    ''' (50,50) again, which keeps the grab point under the pointer.
    ''' </summary>
    Private Sub TableLayoutPanel20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SpareTableLayout.MouseMove
        Try
            Dim mDif As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location = Me.Location + mDif
                ' CreatePic12 moves by the same offset, so the two forms keep their relative
                ' placement.
                My.Forms.CreatePic12.Location += mDif
                mPrevPos = e.Location - mDif
            Else
                ' With no button held, each move just records the position, so the first drag step
                ' measures from where the pointer was before the press.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rotates the pictures of CreatePictureBox1 and CreatePictureBox4 90 degrees clockwise in
    ''' place. RotateFlip changes the bitmap itself, and undocking then redocking box 1 makes it lay
    ''' out and repaint with the new shape.
    ''' </summary>
    Private Sub CreatePictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreatePictureBox11.Click
        Try
            CreatePictureBox1.Dock = DockStyle.None
            ' If box 1 has no image, this throws before box 4 turns and before the Fill dock is
            ' restored.
            CreatePictureBox1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            CreatePictureBox4.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            CreatePictureBox1.Dock = DockStyle.Fill
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' CreatePictureBox11 pauses and resumes Timer6 like the other menu icons.
    ''' </summary>
    Private Sub CreatePictureBox11_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreatePictureBox11.MouseHover
        Try
            Timer6.Enabled = False
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePictureBox11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreatePictureBox11.MouseLeave
        Try
            Timer6.Enabled = True
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' With no Handles clause, this runs only if it is attached elsewhere with AddHandler. It mutes
    ''' cmplayer1 by setting the shared trackbar to 0 and copying that value, and it sets cmplayer12
    ''' to 0 directly.
    ''' </summary>
    Private Sub TemporaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            frmMain.PlayerTrackBar.Value = 0
            cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
            CreatePic12.cmplayer12.settings.volume = 0
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Stops all six players for signed-in subscribers. Users missing a name, password or
    ''' SignStatus get a price offer instead, and signed-in users not in the permit list are offered
    ''' sign-in, then the price offer if they decline.
    ''' </summary>
    Private Sub StopToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopToolStripMenuItem.Click
        Try
            ' Or doesn't short-circuit, so all three values are read every time, and any one that
            ' is empty counts as signed out.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim WebDocRead6 As New System.Net.WebClient
                Dim MonthAmount As String = "$0.00"
                ' The downloaded text is shown as the price inside the message, and an empty
                ' download brings up a contact message instead.
                Dim SubscriptionAmount As String = WebDocRead6.DownloadString("https://downloads.example/content/MessageSubscription.txt")
                If SubscriptionAmount = "" Then
                    MsgBox("Please contact us at: http://www.photoapp.example")
                Else
                    Dim output As Integer = MessageBox.Show("This feature is available for just a: " & SubscriptionAmount.ToString & " subscription plan.]" & vbCr & "Would you subscribe now?" & vbCr & vbCr & "Esta opción está disponible por solo " &
                                                            SubscriptionAmount.ToString & " al mes en un plan de subscripción." & vbCr & "¿Desea subscribirse ahora?",
                                                            "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If output = DialogResult.Yes Then
                        ' Process.Start with a web address opens it in the default browser.
                        Process.Start("http://www.photoapp.example")
                    End If
                End If
            Else
                Dim WebDocRead1 As New System.Net.WebClient
                Dim SubscriberUserName As String = ""
                Dim SubscriberUserNamesPasswordList As String = ""
                SubscriberUserName = progressload.User.Text & ":" & (progressload.Password.Text)
                ' This reads a different list from the one the sign-in menu item checks, so being
                ' signed in isn't enough. The same user:password substring test applies.
                SubscriberUserNamesPasswordList = WebDocRead1.DownloadString("https://downloads.example/content/usersPermit.txt")
                If SubscriberUserNamesPasswordList.Contains(SubscriberUserName) Then
                    ' Clearing URL stops each player's media.
                    cmplayer1.URL = ""
                    cmplayer2.URL = ""
                    cmplayer3.URL = ""
                    cmplayer4.URL = ""
                    cmplayer5.URL = ""
                    CreatePic12.cmplayer12.URL = ""
                Else
                    Dim output As Integer = MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " & vbCr & "Would you like to Sign in now?" & vbCr & vbCr & "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." & vbCr & "¿Desea hacer Sign in ahora?",
                                      "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If output = DialogResult.Yes Then
                        progressload.Show()
                        progressload.WindowState = FormWindowState.Normal
                    Else
                        ' On No the price offer is made after all, the same as for a signed-out
                        ' user.
                        Dim WebDocRead6 As New System.Net.WebClient
                        Dim MonthAmount As String = "$0.00"
                        Dim SubscriptionAmount As String = WebDocRead6.DownloadString("https://downloads.example/content/MessageSubscription.txt")
                        If SubscriptionAmount = "" Then
                            MsgBox("Please contact us at: http://www.photoapp.example")
                        Else
                            Dim output2 As Integer = MessageBox.Show("This feature is available for just a: [" & SubscriptionAmount.ToString & " subscription plan. ]" & vbCr & "Would you like to subscribe now?" & vbCr & vbCr & "Esta opción está disponible por solo [" &
                                                                     SubscriptionAmount.ToString & " al mes en un plan de subscripción. ]" & vbCr & "¿Desea subscribirse ahora?",
                                                                     "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            If output2 = DialogResult.Yes Then
                                Process.Start("http://www.photoapp.example")
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Picks the next song. The web list is used only when it has items and the local ChordsDJList1
    ''' is empty, and otherwise the local list is used, even if both are empty.
    ''' </summary>
    Private Sub NextSelectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextSelectionToolStripMenuItem.Click
        Try
            If PlayerControl.ChordsDJWeb.Items.Count > 0 And ChordsDJList1.Items.Count <= 0 Then
                If PlayerControl.ChordsDJWeb.Items.Count > 1 Then
                    Dim CurrentDJSelectedIndexW1withTheSameSong As Integer = PlayerControl.ChordsDJWeb.SelectedIndex
                    Dim generatorYki As New Random()
                    Try
                        Dim AmountOfSongsInDJcontainerYki As Integer = CInt(CStr(PlayerControl.ChordsDJWeb.Items.Count))
                        ' Random.Next excludes its upper bound, so Next(1, Count + 1) gives 1 to
                        ' Count. With 3 songs it yields 1, 2 or 3, and the -1 below turns that
                        ' into index 0 to 2, so the current song can be picked again.
                        PlayerControl.WebJukeRan.Text = generatorYki.Next(1, AmountOfSongsInDJcontainerYki + 1)
                        PlayerControl.ChordsDJWeb.SelectedIndex = CInt(PlayerControl.WebJukeRan.Text) - 1
                    Catch
                    End Try
                    ' Only cmplayer12 receives web songs, and cmplayer1 is left as it was.
                    CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                    CreatePic12.cmplayer12.Update()
                Else
                    ' With one web song, the current selection is loaded again.
                    CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                    CreatePic12.cmplayer12.Update()
                    SceneNextSelection()
                End If
            Else
                If ChordsDJList1.Items.Count > 1 Then
                    Try
                        Dim generatorYki As New Random()
                        Dim AmountOfSongsInDJcontainerYki As Integer = CInt(CStr(ChordsDJList1.Items.Count))
                        ' Same 1-to-Count draw as the web path, stored in randomnum before it
                        ' becomes a zero-based index.
                        randomnum.Text = generatorYki.Next(1, AmountOfSongsInDJcontainerYki + 1)
                        ChordsDJList1.SelectedIndex = CInt(randomnum.Text) - 1
                        ' cmplayer1 and cmplayer12 get the same local song, so both play it.
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic12.cmplayer12.URL = ChordsDJList1.SelectedItem
                        cmplayer1.Update()
                        CreatePic12.cmplayer12.Update()
                        SceneNextSelection()
                    Catch
                    End Try
                Else
                    Try
                        ' With one local song or none, whatever is currently selected is reloaded
                        ' into both players.
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic12.cmplayer12.URL = ChordsDJList1.SelectedItem
                        cmplayer1.Update()
                        CreatePic12.cmplayer12.Update()
                        SceneNextSelection()
                    Catch
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Turns only CreatePictureBox1's image, unlike CreatePictureBox11_Click, which also turns box
    ''' 4.
    ''' </summary>
    Private Sub RotateSlideToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RotateSlideToolStripMenuItem1.Click
        Try
            CreatePictureBox1.Dock = DockStyle.None
            CreatePictureBox1.Image.RotateFlip(RotateFlipType.Rotate90FlipNone)
            CreatePictureBox1.Dock = DockStyle.Fill
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A right press opens the CollagePicStrip4 menu at the pointer's screen position, and a left
    ''' press starts a crop.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            ' The inner Try keeps a menu failure from stopping the crop setup and the repaint.
            Try
                If e.Button = Windows.Forms.MouseButtons.Right Then
                    CollagePicStrip4.Show(Control.MousePosition)
                End If
            Catch
            End Try
            If e.Button = System.Windows.Forms.MouseButtons.Left Then 'To Draw If The Mouse is down Strart the draw procces
                cropX = e.X
                cropY = e.Y
                ' The old pen is disposed first so its GDI handle is freed before the field is
                ' replaced.
                If cropPen IsNot Nothing Then cropPen.Dispose()
                cropPen = New Pen(cropPenColor, cropPenSize)
                cropPen.DashStyle = cropDashStyle
                Me.Cursor = Cursors.Cross
            End If
            ' Refresh repaints the box at once on every press, whatever the button.
            CreatePictureBox1.Refresh()
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            ' Restores the cursor that a left press set to Cross. cropPen is kept until the next
            ' press.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, " Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
