' Loads link lists and media-file selections from files into list controls on PlayerControl and
' CreatePic5, lays out the cmplayer panels of CreatePic5, and fades frmMain in and out and lets
' the user drag it. Each of the three Return...FromUmix methods asks for confirmation, reads one
' text file line by line into a transfer list, and then switches timers on CreatePic5. The general
' one also copies its list into nineteen sender lists and into ListBox6 to ListBox15. The
' selection click handlers share OpenFileDialog1 in multiselect mode. Each fills one list with
' full paths, selects the first entry and shows the count. Load, Shown and FormClosing follow the
' form's life: opacity starts at 0, rises on Shown and falls on closing, and every method except
' frmMain_Load catches and discards its errors, so a failure leaves controls as far as they got.
Imports System.IO


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Public with no parameters, so it is started from outside this file. It loads the bottom link
    ''' file into TransferGroupBox3 and then hands over to CreatePic5 by switching Timer7 off and
    ''' Timer255 on. Nothing changes unless the user answers Yes and picks a file.
    ''' </summary>
    Public Sub ReturnBottomTextFromUmix()
        Try
            ' The prompt shows English then Spanish text, with ControlChars.Cr breaking the lines.
            ' Only Yes continues; No falls through to End Sub and leaves every list as it was.
            If (MessageBox.Show("Add Bottom Links to Display" + ControlChars.Cr + "This may take a couple of minutes depending on how many Links your going to add." + ControlChars.Cr + ControlChars.Cr + "Would you like to continue?" + ControlChars.Cr + ControlChars.Cr + "Añadir Enlaces de Abajo a la Exhibición?" + ControlChars.Cr + "Esto podría tardar unos minutos dependiendo de la cantidad de Enlaces que vas a añadir." + ControlChars.Cr + ControlChars.Cr + "¿Desea Continuar?", "Clic", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
                OpenFileDialog30.Multiselect = False
                If (OpenFileDialog30.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                    ' Reset returns the dialog to its defaults, so a filter, title or file name
                    ' set on it earlier is lost. Multiselect is set again above on each call.
                    OpenFileDialog30.Reset()
                    Exit Sub
                Else
                    ' The list is cleared before the file is opened. If opening or reading fails,
                    ' the inner Catch leaves it empty or holding only the lines read so far.
                    PlayerControl.TransferGroupBox3.Items.Clear()
                    Try
                        Dim sFile = OpenFileDialog30.FileName
                        Using input As New StreamReader(sFile)
                        Dim line As String
                        line = input.ReadLine
                        While Not (line Is Nothing)
                            ' Trimming first and then testing the length drops blank and
                            ' whitespace-only lines, so "  link  " is added as "link" and an empty
                            ' line adds nothing. Duplicate lines are kept, in file order.
                            line = line.Trim
                            If (line.Length > 0) Then
                                PlayerControl.TransferGroupBox3.Items.Add(line)
                            End If 'end line length check
                            line = input.ReadLine
                        End While
                        End Using
                        ' Runs only after the Using block has closed the file and the whole list
                        ' is filled, so the newly enabled timer sees every line. A read error
                        ' skips both timer changes.
                        CreatePic5.Timer7.Enabled = False
                        CreatePic5.Timer255.Enabled = True 'end while reading
                    Catch ex As Exception

                    End Try
                End If
            End If 'add things to display Message Box 
        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Same flow as ReturnBottomTextFromUmix, but uses OpenFileDialog20 and TransferGroupBox2, and
    ''' switches Timer247 off and Timer256 on.
    ''' </summary>
    Public Sub ReturnTopTextFromUmix()
        Try
            If (MessageBox.Show("Add Top Links to Display" + ControlChars.Cr + "This may take a couple of minutes depending on how many Links your going to add." + ControlChars.Cr + ControlChars.Cr + "Would you like to continue?" + ControlChars.Cr + ControlChars.Cr + "Añadir Enlaces de Arriba a la Exhibición?" + ControlChars.Cr + "Esto podría tardar unos minutos dependiendo de la cantidad de Enlaces que vas a añadir." + ControlChars.Cr + ControlChars.Cr + "¿Desea Continuar?", "Clic", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
                OpenFileDialog20.Multiselect = False
                If (OpenFileDialog20.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                    OpenFileDialog20.Reset()
                    Exit Sub
                Else
                    ' Cleared before reading, so only this file's lines remain, or none if the
                    ' file cannot be read.
                    PlayerControl.TransferGroupBox2.Items.Clear()
                    Try
                        Dim sFile = OpenFileDialog20.FileName
                        Using input As New StreamReader(sFile)
                        Dim line As String
                        line = input.ReadLine
                        While Not (line Is Nothing)
                            line = line.Trim
                            If (line.Length > 0) Then
                                PlayerControl.TransferGroupBox2.Items.Add(line)
                            End If 'end line length check
                            line = input.ReadLine
                        End While
                        End Using
                        ' Reached only when the whole file has been read.
                        CreatePic5.Timer247.Enabled = False
                        CreatePic5.Timer256.Enabled = True 'end while reading
                    Catch ex As Exception

                    End Try
                End If
            End If 'add things to display Message Box 
        Catch ex As Exception


        End Try
    End Sub
    ''' <summary>
    ''' Reads the chosen file into TransferGroupBox the same way, then stops Timer247 and Timer257
    ''' and fans the list out to 29 other lists: SenderGroupBoxA through SenderGroupBoxs (19) and
    ''' ListBox6 through ListBox15 (10).
    ''' </summary>
    Public Sub ReturnTextFromUmix()
        Try
            If (MessageBox.Show("Add Links to Display" + ControlChars.Cr + "This may take a couple of minutes depending on how many Links your going to add." + ControlChars.Cr + ControlChars.Cr + "Would you like to continue?" + ControlChars.Cr + ControlChars.Cr + "Añadir Enlaces a la Exhibición?" + ControlChars.Cr + "Esto podría tardar unos minutos dependiendo de la cantidad de Enlaces que vas a añadir." + ControlChars.Cr + ControlChars.Cr + "¿Desea Continuar?", "Clic", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes) Then
                OpenFileDialog10.Multiselect = False
                If (OpenFileDialog10.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                    OpenFileDialog10.Reset()
                    Exit Sub
                Else
                    PlayerControl.TransferGroupBox.Items.Clear()
                    Try
                        Dim sFile = OpenFileDialog10.FileName
                        Using input As New StreamReader(sFile)
                        Dim line As String
                        line = input.ReadLine
                        While Not (line Is Nothing)
                            line = line.Trim
                            If (line.Length > 0) Then
                                PlayerControl.TransferGroupBox.Items.Add(line)
                            End If 'end line length check
                            line = input.ReadLine
                        End While
                        End Using
                        ' Both timers are only switched off here; this method turns no timer on.
                        CreatePic5.Timer247.Enabled = False
                        CreatePic5.Timer257.Enabled = False
                        ' Each sender list and ListBox6 to ListBox15 are emptied first, so after a load
                        ' they hold only the links from this file.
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
                        PlayerControl.ListBox6.Items.Clear()
                        PlayerControl.ListBox7.Items.Clear()
                        PlayerControl.ListBox8.Items.Clear()
                        PlayerControl.ListBox9.Items.Clear()
                        PlayerControl.ListBox10.Items.Clear()
                        PlayerControl.ListBox11.Items.Clear()
                        PlayerControl.ListBox12.Items.Clear()
                        PlayerControl.ListBox13.Items.Clear()
                        PlayerControl.ListBox14.Items.Clear()
                        PlayerControl.ListBox15.Items.Clear()
                        ' AddRange copies the current entries of TransferGroupBox in order. For
                        ' example, a file of five lines with two blank ones leaves three entries
                        ' in TransferGroupBox and in each of the 29 lists. This relies on
                        ' TransferGroupBox being filled before this point.
                        PlayerControl.SenderGroupBoxA.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxb.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxc.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxd.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxE.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxF.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxG.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxH.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxi.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxj.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxk.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxl.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxm.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxn.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxo.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxp.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxq.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxr.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.SenderGroupBoxs.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.ListBox6.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.ListBox7.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.ListBox8.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.ListBox9.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.ListBox10.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.ListBox11.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.ListBox12.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.ListBox13.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.ListBox14.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                        PlayerControl.ListBox15.Items.AddRange(PlayerControl.TransferGroupBox.Items)
                    Catch ex As Exception

                    End Try
                End If
            End If 'add things to display Message Box 
        Catch ex As Exception


        End Try
    End Sub
    ''' <summary>
    ''' Handles LoadMainSelections.Click. It replaces the contents of PlayerControl.ChordsDJWeb with
    ''' the full paths of the chosen files and empties CreatePic5.ChordsDJList1 without refilling
    ''' it. It then shows the file count and enables PlayVideos.
    ''' </summary>
    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadMainSelections.Click
        Try
            OpenFileDialog1.Multiselect = True
            If (OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                PlayerControl.ChordsDJWeb.Items.Clear()
                CreatePic5.ChordsDJList1.Items.Clear()
                ' FileNames holds full paths in the order the dialog returns them; each one
                ' becomes a list entry.
                For Each s As String In OpenFileDialog1.FileNames
                    PlayerControl.ChordsDJWeb.Items.Add(s)
                Next
                ' The string "-1" is converted to a number for the comparison. After Clear nothing
                ' is selected, so the index is -1 and the first file becomes selected.
                If (PlayerControl.ChordsDJWeb.SelectedIndex = "-1") Then
                    PlayerControl.ChordsDJWeb.SelectedIndex = "0"
                End If
                ' The Integer count is converted to text for both labels, so choosing four files
                ' shows "4" in ChordsDjListQty and MainSelQty.
                PlayerControl.ChordsDjListQty.Text = PlayerControl.ChordsDJWeb.Items.Count
                MainSelQty.Text = PlayerControl.ChordsDJWeb.Items.Count
                ' PlayVideos is only turned on here, never off, so it keeps whatever state it had
                ' when the list is empty.
                If (PlayerControl.ChordsDJWeb.Items.Count > 0) Then
                    PlayVideos.Enabled = True
                End If
                ' Unchecking the radio button lets it behave like a push button. It does not stay
                ' selected, and the next click runs this handler again.
                LoadMainSelections.Checked = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fades the form out before it closes. X runs 90, 80, ... 10, which is nine steps setting
    ''' opacity from 0.9 down to 0.1 with 50 ms each, so the UI thread is blocked for about 450 ms.
    ''' Refresh repaints between sleeps because the message loop is not pumping. The close itself is
    ''' never cancelled.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            For X = 90 To 10 Step -10
                Me.Opacity = (X / 100.0)
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next

        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starting at opacity 0 keeps the window from appearing at full strength before
        ' frmMain_Shown fades it in.
        Me.Opacity = 0
    End Sub
    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Fade-in runs on the UI thread, once the window is visible. Each step sleeps 100 ms and Refresh repaints the
            ' window in between, so the form is blocked for about a second.
            For X = 0 To 1.1 Step 0.1
                ' X is a Double from the 0.1 step. The bound of 1.1 keeps the accumulated steps
                ' from stopping short of 1.0, and Opacity treats values above 1 as fully opaque.
                Me.Opacity = X
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
            ' Set only after the fade completes. From then on, areas painted exactly Color.Black
            ' show whatever lies behind the window.
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            ' The date and time boxes are filled from the labels before Timer98 starts, so its
            ' first tick already finds them set.
            TAdateBox1.Text = DaTeLabel.Text
            TAtimeBox1.Text = STimeLabel.Text
            Timer98.Enabled = True
        Catch ex As Exception


        End Try
    End Sub
    ''' <summary>
    ''' Lets the user drag the form by the TabControl. While no button is down, mPrevPos tracks the
    ''' cursor. With the left button down, the form moves by the cursor's offset from that point.
    ''' Example: pressing at (100,50) and moving to (110,55) gives diffPos (10,5), and the form
    ''' moves 10 right and 5 down. That brings the cursor back to about (100,50) relative to the
    ''' control, so mPrevPos stays valid without being updated. The cross cursor is not reset here.
    ''' </summary>
    Private Sub TabControl1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl1.MouseMove
        Try
            Dim diffPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += diffPos
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as the main selections handler, filling CreatePic5.ChordsDJList4 with the
    ''' chosen paths, selecting the first one and showing the count in LeftSideQty.
    ''' </summary>
    Private Sub LeftSideSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftSideSelections.Click
        Try
            OpenFileDialog1.Multiselect = True
            If (OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                CreatePic5.ChordsDJList4.Items.Clear()
                For Each s As String In OpenFileDialog1.FileNames
                    CreatePic5.ChordsDJList4.Items.Add(s)
                Next
                ' After Clear the index is -1, so the first path becomes selected.
                If (CreatePic5.ChordsDJList4.SelectedIndex = "-1") Then
                    CreatePic5.ChordsDJList4.SelectedIndex = "0"
                End If
                LeftSideQty.Text = CreatePic5.ChordsDJList4.Items.Count
                ' Unchecking lets the same button be clicked again.
                LeftSideSelections.Checked = False

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills CreatePic5.ChordsDJList2 with the chosen paths, selects the first and shows the count
    ''' in RightSideQty.
    ''' </summary>
    Private Sub RightSideSelectionsI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightSideSelectionsI.Click
        Try
            OpenFileDialog1.Multiselect = True
            If (OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                CreatePic5.ChordsDJList2.Items.Clear()
                For Each s As String In OpenFileDialog1.FileNames
                    CreatePic5.ChordsDJList2.Items.Add(s)
                Next
                If (CreatePic5.ChordsDJList2.SelectedIndex = "-1") Then
                    CreatePic5.ChordsDJList2.SelectedIndex = "0"
                End If
                RightSideQty.Text = CreatePic5.ChordsDJList2.Items.Count
                RightSideSelectionsI.Checked = False

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills CreatePic5.ChordsDJList3 with the chosen paths, selects the first and shows the count
    ''' in BottomRightQty.
    ''' </summary>
    Private Sub RightSideSelectionsII_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightSideSelectionsII.Click
        Try
            OpenFileDialog1.Multiselect = True
            If (OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel) Then
                OpenFileDialog1.Reset()
                Exit Sub
            Else
                CreatePic5.ChordsDJList3.Items.Clear()
                For Each s As String In OpenFileDialog1.FileNames
                    CreatePic5.ChordsDJList3.Items.Add(s)
                Next
                If (CreatePic5.ChordsDJList3.SelectedIndex = "-1") Then
                    CreatePic5.ChordsDJList3.SelectedIndex = "0"
                End If
                BottomRightQty.Text = CreatePic5.ChordsDJList3.Items.Count
                RightSideSelectionsII.Checked = False

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Puts CreatePic5 back into one layout. SpareTableLayout, MainMenuLayout, TableLayoutPanel6,
    ''' RollingText and cmplayer1 are hidden. WebPreviewDisplay is shown undocked at (5,5), sized
    ''' 795 by 490. cmplayer2, cmplayer3 and cmplayer4 are docked top, bottom and left.
    ''' </summary>
    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreAll.Click
        Try
            ' Dock is cleared before Location and Size are set, because a docked control ignores
            ' its own position and size.
            CreatePic5.SpareTableLayout.Dock = DockStyle.None
            CreatePic5.SpareTableLayout.Location = New Point(5, 5)
            CreatePic5.SpareTableLayout.Size = New Point(52, 490)
            CreatePic5.SpareTableLayout.Visible = False
            CreatePic5.MainMenuLayout.Dock = DockStyle.None
            CreatePic5.MainMenuLayout.Location = New Point(57, 333)
            CreatePic5.MainMenuLayout.Size = New Point(738, 162)
            CreatePic5.MainMenuLayout.Visible = False
            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.WebPreviewDisplay.Location = New Point(5, 5)
            CreatePic5.WebPreviewDisplay.Size = New Size(795, 490)
            CreatePic5.WebPreviewDisplay.Visible = True
            ' These sizes matter for the docking below. Top and Bottom docking stretch the width
            ' but keep the height of 490, and Left docking keeps the width of 792 and stretches
            ' the height.
            CreatePic5.cmplayer1.Location = New Point(5, 5)
            CreatePic5.cmplayer1.Size = New Size(792, 490)
            CreatePic5.cmplayer1.Visible = False
            CreatePic5.cmplayer2.Location = New Point(5, 5)
            CreatePic5.cmplayer2.Size = New Size(792, 490)
            CreatePic5.cmplayer2.Visible = True
            CreatePic5.cmplayer3.Location = New Point(5, 5)
            CreatePic5.cmplayer3.Size = New Size(792, 490)
            CreatePic5.cmplayer3.Visible = True
            CreatePic5.cmplayer4.Location = New Point(5, 5)
            CreatePic5.cmplayer4.Size = New Size(792, 490)
            CreatePic5.cmplayer4.Visible = True
            CreatePic5.TableLayoutPanel6.Visible = False
            CreatePic5.RollingText.Visible = False
            ' Dock is applied after the sizes above, so each panel keeps the dimension its dock
            ' side does not stretch.
            CreatePic5.cmplayer1.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = False
            CreatePic5.cmplayer2.Dock = DockStyle.Top
            CreatePic5.cmplayer2.Visible = True
            CreatePic5.cmplayer3.Dock = DockStyle.Bottom
            CreatePic5.cmplayer3.Visible = True
            CreatePic5.cmplayer4.Dock = DockStyle.Left
            CreatePic5.cmplayer4.Visible = True
            RestoreAll.Checked = False


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Docks cmplayer2 to the top and shows it, the same step RestoreAll takes, without touching
    ''' the other panels. Unchecking lets the button be clicked again.
    ''' </summary>
    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        Try
            CreatePic5.cmplayer2.Dock = DockStyle.Top
            CreatePic5.cmplayer2.Visible = True
            RadioButton2.Checked = False

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Docks cmplayer3 to the bottom and shows it, leaving the other panels as they are.
    ''' </summary>
    Private Sub RadioButton8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.Click
        Try
            CreatePic5.cmplayer3.Dock = DockStyle.Bottom
            CreatePic5.cmplayer3.Visible = True
            RadioButton8.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Docks cmplayer4 to the left and shows it. Unchecking the button keeps it usable as a
    ''' repeatable push button.
    ''' </summary>
    Private Sub RadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.Click
        Try
            CreatePic5.cmplayer4.Dock = DockStyle.Left
            CreatePic5.cmplayer4.Visible = True
            RadioButton7.Checked = False
        Catch ex As Exception

        End Try
    End Sub
End Class
