Option Compare Text
Imports WMPLib
Imports System.Data.OleDb
Imports System.Security.Permissions
Imports System.IO
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices


''' <summary>
''' Runs a borderless, black-keyed frame made of four panels, each paired with a picture box, that
''' the user can load with dropped or chosen images, recolor, drag, resize and grow or shrink, and
''' that also steers the CreatePic5 and CreatePic12 player forms. Load saves each panel's size to
''' My.Settings and Shown fades the form in. After that, the frmMain.BorderCreateOn checkbox decides
''' what a press on a panel or its picture box means: in edit mode the MouseDown, MouseMove and
''' MouseUp handlers resize the panel through the shared _mouseDown flag, and otherwise presses
''' start Timer19 or Timer20 to grow or shrink all panels while moves drag a panel through the
''' shared mPrevPos. Timer26 recolors panels at random until Panel4's double-click stops it.
''' Keyboard shortcuts and some double-clicks switch CreatePic5 and CreatePic12 between layouts
''' behind opacity fades, toggle their timers and settings, and open frmMain only after a
''' user:password check against a downloaded text list.
''' </summary>
Public Class CreateText13
    ''' <summary>
    ''' Last cursor position, in the coordinates of whichever control raised the move event. Every
    ''' drag handler here reads and writes this one field, computing its delta from it and storing
    ''' the corrected position afterwards.
    ''' </summary>
    Public mPrevPos As New Point
    ''' <summary>
    ''' Set by the border MouseDown handlers only while frmMain.BorderCreateOn is checked, and
    ''' cleared by the MouseUp handlers. While it is set, each MouseMove handler sizes its own panel
    ''' to the cursor. One flag serves all four panels and their picture boxes, so it records that
    ''' some resize is in progress, not which one.
    ''' </summary>
    Dim _mouseDown As Boolean = False
    ''' <summary>
    ''' Simualate mouse events
    ''' </summary>
    Public Declare Sub mouse_event Lib "user32" (ByVal dwFlags As Integer, ByVal dx As Integer, ByVal dy As Integer, ByVal cButtons As Integer, ByVal dwExtraInfo As Integer)

    ''' <summary>
    ''' Flag values for the dwFlags argument of the user32 mouse_event call declared above, giving
    ''' the press and release codes for the left, middle and right buttons.
    ''' </summary>
    Public Const MOUSEEVENTF_LEFTDOWN As Integer = &H2
    Public Const MOUSEEVENTF_LEFTUP As Integer = &H4
    Public Const MOUSEEVENTF_MIDDLEDOWN As Integer = &H20
    Public Const MOUSEEVENTF_MIDDLEUP As Integer = &H40
    Public Const MOUSEEVENTF_RIGHTDOWN As Integer = &H8
    Public Const MOUSEEVENTF_RIGHTUP As Integer = &H10
    ''' <summary>
    ''' Function to save Resources at real Time / Función para guardías Recursos to Reproducir .
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            ' The object must already be a Byte array for DirectCast to succeed. Anything else
            ' throws, and the empty Catch then returns without writing, so the caller gets no sign
            ' of failure.
            Dim Data As Byte() = DirectCast(file, Byte())
            ' The False append argument replaces an existing file instead of adding to it. A bad
            ' path, a missing folder or a locked file also fails silently through the Catch.
            My.Computer.FileSystem.WriteAllBytes(filepath, Data, False)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fades the form out before it closes. i runs 90, 80 and on down to 10, giving opacities from
    ''' 0.9 to 0.1 in nine steps of 50 ms, which blocks the UI thread for about 0.45 s. Refresh
    ''' repaints each step by hand because Sleep keeps the message loop from painting.
    ''' </summary>
    Private Sub CreateText5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Prepares the form for the fade in Shown. Opacity starts at 0 so the form never appears at
    ''' full strength first. Black becomes the transparency key so black areas show what lies
    ''' behind. Every panel and picture box accepts drops so their DragEnter and DragDrop handlers
    ''' fire.
    ''' </summary>
    Private Sub CreateText5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Opacity = 0
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            CreatePictureBox1.AllowDrop = True
            BorderPictureBox1.AllowDrop = True
            BorderPictureBox2.AllowDrop = True
            BorderPictureBox3.AllowDrop = True
            BorderPictureBox4.AllowDrop = True

            Panel1.AllowDrop = True
            Panel2.AllowDrop = True
            Panel3.AllowDrop = True
            Panel4.AllowDrop = True

            ' The panels' current sizes become the restore sizes that the edit-mode MouseDown
            ' handlers apply when they undock a panel for resizing. They are rewritten and saved
            ' on every load, so a size reached by dragging is not what a later press restores.
            My.Settings.BorderSize1 = Panel1.Size
            My.Settings.BorderSize2 = Panel2.Size
            My.Settings.BorderSize3 = Panel3.Size
            My.Settings.BorderSize4 = Panel4.Size
            My.Settings.Save()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' H is a Double stepping by 0.1 from 0 toward 1.1, so the form fades in over roughly a dozen
    ''' 25 ms steps. Because the steps add binary fractions, the loop's last value is not exactly
    ''' 1.0.
    ''' </summary>
    Private Sub CreateText13_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            For H = 0.0 To 1.1 Step 0.1
                Me.Opacity = H
                Me.Refresh()
                Threading.Thread.Sleep(25)
            Next
            ' Form.Opacity clamps anything above 1 down to 1, so this assignment makes sure the
            ' form ends fully opaque, whatever value the loop stopped at.
            Me.Opacity = 100

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only the first path of a multi-file drop is used and the rest are ignored. The path is
    ''' handed to BorderPictureBox1.ImageLocation, so the picture box loads the image itself. A drop
    ''' that carries no file data does nothing.
    ''' </summary>
    Private Sub Panel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                Dim MyFiles() As String
                ' Assign the files to an array. 
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim quote As String = MyFiles(0)
                BorderPictureBox1.ImageLocation = quote

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the picture box as soon as any drag reaches the panel, whatever is being dragged. Only
    ''' file drags get a drop effect. Any other drag keeps the default effect None, so Windows
    ''' refuses the drop and DragDrop never sees it.
    ''' </summary>
    Private Sub Panel1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel1.DragEnter
        Try
            BorderPictureBox1.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' A press on Panel1 has two meanings, chosen by frmMain.BorderCreateOn. In edit mode it
    ''' undocks Panel1, restores the size saved at load and arms _mouseDown so Panel1_MouseMove can
    ''' resize it. Otherwise it starts Timer20, which shrinks all four panels until the button is
    ''' released.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                ' Undocking comes first because the docking layout controls a docked panel's size
                ' and would override the Width and Height that the move handler sets.
                Panel1.Dock = DockStyle.None
                Panel1.Size = My.Settings.BorderSize1
                _mouseDown = True
                Panel1.Cursor = Me.Cursor
            Else
                Try
                    Timer20.Enabled = True
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Ends either kind of press begun in Panel1_MouseDown. The two Try blocks are separate so that
    ''' a failure while clearing the flag or cursor still lets Timer20 stop; if it did not stop, the
    ''' panels would keep shrinking after the button is released.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            _mouseDown = False
            Panel1.Cursor = Me.Cursor
        Catch ex As Exception
        End Try
        Try
            Timer20.Enabled = False
        Catch ex As Exception

        End Try



    End Sub

    ''' <summary>
    ''' Drags the whole form with the left button. With mPrevPos at (10,10) and the cursor at
    ''' (15,12), delta is (5,2) and the form moves by that amount. Because the form moved under the
    ''' cursor, the cursor is back at (10,10) in form coordinates, which is the value e.Location
    ''' minus delta stores. With no button held, mPrevPos simply follows the cursor, so the next
    ''' drag starts from the point where the button went down.
    ''' </summary>
    Private Sub CreateText5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clicking Text1 turns off the form's transparency support, paints its back color black and
    ''' gives Text1 a sunken 3D border. Nothing in this form turns transparency back on afterwards.
    ''' </summary>
    Private Sub Text1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseClick
        Try
            Me.AllowTransparency = False
            Me.BackColor = Color.Black
            Text1.BorderStyle = BorderStyle.Fixed3D

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag as the form's own MouseMove, fed from Text1 so the form can also be dragged by its
    ''' text. e is relative to Text1, which moves with the form, so the same delta arithmetic still
    ''' keeps the grab point under the cursor.
    ''' </summary>
    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs only between a non-edit press on Panel1 or BorderPictureBox1 and its release. Each tick
    ''' takes 5 px off the width and the height of all four panels together, so ten ticks shrink a
    ''' 100 by 60 panel to 50 by 10. This code sets no lower bound, and the empty Catch absorbs
    ''' anything the size setters raise.
    ''' </summary>
    Private Sub Timer20_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer20.Tick
        Try

            Panel1.Width -= 5
            Panel2.Width -= 5
            Panel3.Width -= 5
            Panel4.Width -= 5
            Panel1.Height -= 5
            Panel2.Height -= 5
            Panel3.Height -= 5
            Panel4.Height -= 5
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of Timer20, running while Panel3 or BorderPictureBox3 is held outside edit mode.
    ''' Each tick adds 5 px to the width and the height of every panel, and this code sets no upper
    ''' limit.
    ''' </summary>
    Private Sub Timer19_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer19.Tick
        Try
            Panel1.Width += 5
            Panel2.Width += 5
            Panel3.Width += 5
            Panel4.Width += 5
            Panel1.Height += 5
            Panel2.Height += 5
            Panel3.Height += 5
            Panel4.Height += 5
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Picks one of thirteen outcomes on each tick and gives one panel or all of them a color from
    ''' CreatePic5.GetRandomColor. Random.Next(1, 14) excludes 14, so Aleatory runs from 1 to 13.
    ''' Outcomes 1, 4, 6 and 8 recolor all four panels, 12 does so only while all four are visible,
    ''' 2, 9 and 13 touch Panel1, 3 and 11 Panel2, 5 Panel3, and 7 and 10 Panel4. Panel1 is
    ''' therefore picked alone three times as often as Panel3.
    ''' </summary>
    Private Sub Timer26_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer26.Tick
        Try
            Dim Aleatory As Integer
            ' A new Random is built on every tick and seeded from the system clock, so each tick
            ' draws from a freshly started sequence rather than continuing an earlier one.
            Dim RandomClass26 As New Random
            Aleatory = RandomClass26.Next(1, 14)
            If Aleatory = 1 Then
                Panel1.BackColor = CreatePic5.GetRandomColor
                Panel2.BackColor = CreatePic5.GetRandomColor
                Panel3.BackColor = CreatePic5.GetRandomColor
                Panel4.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 2 Then
                Panel1.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 3 Then
                Panel2.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 4 Then
                Panel1.BackColor = CreatePic5.GetRandomColor
                Panel2.BackColor = CreatePic5.GetRandomColor
                Panel3.BackColor = CreatePic5.GetRandomColor
                Panel4.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 5 Then
                Panel3.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 6 Then
                Panel1.BackColor = CreatePic5.GetRandomColor
                Panel2.BackColor = CreatePic5.GetRandomColor
                Panel3.BackColor = CreatePic5.GetRandomColor
                Panel4.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 7 Then
                Panel4.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 8 Then
                Panel1.BackColor = CreatePic5.GetRandomColor
                Panel2.BackColor = CreatePic5.GetRandomColor
                Panel3.BackColor = CreatePic5.GetRandomColor
                Panel4.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 9 Then
                Panel1.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 10 Then
                Panel4.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 11 Then
                Panel2.BackColor = CreatePic5.GetRandomColor
            ElseIf Aleatory = 12 Then
                If Panel1.Visible = True And Panel2.Visible = True And Panel3.Visible = True And Panel4.Visible = True Then
                    Panel1.BackColor = CreatePic5.GetRandomColor
                    Panel2.BackColor = CreatePic5.GetRandomColor
                    Panel3.BackColor = CreatePic5.GetRandomColor
                    Panel4.BackColor = CreatePic5.GetRandomColor
                End If
            ElseIf Aleatory = 13 Then
                Panel1.BackColor = CreatePic5.GetRandomColor
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same first-file-only drop as Panel1, loading into BorderPictureBox2. Each panel feeds only
    ''' its own picture box.
    ''' </summary>
    Private Sub Panel2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel2.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                Dim MyFiles() As String
                ' Assign the files to an array. 
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim quote As String = MyFiles(0)
                BorderPictureBox2.ImageLocation = quote

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows BorderPictureBox2 when any drag enters Panel2, and accepts the drop only when files
    ''' are being dragged.
    ''' </summary>
    Private Sub Panel2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel2.DragEnter
        Try
            BorderPictureBox2.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows BorderPictureBox3 when any drag enters Panel3, and accepts the drop only when files
    ''' are being dragged.
    ''' </summary>
    Private Sub Panel3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel3.DragEnter
        Try
            BorderPictureBox3.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' First dropped path becomes BorderPictureBox3's image; any further paths are ignored.
    ''' </summary>
    Private Sub Panel3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel3.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                Dim MyFiles() As String
                ' Assign the files to an array. 
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim quote As String = MyFiles(0)
                BorderPictureBox3.ImageLocation = quote

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows BorderPictureBox4 when any drag enters Panel4, and accepts the drop only when files
    ''' are being dragged.
    ''' </summary>
    Private Sub Panel4_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel4.DragEnter
        Try
            BorderPictureBox4.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' First dropped path becomes BorderPictureBox4's image; any further paths are ignored.
    ''' </summary>
    Private Sub Panel4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel4.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                Dim MyFiles() As String
                ' Assign the files to an array. 
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim quote As String = MyFiles(0)
                BorderPictureBox4.ImageLocation = quote

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Counterpart of Panel1_MouseDown with the opposite timer. Outside edit mode, holding Panel3
    ''' starts Timer19 and grows every panel. In edit mode it undocks Panel3, restores BorderSize3
    ''' and shows the horizontal-split cursor until Panel3_MouseMove takes over.
    ''' </summary>
    Private Sub Panel3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDown
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                Panel3.Dock = DockStyle.None
                Panel3.Size = My.Settings.BorderSize3
                _mouseDown = True
                Panel3.Cursor = System.Windows.Forms.Cursors.HSplit
            Else
                Try
                    Timer19.Enabled = True
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Clears the shared resize flag and stops Timer19. The two steps sit in separate Try blocks so
    ''' the growth stops even if the first block fails.
    ''' </summary>
    Private Sub Panel3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseUp
        Try
            _mouseDown = False
            Panel3.Cursor = Me.Cursor
        Catch ex As Exception
        End Try
        Try
            Timer19.Enabled = False
        Catch ex As Exception

        End Try

    End Sub

   
    
    ''' <summary>
    ''' DragOver repeats while the cursor moves across the box. Setting Effect on every call keeps a
    ''' file drop accepted for the whole hover, not only at the moment of entry.
    ''' </summary>
    Private Sub BorderPictureBox3_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox3.DragOver
        Try
            BorderPictureBox3.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A press on BorderPictureBox3 acts on Panel3 itself, so the panel resizes or all panels grow
    ''' exactly as for a press on Panel3. Only the cursor differs: a vertical split here instead of
    ''' a horizontal one.
    ''' </summary>
    Private Sub BorderPictureBox3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox3.MouseDown
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                Panel3.Dock = DockStyle.None
                Panel3.Size = My.Settings.BorderSize3
                _mouseDown = True
                Panel3.Cursor = System.Windows.Forms.Cursors.VSplit
            Else
                Try
                    Timer19.Enabled = True
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Resets the cursor on the picture box rather than on Panel3, clears the shared flag, and
    ''' stops Timer19 in its own Try so the growth ends even if the first part fails.
    ''' </summary>
    Private Sub BorderPictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox3.MouseUp
        Try
            _mouseDown = False
            BorderPictureBox3.Cursor = Me.Cursor
        Catch ex As Exception
        End Try
        Try
            Timer19.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Keeps a file drag over BorderPictureBox1 accepted on every move and keeps the box visible
    ''' while it lasts.
    ''' </summary>
    Private Sub BorderPictureBox1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox1.DragOver
        Try
            BorderPictureBox1.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens frmMain only for a user whose credentials appear in a list downloaded anew on every
    ''' double-click; anyone else is offered sign-in or, failing that, subscription details. Both
    ''' downloads are synchronous WebClient calls on the UI thread, so the form does not respond
    ''' until they finish. Any network failure ends in the inner Catch with no message shown.
    ''' </summary>
    Private Sub BorderPictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox1.MouseDoubleClick
        Try
            
            Try

                Dim WebClient121 As New Net.WebClient
                ' The key is the user and password text from the progressload form joined by a
                ' colon, so user u1 with password p1 gives "u1:p1". The check is a plain substring
                ' search of the downloaded text, and String.Contains compares case by case
                ' whatever Option Compare Text says, because that option affects only the = and
                ' Like operators.
                Dim verification121 As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim pattern121 As String = WebClient121.DownloadString("https://files.example/ULink/Body/usersPermit.txt")
                If pattern121.Contains(verification121) Then
                    frmMain.Show()
                    frmMain.WindowState = FormWindowState.Normal

                Else
                    If MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " + vbCr + "Would you like to Sign in now?" + vbCr + vbCr + "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." + vbCr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        ' Yes hands over to the progressload form and also unchecks
                        ' CreatePic5.uMix. Show does not wait, so this handler ends right away and
                        ' the user has to double-click again after signing in to reach frmMain.
                        progressload.Show()
                        progressload.WindowState = FormWindowState.Normal
                        CreatePic5.uMix.Checked = False
                    Else
                        Dim WebClient12 As New Net.WebClient

                        Dim MessageInfo As String = "$0.00"

                        ' The second download supplies the price text inserted twice into the
                        ' bilingual offer. An empty reply falls back to a contact message.
                        ' Otherwise, Yes opens the subscription page through Process.Start, which
                        ' passes the web address to the system's default handler.
                        Dim pattern As String = WebClient12.DownloadString("https://files.example/ULink/Body/MessageSubscription.txt")

                        If pattern = "" Then
                            MsgBox("Please contact us at: http://www.selvedor.example")
                        Else
                            If MessageBox.Show("This feature is available for just a: [" & pattern.ToString & " subscription plan. ]" & vbCr & "Would you like to subscribe now?" & vbCr & vbCr & "Esta opción está disponible por solo [" & pattern.ToString & " al mes en un plan de subscripción. ]" _
                            & vbCr & "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                                System.Diagnostics.Process.Start("http://www.selvedor.example")
                            End If
                        End If
                    End If
                End If
            Catch
            End Try


        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same as Panel1_MouseDown but started from the picture box, with the vertical-split cursor.
    ''' Outside edit mode it starts Timer20, so pressing either Panel1 or its picture box shrinks
    ''' all four panels.
    ''' </summary>
    Private Sub BorderPictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox1.MouseDown
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                Panel1.Dock = DockStyle.None
                Panel1.Size = My.Settings.BorderSize1
                _mouseDown = True
                Panel1.Cursor = System.Windows.Forms.Cursors.VSplit
            Else
                Try
                    Timer20.Enabled = True
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Clears the shared flag, resets the picture box's cursor, and stops Timer20 in a separate Try
    ''' so shrinking ends even if the first block fails.
    ''' </summary>
    Private Sub BorderPictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox1.MouseUp
        Try
            _mouseDown = False
            BorderPictureBox1.Cursor = Me.Cursor
        Catch ex As Exception
        End Try
        Try
            Timer20.Enabled = False
        Catch ex As Exception

        End Try
       
    End Sub
    ''' <summary>
    ''' Dispatches the Ctrl shortcuts and Escape. Each shortcut is a separate If rather than an
    ''' ElseIf, but every test checks a different key code, so at most one body runs per key press.
    ''' CtrlKeyDown reads the live keyboard state through My.Computer instead of e.Control.
    ''' Everything sits inside one outer Try, so any exception, including a failed download in the
    ''' Ctrl+X path that has no inner Try of its own, ends the handler silently.
    ''' </summary>
    Private Sub CreateText13_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            ' Ctrl+E and Escape both hand control to CreatePic5.EscapeRoutine.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.E Then
                CreatePic5.EscapeRoutine()

            End If
            'ClicX Menu
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.C Then
                ' Ctrl+C switches CreatePic5 to its player layout. First every cmplayer is
                ' undocked and hidden. Then the branch chosen by which list has items rebuilds the
                ' view, or, when both lists are empty, a bilingual hint appears in UserMessage2
                ' instead.
                Try
                    Dim E_act As Integer
                    CreatePic5.TabControl1.SelectedIndex = 0

                    CreatePic5.cmplayer1.Dock = DockStyle.None
                    CreatePic5.cmplayer1.Visible = False
                    CreatePic5.cmplayer2.Dock = DockStyle.None
                    CreatePic5.cmplayer2.Visible = False
                    CreatePic5.cmplayer3.Dock = DockStyle.None
                    CreatePic5.cmplayer3.Visible = False
                    CreatePic5.cmplayer4.Dock = DockStyle.None
                    CreatePic5.cmplayer4.Visible = False
                    CreatePic5.cmplayer5.Dock = DockStyle.None
                    CreatePic5.cmplayer5.Visible = False
                    Try
                        ' Web selections are used only while the local list ChordsDJList1 is
                        ' empty. If the local list has anything, the second branch wins even when
                        ' PlayerControl.ChordsDJWeb also has items.
                        If CreatePic5.ChordsDJList1.Items.Count <= 0 And PlayerControl.ChordsDJWeb.Items.Count > 0 Then

                           
                            ' The fade-out that follows hides the layout change: CreatePic5 drops
                            ' to 0.1 opacity before the layouts are hidden and the players docked,
                            ' and fades back in only after cmplayer2, 3 and 4 sit at the top,
                            ' bottom and left.
                            CreatePic5.EffectSelect()
                            CreatePic5.EffectTable()
                            CreatePic5.EffectWebDisplayer()

                            For E_act = 90 To 10 Step -10
                                CreatePic5.Opacity = E_act / 100
                                CreatePic5.Refresh()
                                Threading.Thread.Sleep(50)
                            Next

                            CreatePic5.SpareTableLayout.Dock = DockStyle.None
                            CreatePic5.SpareTableLayout.Visible = False

                            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
                            CreatePic5.WebPreviewDisplay.Visible = True

                            CreatePic5.TableLayoutPanel6.Visible = False
                            CreatePic5.RollingText.Visible = False

                            CreatePic5.MainMenuLayout.Dock = DockStyle.None
                            CreatePic5.MainMenuLayout.Visible = False

                            'ClicTV

                            CreatePic5.cmplayer1.Dock = DockStyle.None
                            CreatePic5.cmplayer1.Visible = False
                            CreatePic5.cmplayer2.Dock = DockStyle.Top
                            CreatePic5.cmplayer2.Visible = True
                            CreatePic5.cmplayer3.Dock = DockStyle.Bottom
                            CreatePic5.cmplayer3.Visible = True
                            CreatePic5.cmplayer4.Dock = DockStyle.Left
                            CreatePic5.cmplayer4.Visible = True

                            For H = 0.0 To 1.1 Step 0.1
                                CreatePic5.Opacity = H
                                CreatePic5.Refresh()
                                Threading.Thread.Sleep(50)
                            Next

                            CreatePic5.Opacity = 100
                            CreatePic12.Opacity = 100

                            ' Timers 9, 13, 2, 18 and 11 of CreatePic5 stop while the player view
                            ' is up. BorderPictureBox3_MouseDoubleClick and
                            ' Panel3_MouseDoubleClick later restart 2 and 18, and 9 unless the
                            ' Paused setting says otherwise.
                            CreatePic5.Timer9.Enabled = False
                            CreatePic5.Timer13.Enabled = False
                            CreatePic5.Timer2.Enabled = False
                            CreatePic5.Timer18.Enabled = False
                            CreatePic5.Timer11.Enabled = False

                            ' In the web branch Timer27 restarts only when the TempVideos setting
                            ' reads "Active". The local branch below decides it from the sign-in
                            ' state instead.
                            If My.Settings.TempVideos = "Active" Then
                                CreatePic5.Timer27.Enabled = True
                            End If

                            ' CreatePic12 becomes visible and maximized with cmplayer12 docked to
                            ' fill it. Ctrl+N later points cmplayer12 at the next selection.
                            CreatePic12.Visible = True
                            CreatePic12.cmplayer12.Visible = True
                            CreatePic12.cmplayer12.Dock = DockStyle.Fill
                            CreatePic12.WindowState = FormWindowState.Maximized
                            CreatePic12.cmplayer12.Location = Me.Location
                            CreatePic12.cmplayer12.Size = Me.Size
                            ' Focus goes to CreatePic5 and then, while this form's Panel1 is
                            ' visible, back to this form, so keyboard input returns to this form,
                            ' where these shortcuts are handled.
                            CreatePic5.Focus()

                            If Panel1.Visible = True Then
                                Me.Focus()
                            End If

                        ElseIf CreatePic5.ChordsDJList1.Items.Count > 0 Then

                            ' Local branch: the same fade and player layout as the web branch,
                            ' except that CreatePic5 is also maximized before fading back in and
                            ' the Timer27 decision depends on sign-in.
                            CreatePic5.EffectSelect()
                            CreatePic5.EffectTable()
                            CreatePic5.EffectWebDisplayer()

                            For E_act = 90 To 10 Step -10
                                CreatePic5.Opacity = E_act / 100
                                CreatePic5.Refresh()
                                Threading.Thread.Sleep(50)
                            Next

                            CreatePic5.SpareTableLayout.Dock = DockStyle.None
                            CreatePic5.SpareTableLayout.Visible = False

                            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
                            CreatePic5.WebPreviewDisplay.Visible = True

                            CreatePic5.TableLayoutPanel6.Visible = False
                            CreatePic5.RollingText.Visible = False

                            CreatePic5.MainMenuLayout.Dock = DockStyle.None
                            CreatePic5.MainMenuLayout.Visible = False

                            'ClicTV

                            CreatePic5.cmplayer1.Dock = DockStyle.None
                            CreatePic5.cmplayer1.Visible = False
                            CreatePic5.cmplayer2.Dock = DockStyle.Top
                            CreatePic5.cmplayer2.Visible = True
                            CreatePic5.cmplayer3.Dock = DockStyle.Bottom
                            CreatePic5.cmplayer3.Visible = True
                            CreatePic5.cmplayer4.Dock = DockStyle.Left
                            CreatePic5.cmplayer4.Visible = True
                            CreatePic12.cmplayer12.Location = Me.Location
                            CreatePic12.cmplayer12.Size = Me.Size
                            CreatePic5.WindowState = FormWindowState.Maximized
                            CreatePic12.WindowState = FormWindowState.Maximized
                            For H = 0.0 To 1.1 Step 0.1
                                CreatePic5.Opacity = H
                                CreatePic5.Refresh()
                                Threading.Thread.Sleep(50)
                            Next

                            CreatePic5.Opacity = 100
                            CreatePic12.Opacity = 100
                            CreatePic5.Timer9.Enabled = False
                            CreatePic5.Timer13.Enabled = False
                            CreatePic5.Timer2.Enabled = False
                            CreatePic5.Timer18.Enabled = False
                            CreatePic5.Timer11.Enabled = False
                            ' Timer27 restarts for anyone not fully signed in (blank user,
                            ' password or SignStatus) and for anyone whose "user:password" key is
                            ' missing from the downloaded list; a signed-in user on the list
                            ' leaves it off. A failed download jumps to the empty Catch, which
                            ' skips the CreatePic12 setup below.
                            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                                CreatePic5.Timer27.Enabled = True
                            Else
                                Dim WebClient35 As New Net.WebClient
                                Dim verification35 As String = progressload.User.Text + ":" + progressload.Password.Text
                                Dim pattern35 As String = WebClient35.DownloadString("https://files.example/ULink/Body/usersPermit.txt")
                                If pattern35.Contains(verification35) Then
                                Else
                                    CreatePic5.Timer27.Enabled = True
                                End If
                            End If


                            CreatePic12.Visible = True
                            CreatePic12.cmplayer12.Visible = True
                            CreatePic12.cmplayer12.Dock = DockStyle.Fill
                            CreatePic12.WindowState = FormWindowState.Maximized
                            CreatePic12.cmplayer12.Location = Me.Location
                            CreatePic12.cmplayer12.Size = Me.Size
                            CreatePic5.Focus()

                            If Panel1.Visible = True Then
                                Me.Focus()
                            End If
                        Else
                            ' Reached only when neither the local list nor the web list has an
                            ' item. The players were already hidden in the first step, and nothing
                            ' in this path shows them again.
                            UserMessage2.ExtWebTimingMsg2.Text = "Add Music or Video Selections to your Music Folder." + vbCr + "Añadir Selecciones de Música o Videos a su carpeta de Música."
                            UserMessage2.Show()
                        End If
                    Catch
                    End Try
                Catch
                End Try
            End If
            ' Ctrl+A brings back CreatePic5's picture menu. MainMenuLayout fills the form, the
            ' spare layout is hidden, and the three picture boxes load whatever paths are selected
            ' in ListBox31 to ListBox33.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.A Then
                Try

                    CreatePic5.EffectSelect()
                    CreatePic5.EffectTable()
                    CreatePic5.EffectPicture()

                    CreatePic5.MainMenuLayout.Dock = DockStyle.Fill
                    CreatePic5.MainMenuLayout.Visible = True

                    CreatePic5.SpareTableLayout.Dock = DockStyle.None
                    CreatePic5.SpareTableLayout.Visible = False

                    CreatePic5.CreatePictureBox1.ImageLocation = CreatePic5.ListBox31.SelectedItem
                    CreatePic5.SplitPictureBox2.ImageLocation = CreatePic5.ListBox32.SelectedItem
                    CreatePic5.SplitPictureBox3.ImageLocation = CreatePic5.ListBox33.SelectedItem
                    
                Catch
                End Try
            End If
            'Menu dordaRix
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.X Then
                ' Ctrl+X leads to frmMain through the same gate as the Panel1 and
                ' BorderPictureBox1 double-clicks. When user, password or SignStatus is blank, it
                ' skips the credential download entirely and goes straight to the subscription
                ' offer.
                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                    Dim WebClient3 As New Net.WebClient

                    Dim MessageInfo As String = "$0.00"

                    Dim pattern As String = WebClient3.DownloadString("https://files.example/ULink/Body/MessageSubscription.txt")
                    If pattern = "" Then
                        MsgBox("Please contact us at: http://www.selvedor.example")
                    Else
                        If MessageBox.Show("This feature is available for just a: " & pattern.ToString & " subscription plan.]" & vbCr & "Would you subscribe now?" & vbCr & vbCr & "Esta opción está disponible por solo " & pattern.ToString & " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                            System.Diagnostics.Process.Start("http://www.selvedor.example")
                        End If
                    End If
                Else
                    ' Signed-in path, with the same body as BorderPictureBox1_MouseDoubleClick and
                    ' Panel1_MouseDoubleClick. A change to the check or its messages has to be
                    ' made in all three places to keep them in step.
                    Try

                        Dim WebClient121 As New Net.WebClient
                        Dim verification121 As String = progressload.User.Text + ":" + progressload.Password.Text
                        Dim pattern121 As String = WebClient121.DownloadString("https://files.example/ULink/Body/usersPermit.txt")
                        If pattern121.Contains(verification121) Then
                            frmMain.Show()
                            frmMain.WindowState = FormWindowState.Normal

                        Else
                            If MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " + vbCr + "Would you like to Sign in now?" + vbCr + vbCr + "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." + vbCr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                                progressload.Show()
                                progressload.WindowState = FormWindowState.Normal
                                CreatePic5.uMix.Checked = False
                            Else
                                Dim WebClient3 As New Net.WebClient

                                Dim MessageInfo As String = "$0.00"

                                Dim pattern As String = WebClient3.DownloadString("https://files.example/ULink/Body/MessageSubscription.txt")
                                If pattern = "" Then
                                    MsgBox("Please contact us at: http://www.selvedor.example")
                                Else
                                    If MessageBox.Show("This feature is available for just a: [" & pattern.ToString & " subscription plan. ]" & vbCr & "Would you like to subscribe now?" & vbCr & vbCr & "Esta opción está disponible por solo [" & pattern.ToString & " al mes en un plan de subscripción. ]" & vbCr & "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                                        System.Diagnostics.Process.Start("http://www.selvedor.example")
                                    End If
                                End If
                            End If
                        End If
                    Catch
                    End Try
                End If
            End If

            ' Ctrl+N moves playback to another selection and then calls
            ' CreatePic5.SceneNextSelection. The same priority as in Ctrl+C applies: web items are
            ' used only while the local list is empty.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.N Then

                Try
                    If PlayerControl.ChordsDJWeb.Items.Count > 0 And CreatePic5.ChordsDJList1.Items.Count <= 0 Then
                        ' With more than one web item, one is drawn at random. Next(1, count + 1)
                        ' yields 1 to count, which is stored as text in WebJukeRan and read back
                        ' minus one, so for 5 items the index runs from 0 to 4. The draw can land
                        ' on the current item again. In the web case only cmplayer12 receives the
                        ' URL.
                        If PlayerControl.ChordsDJWeb.Items.Count > 1 Then
                            Dim Montoaddres As Integer = PlayerControl.ChordsDJWeb.SelectedIndex
                            Dim rndjuke2 As New Random
                            Try
                                Dim dockposi12 As Integer = CInt(CStr(PlayerControl.ChordsDJWeb.Items.Count))
                                PlayerControl.WebJukeRan.Text = rndjuke2.Next(1, dockposi12 + 1)
                                PlayerControl.ChordsDJWeb.SelectedIndex = CInt(PlayerControl.WebJukeRan.Text) - 1
                            Catch
                            End Try
                            CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()
                        Else
                            ' A single web item is not drawn; whatever ChordsDJWeb currently has
                            ' selected is sent to cmplayer12.
                            CreatePic12.cmplayer12.URL = PlayerControl.ChordsDJWeb.SelectedItem
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()
                        End If
                    ElseIf CreatePic5.ChordsDJList1.Items.Count > 1 Then

                        ' A local list with two or more items uses the same 1-to-count draw
                        ' through CreatePic5.randomnum. The chosen item goes to both cmplayer1 and
                        ' cmplayer12, so the two players stay on the same selection.
                        Try
                            Dim rnd As New Random
                            Dim montoaddresrand As Integer = CInt(CStr(CreatePic5.ChordsDJList1.Items.Count))
                            CreatePic5.randomnum.Text = rnd.Next(1, montoaddresrand + 1)
                            CreatePic5.ChordsDJList1.SelectedIndex = CInt(CreatePic5.randomnum.Text) - 1
                            CreatePic5.cmplayer1.URL = CreatePic5.ChordsDJList1.SelectedItem
                            CreatePic12.cmplayer12.URL = CreatePic5.ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.Update()
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()
                        Catch
                        End Try
                    Else
                        ' Reached with zero or one local item, and when there are zero, no web
                        ' items either. The current local selection is sent to both players again
                        ' without a draw.
                        Try
                            CreatePic5.cmplayer1.URL = CreatePic5.ChordsDJList1.SelectedItem
                            CreatePic12.cmplayer12.URL = CreatePic5.ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.Update()
                            CreatePic12.cmplayer12.Update()
                            CreatePic5.SceneNextSelection()
                        Catch
                        End Try
                    End If

                Catch ex As Exception
                End Try
            End If
            ' Escape needs no Ctrl and leads to the same CreatePic5.EscapeRoutine as Ctrl+E.
            If e.KeyCode = Keys.Escape Then
                CreatePic5.EscapeRoutine()
            End If


            ' Ctrl+Q stops the whole application at once with the VB End statement instead of
            ' closing its forms one by one.
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.Q Then
                Try
                    End
                Catch
                End Try
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A drop onto the picture box itself loads it the same way as a drop onto Panel1, so a file
    ''' can be dropped on either one.
    ''' </summary>
    Private Sub BorderPictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox1.DragDrop
        Try
            BorderPictureBox1.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                Dim MyFiles() As String
                ' Assign the files to an array. 
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim quote As String = MyFiles(0)
                BorderPictureBox1.ImageLocation = quote

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows BorderPictureBox1 for any incoming drag, and sets a drop effect only when files are
    ''' being dragged.
    ''' </summary>
    Private Sub BorderPictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox1.DragEnter
        Try
            BorderPictureBox1.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' First dropped path becomes BorderPictureBox2's image; the box is also made visible in case
    ''' the drag entered elsewhere.
    ''' </summary>
    Private Sub BorderPictureBox2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox2.DragDrop
        Try
            BorderPictureBox2.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                Dim MyFiles() As String
                ' Assign the files to an array. 
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim quote As String = MyFiles(0)
                BorderPictureBox2.ImageLocation = quote

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows BorderPictureBox2 for any incoming drag, and sets a drop effect only when files are
    ''' being dragged.
    ''' </summary>
    Private Sub BorderPictureBox2_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox2.DragEnter
        Try
            BorderPictureBox2.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' First dropped path becomes BorderPictureBox4's image, with the box made visible first.
    ''' </summary>
    Private Sub BorderPictureBox4_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox4.DragDrop
        Try
            BorderPictureBox4.Visible = True

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                Dim MyFiles() As String
                ' Assign the files to an array. 
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim quote As String = MyFiles(0)
                BorderPictureBox4.ImageLocation = quote

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows BorderPictureBox4 for any incoming drag, and sets a drop effect only when files are
    ''' being dragged.
    ''' </summary>
    Private Sub BorderPictureBox4_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox4.DragEnter
        Try
            BorderPictureBox4.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' First dropped path becomes BorderPictureBox3's image, with the box made visible first.
    ''' </summary>
    Private Sub BorderPictureBox3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox3.DragDrop
        Try
            BorderPictureBox3.Visible = True

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                Dim MyFiles() As String
                ' Assign the files to an array. 
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim quote As String = MyFiles(0)
                BorderPictureBox3.ImageLocation = quote

            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Shows BorderPictureBox3 for any incoming drag, and sets a drop effect only when files are
    ''' being dragged.
    ''' </summary>
    Private Sub BorderPictureBox3_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox3.DragEnter
        Try
            BorderPictureBox3.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Leaves the player view, brings back CreatePic5's web preview and menu, and then hides
    ''' CreatePic12. Panel3_MouseDoubleClick has the same body, so an edit has to be made in both.
    ''' The fades block the UI thread for about 0.9 s out, about 0.6 s in, and another 0.9 s for
    ''' CreatePic12.
    ''' </summary>
    Private Sub BorderPictureBox3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox3.MouseDoubleClick
        Try
            CreatePic5.Focus()
            If Panel1.Visible = True Then
                Me.Focus()
            End If


            Try
                ' Timer27 stops before the fade; in this form only the Ctrl+C paths turn it back
                ' on.
                CreatePic5.Timer27.Enabled = False

                For E_act = 90 To 10 Step -10
                    CreatePic5.Opacity = E_act / 100
                    CreatePic5.Refresh()
                    Threading.Thread.Sleep(100)
                Next

                ' These are CreatePic5's own Panel1 to Panel4, not this form's panels. The menu
                ' docks at the bottom and the web preview fills the rest.
                CreatePic5.Panel1.Visible = False
                CreatePic5.Panel2.Visible = False
                CreatePic5.Panel3.Visible = False
                CreatePic5.Panel4.Visible = False

                CreatePic5.MainMenuLayout.Dock = DockStyle.Bottom
                CreatePic5.MainMenuLayout.Visible = True
                CreatePic5.SpareTableLayout.Visible = False
                CreatePic5.WebPreviewDisplay.Dock = DockStyle.Fill
                CreatePic5.WebPreviewDisplay.Visible = True
                CreatePic5.Panel5.Dock = DockStyle.Fill
                CreatePic5.TableLayoutPanel6.Visible = True
                CreatePic5.RollingText.Visible = True
                CreatePic5.CurrentWebPageDisp.TextAlign = HorizontalAlignment.Center

                CreatePic5.cmplayer1.Dock = DockStyle.None
                CreatePic5.cmplayer1.Visible = False
                CreatePic5.cmplayer2.Dock = DockStyle.None
                CreatePic5.cmplayer2.Visible = False
                CreatePic5.cmplayer3.Dock = DockStyle.None
                CreatePic5.cmplayer3.Visible = False
                CreatePic5.cmplayer4.Dock = DockStyle.None
                CreatePic5.cmplayer4.Visible = False
                CreatePic5.cmplayer5.Dock = DockStyle.None
                CreatePic5.cmplayer5.Visible = False
                CreatePic5.CategorySelection.Dock = DockStyle.None
                CreatePic5.CategorySelection.Visible = False
                CreatePic5.CategorySelection2.Dock = DockStyle.None
                CreatePic5.CategorySelection2.Visible = False
                CreatePic5.WindowState = FormWindowState.Maximized

                For H = 0.0 To 1.1 Step 0.1
                    CreatePic5.Opacity = H
                    CreatePic5.Refresh()
                    Threading.Thread.Sleep(50)
                Next

                CreatePic5.Opacity = 100
                ' Opacity clamps at 1, so 31 leaves this form fully opaque, exactly as 1 would.
                Me.Opacity = 31
                ' cmplayer2, 3 and 4 are shown again after the fade but stay undocked from the
                ' step above, so they keep their last location and size.
                CreatePic5.cmplayer2.Visible = True
                CreatePic5.cmplayer3.Visible = True
                CreatePic5.cmplayer4.Visible = True


                ' Timer9 restarts only when the Paused setting is not "Yes", so a pause set by the
                ' user survives leaving the player view.
                If My.Settings.Paused = "Yes" Then
                    CreatePic5.Timer9.Enabled = False
                Else
                    CreatePic5.Timer9.Enabled = True
                End If
                ' Three settings are cleared, and each is saved right after it is set. A failure
                ' between saves leaves only the earlier changes on disk.
                My.Settings.WebJukeOn = "Off"
                My.Settings.Save()
                My.Settings.PictureWeb = ""
                My.Settings.Save()
                My.Settings.AllVideosActive = ""
                My.Settings.Save()

                CreatePic5.Timer2.Enabled = True
                CreatePic5.Timer13.Enabled = False
                CreatePic5.Timer18.Enabled = True
                'Web Movie Final Page
                For F = 90 To 10 Step -10
                    ' CreatePic12 fades from 0.9 to 0.1 in 100 ms steps and is then hidden rather
                    ' than closed, which leaves it available for the Ctrl+C path to show again.
                    CreatePic12.Opacity = F / 100
                    CreatePic12.Refresh()
                    Threading.Thread.Sleep(100)
                Next
                CreatePic12.Visible = False
                CreatePic12.cmplayer12.Visible = False

                ' The focus pair from the start repeats after all the window changes, so keyboard
                ' focus ends on this form while its Panel1 is showing.
                CreatePic5.Focus()

                If Panel1.Visible = True Then
                    Me.Focus()
                End If

            Catch ex As Exception

            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same body as BorderPictureBox3_MouseDoubleClick, so double-clicking Panel3 or its picture
    ''' box leaves the player view in the same way.
    ''' </summary>
    Private Sub Panel3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            CreatePic5.Focus()
            If Panel1.Visible = True Then
                Me.Focus()
            End If


            Try
                CreatePic5.Timer27.Enabled = False

                For E_act = 90 To 10 Step -10
                    CreatePic5.Opacity = E_act / 100
                    CreatePic5.Refresh()
                    Threading.Thread.Sleep(100)
                Next

                CreatePic5.Panel1.Visible = False
                CreatePic5.Panel2.Visible = False
                CreatePic5.Panel3.Visible = False
                CreatePic5.Panel4.Visible = False

                CreatePic5.MainMenuLayout.Dock = DockStyle.Bottom
                CreatePic5.MainMenuLayout.Visible = True
                CreatePic5.SpareTableLayout.Visible = False
                CreatePic5.WebPreviewDisplay.Dock = DockStyle.Fill
                CreatePic5.WebPreviewDisplay.Visible = True
                CreatePic5.Panel5.Dock = DockStyle.Fill
                CreatePic5.TableLayoutPanel6.Visible = True
                CreatePic5.RollingText.Visible = True
                CreatePic5.CurrentWebPageDisp.TextAlign = HorizontalAlignment.Center

                CreatePic5.cmplayer1.Dock = DockStyle.None
                CreatePic5.cmplayer1.Visible = False
                CreatePic5.cmplayer2.Dock = DockStyle.None
                CreatePic5.cmplayer2.Visible = False
                CreatePic5.cmplayer3.Dock = DockStyle.None
                CreatePic5.cmplayer3.Visible = False
                CreatePic5.cmplayer4.Dock = DockStyle.None
                CreatePic5.cmplayer4.Visible = False
                CreatePic5.cmplayer5.Dock = DockStyle.None
                CreatePic5.cmplayer5.Visible = False
                CreatePic5.CategorySelection.Dock = DockStyle.None
                CreatePic5.CategorySelection.Visible = False
                CreatePic5.CategorySelection2.Dock = DockStyle.None
                CreatePic5.CategorySelection2.Visible = False
                CreatePic5.WindowState = FormWindowState.Maximized

                For H = 0.0 To 1.1 Step 0.1
                    CreatePic5.Opacity = H
                    CreatePic5.Refresh()
                    Threading.Thread.Sleep(50)
                Next

                CreatePic5.Opacity = 100
                Me.Opacity = 31
                CreatePic5.cmplayer2.Visible = True
                CreatePic5.cmplayer3.Visible = True
                CreatePic5.cmplayer4.Visible = True


                If My.Settings.Paused = "Yes" Then
                    CreatePic5.Timer9.Enabled = False
                Else
                    CreatePic5.Timer9.Enabled = True
                End If
                My.Settings.WebJukeOn = "Off"
                My.Settings.Save()
                My.Settings.PictureWeb = ""
                My.Settings.Save()
                My.Settings.AllVideosActive = ""
                My.Settings.Save()

                CreatePic5.Timer2.Enabled = True
                CreatePic5.Timer13.Enabled = False
                CreatePic5.Timer18.Enabled = True
                'Web Movie Final Page
                For F = 90 To 10 Step -10
                    CreatePic12.Opacity = F / 100
                    CreatePic12.Refresh()
                    Threading.Thread.Sleep(100)
                Next
                CreatePic12.Visible = False
                CreatePic12.cmplayer12.Visible = False

                CreatePic5.Focus()

                If Panel1.Visible = True Then
                    Me.Focus()
                End If

            Catch ex As Exception

            End Try
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Keeps a file drag over BorderPictureBox4 accepted on every move and keeps the box visible
    ''' while it lasts.
    ''' </summary>
    Private Sub BorderPictureBox4_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox4.DragOver
        Try
            BorderPictureBox4.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BorderPictureBox4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox4.MouseDoubleClick

    End Sub

    ''' <summary>
    ''' Lets the user pick one image file for all four border picture boxes. Cancel resets the
    ''' dialog, which clears the title set just above together with any earlier file name.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            OpenFileDialog2.Title = "dordaRix"
            If OpenFileDialog2.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog2.Reset()
            Else
                ' The old images are captured before the swap, and the new image is assigned to
                ' every box before any old one is disposed, so no box is left holding a disposed
                ' image. Distinct keeps an image shared by several boxes, as after an earlier
                ' pick, from being disposed twice, and Nothing entries are skipped.
                Dim oldImages() As Image = {Me.BorderPictureBox4.BackgroundImage, Me.BorderPictureBox3.BackgroundImage, Me.BorderPictureBox2.BackgroundImage, Me.BorderPictureBox1.BackgroundImage}
                ' Image.FromFile keeps the file open for as long as the image lives. If the file
                ' is not a readable image it throws here, before anything is replaced, and the
                ' Catch leaves the boxes unchanged.
                Dim newImage As Image = System.Drawing.Image.FromFile(OpenFileDialog2.FileName)
                Me.BorderPictureBox4.BackgroundImage = newImage
                Me.BorderPictureBox3.BackgroundImage = newImage
                Me.BorderPictureBox2.BackgroundImage = newImage
                Me.BorderPictureBox1.BackgroundImage = newImage
                For Each oldImage As Image In oldImages.Distinct()
                    If oldImage IsNot Nothing Then oldImage.Dispose()
                Next

                Me.BorderPictureBox4.Visible = True
                Me.BorderPictureBox3.Visible = True
                Me.BorderPictureBox2.Visible = True
                Me.BorderPictureBox1.Visible = True
                ' Timer26 stops, so random panel recoloring ends once an image has been picked. In
                ' this form nothing else stops it.
                Timer26.Enabled = False

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same sign-in gate and subscription fallback as BorderPictureBox1_MouseDoubleClick, so
    ''' double-clicking Panel1 or its picture box has the same effect.
    ''' </summary>
    Private Sub Panel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDoubleClick
        Try
            
            Try

                Dim WebClient121 As New Net.WebClient
                Dim verification121 As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim pattern121 As String = WebClient121.DownloadString("https://files.example/ULink/Body/usersPermit.txt")
                If pattern121.Contains(verification121) Then
                    frmMain.Show()
                    frmMain.WindowState = FormWindowState.Normal

                Else
                    If MessageBox.Show("To use this feature you must have a Subscription Plan & Sign in. " + vbCr + "Would you like to Sign in now?" + vbCr + vbCr + "Para utilizar esta opción, debes tener un Plan de Subscripción y hacer Sign in." + vbCr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                        progressload.Show()
                        progressload.WindowState = FormWindowState.Normal
                        CreatePic5.uMix.Checked = False
                    Else
                        Dim WebClient12 As New Net.WebClient

                        Dim MessageInfo As String = "$0.00"

                        Dim pattern As String = WebClient12.DownloadString("https://files.example/ULink/Body/MessageSubscription.txt")

                        If pattern = "" Then
                            MsgBox("Please contact us at: http://www.selvedor.example")
                        Else
                            If MessageBox.Show("This feature is available for just a: [" & pattern.ToString & " subscription plan. ]" & vbCr & "Would you like to subscribe now?" & vbCr & vbCr & "Esta opción está disponible por solo [" & pattern.ToString & " al mes en un plan de subscripción. ]" _
                            & vbCr & "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                                System.Diagnostics.Process.Start("http://www.selvedor.example")
                            End If
                        End If
                    End If
                End If
            Catch
            End Try



        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Keeps a file drag over BorderPictureBox2 accepted on every move and keeps the box visible
    ''' while it lasts.
    ''' </summary>
    Private Sub BorderPictureBox2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles BorderPictureBox2.DragOver
        Try
            BorderPictureBox2.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BorderPictureBox2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox2.MouseDoubleClick
      
    End Sub

    ''' <summary>
    ''' Applies one chosen color to all four panels. Background images are cleared first so the
    ''' color is what shows, and all four picture boxes are hidden so they do not cover it. If
    ''' Timer26 is running it goes on recoloring afterwards, because only Panel4_MouseDoubleClick
    ''' stops it.
    ''' </summary>
    Private Sub Panel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick
        Try
            ' Cancel resets the dialog to its defaults, so the previous choice is not preselected
            ' the next time it opens.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                Me.Panel1.BackgroundImage = Nothing
                Me.Panel2.BackgroundImage = Nothing
                Me.Panel3.BackgroundImage = Nothing
                Me.Panel4.BackgroundImage = Nothing
                Me.Panel1.BackColor = ColorDialog1.Color
                Me.Panel2.BackColor = ColorDialog1.Color
                Me.Panel3.BackColor = ColorDialog1.Color
                Me.Panel4.BackColor = ColorDialog1.Color
                BorderPictureBox4.Visible = False
                BorderPictureBox3.Visible = False
                BorderPictureBox2.Visible = False
                BorderPictureBox1.Visible = False
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' First dropped path becomes CreatePictureBox1's image. Unlike the border drops, this handler
    ''' does not make the box visible; CreatePictureBox1_DragEnter does that.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try

            If e.Data.GetDataPresent(DataFormats.FileDrop) Then

                Dim MyFiles() As String
                ' Assign the files to an array. 
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim quote As String = MyFiles(0)
                CreatePictureBox1.ImageLocation = quote

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shows CreatePictureBox1 for any incoming drag, and sets a drop effect only when files are
    ''' being dragged.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            CreatePictureBox1.Visible = True
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub

   
    Private Sub BorderPictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorderPictureBox3.Click
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' In edit mode this resizes Panel3, not the picture box, using the cursor position measured
    ''' inside the picture box, with the same 3 px edge zone as Panel3_MouseMove. Outside edit mode,
    ''' a left-button drag moves Panel3 with the same delta scheme as the form drag.
    ''' </summary>
    Private Sub BorderPictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox3.MouseMove
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                If _mouseDown Then
                    Panel3.Width = e.X
                Else
                    If e.X >= Panel3.Width - 3 Then
                        Panel3.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        Panel3.Cursor = Me.Cursor
                    End If
                End If


                If _mouseDown Then
                    Panel3.Height = e.Y
                Else
                    If e.Y >= Panel3.Height - 3 Then
                        Panel3.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf e.X < Panel3.Width - 3 Then
                        Panel3.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Panel3.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' While _mouseDown is set in edit mode, Width and Height take the cursor's X and Y, so the
    ''' bottom-right corner follows the pointer: releasing at (240, 90) leaves Panel3 240 by 90.
    ''' Otherwise the cursor shows which edge is near: within 3 px of the right edge it becomes
    ''' VSplit, within 3 px of the bottom HSplit, and elsewhere it is the form's cursor.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                If _mouseDown Then
                    Panel3.Width = e.X
                Else
                    If e.X >= Panel3.Width - 3 Then
                        Panel3.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        Panel3.Cursor = Me.Cursor
                    End If
                End If


                If _mouseDown Then
                    Panel3.Height = e.Y
                Else
                    ' The ElseIf resets the cursor only when the pointer is also away from the
                    ' right edge, so a VSplit set above survives. At the corner the bottom test
                    ' runs last and HSplit wins. With width 200 and height 100, (198, 50) shows
                    ' VSplit, (198, 98) HSplit and (100, 50) the default.
                    If e.Y >= Panel3.Height - 3 Then
                        Panel3.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf e.X < Panel3.Width - 3 Then
                        Panel3.Cursor = Me.Cursor
                    End If
                End If
            Else
                ' Outside edit mode, a left drag moves Panel3 within the form. Location changes by
                ' the delta, and mPrevPos is corrected exactly as in the form drag, because the
                ' panel moves under the cursor.
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Panel3.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same scheme as Panel3_MouseMove but with a 1 px edge zone instead of 3, so the split cursors
    ''' appear only on the last pixel column or row: with a width of 200, only an e.X of 199 or more
    ''' shows VSplit.
    ''' </summary>
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                If _mouseDown Then
                    Panel1.Width = e.X
                Else
                    If e.X >= Panel1.Width - 1 Then
                        Panel1.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        Panel1.Cursor = Me.Cursor
                    End If
                End If


                If _mouseDown Then
                    Panel1.Height = e.Y
                Else
                    If e.Y >= Panel1.Height - 1 Then
                        Panel1.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf e.X < Panel1.Width - 1 Then
                        Panel1.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Panel1.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Edit mode only. Unlike Panel1 and Panel3, a press on Panel4 outside edit mode starts no
    ''' timer, and Panel4_MouseUp has none to stop.
    ''' </summary>
    Private Sub Panel4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDown
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                Panel4.Dock = DockStyle.None
                Panel4.Size = My.Settings.BorderSize4
                _mouseDown = True
                Panel4.Cursor = System.Windows.Forms.Cursors.HSplit
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same resize, cursor and drag logic as Panel1_MouseMove, with the 1 px edge zone, applied to
    ''' Panel4.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                If _mouseDown Then
                    Panel4.Width = e.X
                Else
                    If e.X >= Panel4.Width - 1 Then
                        Panel4.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        Panel4.Cursor = Me.Cursor
                    End If
                End If


                If _mouseDown Then
                    Panel4.Height = e.Y
                Else
                    If e.Y >= Panel4.Height - 1 Then
                        Panel4.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf e.X < Panel4.Width - 1 Then
                        Panel4.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Panel4.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the shared flag so no panel keeps following the pointer after the button is released.
    ''' </summary>
    Private Sub Panel4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseUp
        Try
            _mouseDown = False
            Panel4.Cursor = Me.Cursor
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Edit mode only, like Panel4. After undocking it restores BorderSize2 so the resize starts
    ''' from the size saved at load.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                Panel2.Dock = DockStyle.None
                Panel2.Size = My.Settings.BorderSize2
                _mouseDown = True
                Panel2.Cursor = System.Windows.Forms.Cursors.HSplit
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same logic as Panel3_MouseMove, with a 3 px edge zone, applied to Panel2.
    ''' </summary>
    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                If _mouseDown Then
                    Panel2.Width = e.X
                Else
                    If e.X >= Panel2.Width - 3 Then
                        Panel2.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        Panel2.Cursor = Me.Cursor
                    End If
                End If


                If _mouseDown Then
                    Panel2.Height = e.Y
                Else
                    If e.Y >= Panel2.Height - 3 Then
                        Panel2.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf e.X < Panel2.Width - 3 Then
                        Panel2.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Panel2.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the shared flag and gives Panel2 back the form's cursor.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            _mouseDown = False
            Panel2.Cursor = Me.Cursor
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Picture-box twin of Panel1_MouseMove. It resizes or drags Panel1 using coordinates relative
    ''' to BorderPictureBox1, with the 1 px edge zone. The split cursor is set on Panel1, not on the
    ''' box under the pointer.
    ''' </summary>
    Private Sub BorderPictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox1.MouseMove
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                If _mouseDown Then
                    Panel1.Width = e.X
                Else
                    If e.X >= Panel1.Width - 1 Then
                        Panel1.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        Panel1.Cursor = Me.Cursor
                    End If
                End If


                If _mouseDown Then
                    Panel1.Height = e.Y
                Else
                    If e.Y >= Panel1.Height - 1 Then
                        Panel1.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf e.X < Panel1.Width - 1 Then
                        Panel1.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Panel1.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If

            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' An edit-mode press on the picture box arms resizing of Panel4 and sets HSplit on the box
    ''' itself. Outside edit mode the press does nothing.
    ''' </summary>
    Private Sub BorderPictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox4.MouseDown
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                Panel4.Dock = DockStyle.None
                Panel4.Size = My.Settings.BorderSize4
                _mouseDown = True
                BorderPictureBox4.Cursor = System.Windows.Forms.Cursors.HSplit
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Picture-box twin of Panel4_MouseMove: it resizes or drags Panel4 from coordinates inside
    ''' BorderPictureBox4, with the 1 px edge zone.
    ''' </summary>
    Private Sub BorderPictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox4.MouseMove
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                If _mouseDown Then
                    Panel4.Width = e.X
                Else
                    If e.X >= Panel4.Width - 1 Then
                        Panel4.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        Panel4.Cursor = Me.Cursor
                    End If
                End If


                If _mouseDown Then
                    Panel4.Height = e.Y
                Else
                    If e.Y >= Panel4.Height - 1 Then
                        Panel4.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf e.X < Panel4.Width - 1 Then
                        Panel4.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Panel4.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the shared flag and resets the picture box's cursor; there is no timer to stop on
    ''' this side.
    ''' </summary>
    Private Sub BorderPictureBox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox4.MouseUp
        Try
            _mouseDown = False
            BorderPictureBox4.Cursor = Me.Cursor
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' An edit-mode press on the picture box arms resizing of Panel2 after restoring BorderSize2.
    ''' Outside edit mode the press does nothing.
    ''' </summary>
    Private Sub BorderPictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox2.MouseDown
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                Panel2.Dock = DockStyle.None
                Panel2.Size = My.Settings.BorderSize2
                _mouseDown = True
                BorderPictureBox2.Cursor = System.Windows.Forms.Cursors.HSplit
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resizes or drags Panel2 from coordinates inside BorderPictureBox2. This handler uses a 1 px
    ''' edge zone, while Panel2_MouseMove uses 3 px.
    ''' </summary>
    Private Sub BorderPictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox2.MouseMove
        Try
            If frmMain.BorderCreateOn.Checked = True Then
                If _mouseDown Then
                    Panel2.Width = e.X
                Else
                    If e.X >= Panel2.Width - 1 Then
                        Panel2.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        Panel2.Cursor = Me.Cursor
                    End If
                End If


                If _mouseDown Then
                    Panel2.Height = e.Y
                Else
                    If e.Y >= Panel2.Height - 1 Then
                        Panel2.Cursor = System.Windows.Forms.Cursors.HSplit
                    ElseIf e.X < Panel2.Width - 1 Then
                        Panel2.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Panel2.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears the shared flag and resets the picture box's cursor after a resize started on
    ''' BorderPictureBox2.
    ''' </summary>
    Private Sub BorderPictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BorderPictureBox2.MouseUp
        Try
            _mouseDown = False
            BorderPictureBox2.Cursor = Me.Cursor
        Catch ex As Exception
        End Try
    End Sub


End Class
