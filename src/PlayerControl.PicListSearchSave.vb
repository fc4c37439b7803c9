' Event handlers for a player form that keeps ten parallel lists of media file paths:
' SenderListBox and nine SenderGroupBox lists, each paired with a PiclistboxLbQty label that shows
' its item count. Paths enter the lists by folder search, drag and drop, or an open-file dialog,
' and the first list can be cleared or written to a text file. Writing is split in two:
' savePiclist1 only shows SaveFileDialog1, and its FileOk handler does the writing once a name is
' confirmed. The remaining handlers resize, minimize or close the form, or start Timer365. Most
' handlers swallow exceptions with an empty Catch.
Imports WMPLib
Imports System.ComponentModel
Partial Public Class PlayerControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing here checks for duplicates, so each click appends every match again: a search that
    ''' finds 40 files leaves 80 items in each list after a second click.
    ''' </summary>
    Private Sub SearchSfiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchSfiles.Click

        ' Fixed third search root, tried after the music and desktop folders.
        Dim Directory_Path As String = "C:\CmMusic"
        Try

            ' Every file found is added to all ten lists, so their counts stay equal. The desktop
            ' and fixed folders are searched only when they exist. A missing music folder throws,
            ' which skips the rest of the search and leaves the counts unchanged.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
            (My.Computer.FileSystem.SpecialDirectories.MyMusic, _
            FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                SenderListBox.Items.Add(foundFile)
                SenderGroupBoxA.Items.Add(foundFile)
                SenderGroupBoxb.Items.Add(foundFile)
                SenderGroupBoxc.Items.Add(foundFile)
                SenderGroupBoxd.Items.Add(foundFile)
                SenderGroupBoxE.Items.Add(foundFile)
                SenderGroupBoxF.Items.Add(foundFile)
                SenderGroupBoxG.Items.Add(foundFile)
                SenderGroupBoxH.Items.Add(foundFile)
                SenderGroupBoxi.Items.Add(foundFile)
            Next

            ' GetFiles builds its whole result before the loop runs, so if the desktop search
            ' throws, none of its files are added, the music results stay in the lists, and the
            ' count labels below keep their old values.
            If IO.Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Desktop)) Then
            For Each foundFile2 As String In My.Computer.FileSystem.GetFiles _
            (My.Computer.FileSystem.SpecialDirectories.Desktop, _
            FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                SenderListBox.Items.Add(foundFile2)

                SenderGroupBoxA.Items.Add(foundFile2)
                SenderGroupBoxb.Items.Add(foundFile2)
                SenderGroupBoxc.Items.Add(foundFile2)
                SenderGroupBoxd.Items.Add(foundFile2)
                SenderGroupBoxE.Items.Add(foundFile2)
                SenderGroupBoxF.Items.Add(foundFile2)
                SenderGroupBoxG.Items.Add(foundFile2)
                SenderGroupBoxH.Items.Add(foundFile2)
                SenderGroupBoxi.Items.Add(foundFile2)
            Next
            End If
            ' This fixed folder is searched only when it exists. If it is absent, the music and
            ' desktop results are kept and the counts and selections below are still updated.
            If My.Computer.FileSystem.DirectoryExists(Directory_Path) Then
            For Each foundFileplc As String In My.Computer.FileSystem.GetFiles _
            (Directory_Path, FileIO.SearchOption.SearchAllSubDirectories,
            "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                SenderListBox.Items.Add(foundFileplc)
                SenderGroupBoxA.Items.Add(foundFileplc)
                SenderGroupBoxb.Items.Add(foundFileplc)
                SenderGroupBoxc.Items.Add(foundFileplc)
                SenderGroupBoxd.Items.Add(foundFileplc)
                SenderGroupBoxE.Items.Add(foundFileplc)
                SenderGroupBoxF.Items.Add(foundFileplc)
                SenderGroupBoxG.Items.Add(foundFileplc)
                SenderGroupBoxH.Items.Add(foundFileplc)
                SenderGroupBoxi.Items.Add(foundFileplc)
            Next
            End If

            ' "-1" and "0" are converted to Integer here. Index 0 is set only on a list that has
            ' items, so every count update still runs.
            If SenderListBox.SelectedIndex = "-1" AndAlso SenderListBox.Items.Count > 0 Then SenderListBox.SelectedIndex = "0"
            ' The Integer count is converted to text for the label, so 25 items shows as "25".
            PiclistboxLbQty1.Text = SenderListBox.Items.Count
            If SenderGroupBoxA.SelectedIndex = "-1" AndAlso SenderGroupBoxA.Items.Count > 0 Then SenderGroupBoxA.SelectedIndex = "0"
            PiclistboxLbQtyA.Text = SenderGroupBoxA.Items.Count
            If SenderGroupBoxb.SelectedIndex = "-1" AndAlso SenderGroupBoxb.Items.Count > 0 Then SenderGroupBoxb.SelectedIndex = "0"
            PiclistboxLbQtyb.Text = SenderGroupBoxb.Items.Count
            If SenderGroupBoxc.SelectedIndex = "-1" AndAlso SenderGroupBoxc.Items.Count > 0 Then SenderGroupBoxc.SelectedIndex = "0"
            PiclistboxLbQtyc.Text = SenderGroupBoxc.Items.Count
            If SenderGroupBoxd.SelectedIndex = "-1" AndAlso SenderGroupBoxd.Items.Count > 0 Then SenderGroupBoxd.SelectedIndex = "0"
            PiclistboxLbQtyd.Text = SenderGroupBoxd.Items.Count
            If SenderGroupBoxE.SelectedIndex = "-1" AndAlso SenderGroupBoxE.Items.Count > 0 Then SenderGroupBoxE.SelectedIndex = "0"
            PiclistboxLbQtye.Text = SenderGroupBoxE.Items.Count
            If SenderGroupBoxF.SelectedIndex = "-1" AndAlso SenderGroupBoxF.Items.Count > 0 Then SenderGroupBoxF.SelectedIndex = "0"
            PiclistboxLbQtyf.Text = SenderGroupBoxF.Items.Count
            If SenderGroupBoxG.SelectedIndex = "-1" AndAlso SenderGroupBoxG.Items.Count > 0 Then SenderGroupBoxG.SelectedIndex = "0"
            PiclistboxLbQtyg.Text = SenderGroupBoxG.Items.Count
            If SenderGroupBoxH.SelectedIndex = "-1" AndAlso SenderGroupBoxH.Items.Count > 0 Then SenderGroupBoxH.SelectedIndex = "0"
            PiclistboxLbQtyh.Text = SenderGroupBoxH.Items.Count
            If SenderGroupBoxi.SelectedIndex = "-1" AndAlso SenderGroupBoxi.Items.Count > 0 Then SenderGroupBoxi.SelectedIndex = "0"
            PiclistboxLbQtyi.Text = SenderGroupBoxi.Items.Count
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Closing the form ends every list and setting held on it, since nothing here is saved first.
    ''' </summary>
    Private Sub CollageSenderClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageSenderClose.Click
        Try

            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Expands the form to 874 by 314 and hides this button; ShortenOptions reverses both, so
    ''' GFDown is visible only while the form is at its short height.
    ''' </summary>
    Private Sub GFDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GFDown.Click

        Try
            GFDown.Visible = False
            Me.Size = New System.Drawing.Size(874, 314)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SenderListBox_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderListBox.DragOver
        Try



            ' Only file drops get an effect; for any other data the effect stays at its default,
            ' and DragDrop is not raised.
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each dropped path goes to all ten lists, as the search does, so the ten counts keep moving
    ''' together.
    ''' </summary>
    Private Sub SenderListBox_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderListBox.DragDrop
        Try
            Dim files() As String
            files = e.Data.GetData(DataFormats.FileDrop, True)
            Dim dragFile0 As String
            For Each dragFile0 In files
                SenderListBox.Items.Add(dragFile0)
                SenderGroupBoxA.Items.Add(dragFile0)
                SenderGroupBoxb.Items.Add(dragFile0)
                SenderGroupBoxc.Items.Add(dragFile0)
                SenderGroupBoxd.Items.Add(dragFile0)
                SenderGroupBoxE.Items.Add(dragFile0)
                SenderGroupBoxF.Items.Add(dragFile0)
                SenderGroupBoxG.Items.Add(dragFile0)
                SenderGroupBoxH.Items.Add(dragFile0)
                SenderGroupBoxi.Items.Add(dragFile0)
            Next

            ' Counts are written before any selection is set, so a selection that throws below
            ' cannot leave a label stale.
            PiclistboxLbQty1.Text = SenderListBox.Items.Count
            PiclistboxLbQtyA.Text = SenderGroupBoxA.Items.Count
            PiclistboxLbQtyb.Text = SenderGroupBoxb.Items.Count
            PiclistboxLbQtyc.Text = SenderGroupBoxc.Items.Count
            PiclistboxLbQtyd.Text = SenderGroupBoxd.Items.Count
            PiclistboxLbQtye.Text = SenderGroupBoxE.Items.Count
            PiclistboxLbQtyf.Text = SenderGroupBoxF.Items.Count
            PiclistboxLbQtyg.Text = SenderGroupBoxG.Items.Count
            PiclistboxLbQtyh.Text = SenderGroupBoxH.Items.Count
            PiclistboxLbQtyi.Text = SenderGroupBoxi.Items.Count

            ' No count check here: if every list is still empty, setting index 0 throws, the Catch
            ' ends the handler, and the lists after this one keep no selection.
            If SenderListBox.SelectedIndex = "-1" Then SenderListBox.SelectedIndex = "0"

            If SenderGroupBoxA.SelectedIndex = "-1" Then SenderGroupBoxA.SelectedIndex = "0"
            If SenderGroupBoxb.SelectedIndex = "-1" Then SenderGroupBoxb.SelectedIndex = "0"
            If SenderGroupBoxc.SelectedIndex = "-1" Then SenderGroupBoxc.SelectedIndex = "0"
            If SenderGroupBoxd.SelectedIndex = "-1" Then SenderGroupBoxd.SelectedIndex = "0"

            If SenderGroupBoxE.SelectedIndex = "-1" Then SenderGroupBoxE.SelectedIndex = "0"
            If SenderGroupBoxF.SelectedIndex = "-1" Then SenderGroupBoxF.SelectedIndex = "0"
            If SenderGroupBoxG.SelectedIndex = "-1" Then SenderGroupBoxG.SelectedIndex = "0"
            If SenderGroupBoxH.SelectedIndex = "-1" Then SenderGroupBoxH.SelectedIndex = "0"

            If SenderGroupBoxi.SelectedIndex = "-1" Then SenderGroupBoxi.SelectedIndex = "0"

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The title, filter and multiselect flag are set on each click because a cancel resets the
    ''' shared dialog to its defaults.
    ''' </summary>
    Private Sub PicSeladd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSeladd1.Click
        Try
            OpenFileDialog1.Title = "Clic"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = True
            ' Reset also clears these settings for SavedPicList1, which uses the same dialog
            ' without setting them itself.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            ' Only the first list receives these files, so its count can move ahead of the other
            ' nine: 10 items plus 3 chosen files gives 13 here and 10 in each group list.
            For Each fileName2 As String In OpenFileDialog1.FileNames
                SenderListBox.Items.Add(fileName2)
            Next
            ' A confirmed dialog has returned at least one file, so index 0 exists when it is set.
            If SenderListBox.SelectedIndex = "-1" Then SenderListBox.SelectedIndex = "0"
            PiclistboxLbQty1.Text = SenderListBox.Items.Count
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PicSelSubtr1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicSelSubtr1.Click
        Try
            ' Only the first list is cleared; the nine group lists and their labels keep their
            ' items.
            SenderListBox.Items.Clear()
            PiclistboxLbQty1.Text = SenderListBox.Items.Count
        Catch ex As Exception

        End Try
    End Sub

    Private Sub savePiclist1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savePiclist1.Click
        Try
            ' The dialog result is ignored here; writing happens in SaveFileDialog1_FileOk, which
            ' the dialog raises only when a name is confirmed.
            SaveFileDialog1.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Try
            ' A writer opened with only a path replaces any existing file rather than appending to
            ' it.
            Dim SaveTo As New System.IO.StreamWriter(SaveFileDialog1.FileName)
            For I As Integer = 0 To SenderListBox.Items.Count - 1
                ' Each item is written on its own line, in list order, as its text form.
                SaveTo.WriteLine(SenderListBox.Items(I))
            Next
            ' Close already releases the file, and Dispose after it has no further effect. If a
            ' write throws, the file stays open and the error is shown in a message.
            SaveTo.Close()
            SaveTo.Dispose()
            MsgBox("Saved - Guardado", vbOKOnly)
        Catch ex As Exception
            ' Unlike the other handlers, a failure here is shown to the user, so a bad path or
            ' locked file is reported instead of silently ignored.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Clic")
        End Try
    End Sub

    ''' <summary>
    ''' The dialog keeps whatever title, filter and multiselect flag PicSeladd1 or a cancel last
    ''' left on it.
    ''' </summary>
    Private Sub SavedPicList1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavedPicList1.Click
        Try

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            ' After a confirmed choice, only the selection and count of the first list are
            ' refreshed, from the items it already holds.
            If SenderListBox.SelectedIndex = "-1" AndAlso SenderListBox.Items.Count > 0 Then SenderListBox.SelectedIndex = "0"
            PiclistboxLbQty1.Text = SenderListBox.Items.Count
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shrinks the form to 874 by 57 and shows GFDown, the only button here that restores the
    ''' taller size.
    ''' </summary>
    Private Sub ShortenOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShortenOptions.Click
        Try
            GFDown.Visible = True
            Me.Size = New System.Drawing.Size(874, 57)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MinimizePC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizePC.Click
        Try
            ' Only the window state changes, so restoring the window brings back the same size and
            ' lists.
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The handler is wired to StartSelectionsRoutine, whatever its name says.
    ''' </summary>
    Private Sub MainPicRandomChk_CheckedChanged(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles StartSelectionsRoutine.CheckedChanged

        Try
            If StartSelectionsRoutine.CheckState = CheckState.Checked Then
                Timer365.Start()
            Else
                ' Clearing the box leaves Timer365 in whatever state it already had; nothing here
                ' stops it.
                Return
            End If

        Catch ex As Exception
            ' A failure while reading the check state still starts the timer.
            Timer365.Start()
        End Try


    End Sub

End Class
