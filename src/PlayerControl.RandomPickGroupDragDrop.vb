' Fills a set of list boxes with dropped file paths and, on each timer tick, moves every list's
' selection to a pseudo-random item, then copies the selected text of eight lists into
' RollingText1 to RollingText8 on CreatePic5. The drag handlers for SenderGroupBoxb through
' SenderGroupBoxG accept only file drops, append the paths, refresh the matching count label and
' select the first item when nothing was selected. The tick handler rewrites those same count
' labels before using their text as the upper bound of each draw, so a label always matches its
' list once either path has run. Changing a selection raises SelectedIndexChanged, and the
' handlers here route that to clic(). Every handler swallows its exceptions, so a failure silently
' ends that handler at the failing step.
Partial Public Class PlayerControl
    Inherits Form

    ''' <summary>
    ''' Each block follows one pattern: write Items.Count into a label, draw num from 0 to count-1
    ''' with Random.Next, then select num plus a fixed offset when that is still below count, and
    ''' otherwise select num itself. With 5 items and offset 2, draws 0, 1, 2, 3, 4 select 2, 3, 4,
    ''' 3, 4. When count is at most the offset, every draw selects its own index. Blocks without an
    ''' If use the draw directly.
    ''' </summary>
    Private Sub Timer365_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer365.Tick
        Try
            ' The count is written to the label first because the draw below reads its upper bound
            ' back from this text, which is implicitly converted to Integer.
            PiclistboxLbQty1.Text = CStr(SenderListBox.Items.Count)
            Dim num As Integer
            Dim rnd As New Random
            ' On an empty list Next(0, 0) returns 0, and the If then selects index 0, which does
            ' not exist. The exception goes to the empty Catch, so the remaining lists and the
            ' CreatePic5 copy are skipped for this tick.
            num = rnd.Next(0, (PiclistboxLbQty1.Text))
            If (num + 2 >= CInt(PiclistboxLbQty1.Text)) Then
                ' Assigning SelectedIndex raises SelectedIndexChanged only when the index actually
                ' changes; for this list that handler calls clic().
                SenderListBox.SelectedIndex = (num)
            Else
                SenderListBox.SelectedIndex = (num + 2)
            End If

            PiclistboxLbQtyA.Text = CStr(SenderGroupBoxA.Items.Count)
            Dim numa As Integer
            Dim rnda As New Random
            numa = rnda.Next(0, (PiclistboxLbQtyA.Text))
            ' With offset 4 and 6 items, draws 0 and 1 select 4 and 5, while draws 2 to 5 keep
            ' their own index, so indices 0 and 1 are not reached for that size.
            If (numa + 4 >= CInt(PiclistboxLbQtyA.Text)) Then
                SenderGroupBoxA.SelectedIndex = (numa)
            Else
                SenderGroupBoxA.SelectedIndex = (numa + 4)
            End If

            PiclistboxLbQtyb.Text = CStr(SenderGroupBoxb.Items.Count)
            Dim numb As Integer
            Dim rndb As New Random
            numb = rndb.Next(0, (PiclistboxLbQtyb.Text))
            If (numb + 6 >= CInt(PiclistboxLbQtyb.Text)) Then
                SenderGroupBoxb.SelectedIndex = (numb)
            Else
                SenderGroupBoxb.SelectedIndex = (numb + 6)
            End If

            PiclistboxLbQtyc.Text = CStr(SenderGroupBoxc.Items.Count)
            Dim numc As Integer
            Dim rndc As New Random
            numc = rndc.Next(0, (PiclistboxLbQtyc.Text))
            If (numc + 1 >= CInt(PiclistboxLbQtyc.Text)) Then
                SenderGroupBoxc.SelectedIndex = (numc)
            Else
                SenderGroupBoxc.SelectedIndex = (numc + 1)
            End If

            PiclistboxLbQtyd.Text = CStr(SenderGroupBoxd.Items.Count)
            Dim numd As Integer
            Dim rndd As New Random
            numd = rndd.Next(0, (PiclistboxLbQtyd.Text))
            ' With offset 10, any list of 10 items or fewer always takes the plain draw; only
            ' longer lists are shifted.
            If (numd + 10 >= CInt(PiclistboxLbQtyd.Text)) Then
                SenderGroupBoxd.SelectedIndex = (numd)
            Else
                SenderGroupBoxd.SelectedIndex = (numd + 10)
            End If

            PiclistboxLbQtye.Text = CStr(SenderGroupBoxE.Items.Count)
            Dim nume As Integer
            Dim rnde As New Random
            nume = rnde.Next(0, (PiclistboxLbQtye.Text))
            If (nume + 2 >= CInt(PiclistboxLbQtye.Text)) Then
                SenderGroupBoxE.SelectedIndex = (nume)
            Else
                SenderGroupBoxE.SelectedIndex = (nume + 2)
            End If

            PiclistboxLbQtyf.Text = CStr(SenderGroupBoxF.Items.Count)
            Dim numf As Integer
            Dim rndf As New Random
            numf = rndf.Next(0, (PiclistboxLbQtyf.Text))
            If (numf + 3 >= CInt(PiclistboxLbQtyf.Text)) Then
                SenderGroupBoxF.SelectedIndex = (numf)
            Else
                SenderGroupBoxF.SelectedIndex = (numf + 3)
            End If

            PiclistboxLbQtyg.Text = CStr(SenderGroupBoxG.Items.Count)
            Dim numg As Integer
            Dim rndg As New Random
            numg = rndg.Next(0, (PiclistboxLbQtyg.Text))
            ' No offset here, so every index from 0 to count-1 can be chosen with equal weight.
            SenderGroupBoxG.SelectedIndex = (numg)

            PiclistboxLbQtyh.Text = CStr(SenderGroupBoxH.Items.Count)
            Dim numh As Integer
            Dim rndh As New Random
            numh = rndh.Next(0, (PiclistboxLbQtyh.Text))
            If (numh + 4 >= CInt(PiclistboxLbQtyh.Text)) Then
                SenderGroupBoxH.SelectedIndex = (numh)
            Else
                SenderGroupBoxH.SelectedIndex = (numh + 4)
            End If

            PiclistboxLbQtyi.Text = CStr(SenderGroupBoxi.Items.Count)
            Dim numi As Integer
            Dim rndi As New Random
            numi = rndi.Next(0, (PiclistboxLbQtyi.Text))
            SenderGroupBoxi.SelectedIndex = (numi)

            PiclistboxLbQtyj.Text = CStr(SenderGroupBoxj.Items.Count)
            Dim numj As Integer
            Dim rndj As New Random
            numj = rndj.Next(0, (PiclistboxLbQtyj.Text))
            SenderGroupBoxj.SelectedIndex = (numj)

            PiclistboxLbQtyk.Text = CStr(SenderGroupBoxk.Items.Count)
            Dim numk As Integer
            Dim rndk As New Random
            numk = rndk.Next(0, (PiclistboxLbQtyk.Text))
            If (numk + 7 >= CInt(PiclistboxLbQtyk.Text)) Then
                SenderGroupBoxk.SelectedIndex = (numk)
            Else
                SenderGroupBoxk.SelectedIndex = (numk + 7)
            End If

            PiclistboxLbQtyl.Text = CStr(SenderGroupBoxl.Items.Count)
            Dim numl As Integer
            Dim rndl As New Random
            numl = rndl.Next(0, (PiclistboxLbQtyl.Text))
            SenderGroupBoxl.SelectedIndex = (numl)

            PiclistboxLbQtym.Text = CStr(SenderGroupBoxm.Items.Count)
            Dim numm As Integer
            Dim rndm As New Random
            numm = rndm.Next(0, (PiclistboxLbQtym.Text))
            If (numm + 1 >= CInt(PiclistboxLbQtym.Text)) Then
                SenderGroupBoxm.SelectedIndex = (numm)
            Else
                SenderGroupBoxm.SelectedIndex = (numm + 1)
            End If

            PiclistboxLbQtyn.Text = CStr(SenderGroupBoxn.Items.Count)
            Dim numn As Integer
            Dim rndn As New Random
            numn = rndn.Next(0, (PiclistboxLbQtyn.Text))
            SenderGroupBoxn.SelectedIndex = (numn)

            PiclistboxLbQtyo.Text = CStr(SenderGroupBoxo.Items.Count)
            Dim numo As Integer
            Dim rndo As New Random
            numo = rndo.Next(0, (PiclistboxLbQtyo.Text))
            If (numo + 3 >= CInt(PiclistboxLbQtyo.Text)) Then
                SenderGroupBoxo.SelectedIndex = (numo)
            Else
                SenderGroupBoxo.SelectedIndex = (numo + 3)
            End If

            PiclistboxLbQtyp.Text = CStr(SenderGroupBoxp.Items.Count)
            Dim nump As Integer
            Dim rndp As New Random
            nump = rndp.Next(0, (PiclistboxLbQtyp.Text))
            SenderGroupBoxp.SelectedIndex = (nump)

            PiclistboxLbQtyq.Text = CStr(SenderGroupBoxq.Items.Count)
            Dim numq As Integer
            Dim rndq As New Random
            numq = rndq.Next(0, (PiclistboxLbQtyq.Text))
            SenderGroupBoxq.SelectedIndex = (numq)

            PiclistboxLbQtyr.Text = CStr(SenderGroupBoxr.Items.Count)
            Dim numr As Integer
            Dim rndr As New Random
            numr = rndr.Next(0, (PiclistboxLbQtyr.Text))
            SenderGroupBoxr.SelectedIndex = (numr)

            PiclistboxLbQtys.Text = CStr(SenderGroupBoxs.Items.Count)
            Dim nums As Integer
            Dim rnds As New Random
            nums = rnds.Next(0, (PiclistboxLbQtys.Text))
            If (nums + 5 >= CInt(PiclistboxLbQtys.Text)) Then
                SenderGroupBoxs.SelectedIndex = (nums)
            Else
                SenderGroupBoxs.SelectedIndex = (nums + 5)
            End If

            ' ListBox6 to ListBox15 use offsets 1 to 10 in order, with Label11 to Label20 holding
            ' their counts.
            Label11.Text = CStr(ListBox6.Items.Count)
            Dim num6 As Integer
            Dim rnd6 As New Random
            num6 = rnd6.Next(0, (Label11.Text))
            If (num6 + 1 >= CInt(Label11.Text)) Then
                ListBox6.SelectedIndex = (num6)
            Else
                ListBox6.SelectedIndex = (num6 + 1)
            End If

            Label12.Text = CStr(ListBox7.Items.Count)
            Dim num7 As Integer
            Dim rnd7 As New Random
            num7 = rnd7.Next(0, (Label12.Text))
            If (num7 + 2 >= CInt(Label12.Text)) Then
                ListBox7.SelectedIndex = (num7)
            Else
                ListBox7.SelectedIndex = (num7 + 2)
            End If

            Label13.Text = CStr(ListBox8.Items.Count)
            Dim num8 As Integer
            Dim rnd8 As New Random
            num8 = rnd8.Next(0, (Label13.Text))
            If (num8 + 3 >= CInt(Label13.Text)) Then
                ListBox8.SelectedIndex = (num8)
            Else
                ListBox8.SelectedIndex = (num8 + 3)
            End If

            Label14.Text = CStr(ListBox9.Items.Count)
            Dim num9 As Integer
            Dim rnd9 As New Random
            num9 = rnd9.Next(0, (Label14.Text))
            If (num9 + 4 >= CInt(Label14.Text)) Then
                ListBox9.SelectedIndex = (num9)
            Else
                ListBox9.SelectedIndex = (num9 + 4)
            End If

            Label15.Text = CStr(ListBox10.Items.Count)
            Dim num10 As Integer
            Dim rnd10 As New Random
            num10 = rnd10.Next(0, (Label15.Text))
            If (num10 + 5 >= CInt(Label15.Text)) Then
                ListBox10.SelectedIndex = (num10)
            Else
                ListBox10.SelectedIndex = (num10 + 5)
            End If

            Label16.Text = CStr(ListBox11.Items.Count)
            Dim num11 As Integer
            Dim rnd11 As New Random
            num11 = rnd11.Next(0, (Label16.Text))
            If (num11 + 6 >= CInt(Label16.Text)) Then
                ListBox11.SelectedIndex = (num11)
            Else
                ListBox11.SelectedIndex = (num11 + 6)
            End If

            Label17.Text = CStr(ListBox12.Items.Count)
            Dim num12 As Integer
            Dim rnd12 As New Random
            num12 = rnd12.Next(0, (Label17.Text))
            If (num12 + 7 >= CInt(Label17.Text)) Then
                ListBox12.SelectedIndex = (num12)
            Else
                ListBox12.SelectedIndex = (num12 + 7)
            End If

            Label18.Text = CStr(ListBox13.Items.Count)
            Dim num13 As Integer
            Dim rnd13 As New Random
            num13 = rnd13.Next(0, (Label18.Text))
            If (num13 + 8 >= CInt(Label18.Text)) Then
                ListBox13.SelectedIndex = (num13)
            Else
                ListBox13.SelectedIndex = (num13 + 8)
            End If

            Label19.Text = CStr(ListBox14.Items.Count)
            Dim num14 As Integer
            Dim rnd14 As New Random
            num14 = rnd14.Next(0, (Label19.Text))
            If (num14 + 9 >= CInt(Label19.Text)) Then
                ListBox14.SelectedIndex = (num14)
            Else
                ListBox14.SelectedIndex = (num14 + 9)
            End If

            Label20.Text = CStr(ListBox15.Items.Count)
            Dim num15 As Integer
            Dim rnd15 As New Random
            num15 = rnd15.Next(0, (Label20.Text))
            If (num15 + 10 >= CInt(Label20.Text)) Then
                ListBox15.SelectedIndex = (num15)
            Else
                ListBox15.SelectedIndex = (num15 + 10)
            End If

            ' TransferGroupBox2 and TransferGroupBox3 get a plain pick; TransferGroupBox itself is
            ' not re-picked in this handler, so RollingText1 below shows whatever it already had
            ' selected.
            TransferPiclistboxLbQty2.Text = CStr(TransferGroupBox2.Items.Count)
            Dim numa2 As Integer
            Dim rndA2 As New Random
            numa2 = rndA2.Next(0, (TransferPiclistboxLbQty2.Text))
            TransferGroupBox2.SelectedIndex = (numa2)

            TransferPiclistboxLbQty3.Text = CStr(TransferGroupBox3.Items.Count)
            Dim numa3 As Integer
            Dim rndA3 As New Random
            numa3 = rndA3.Next(0, (TransferPiclistboxLbQty3.Text))
            TransferGroupBox3.SelectedIndex = (numa3)

            ' Only these eight selections are copied. If any of these lists has no selected item,
            ' SelectedItem is Nothing, ToString throws, and the assignments after it are skipped.
            CreatePic5.RollingText1.Text = TransferGroupBox.SelectedItem.ToString()
            CreatePic5.RollingText2.Text = SenderGroupBoxA.SelectedItem.ToString()
            CreatePic5.RollingText3.Text = SenderGroupBoxb.SelectedItem.ToString()
            CreatePic5.RollingText4.Text = SenderGroupBoxc.SelectedItem.ToString()
            CreatePic5.RollingText5.Text = SenderGroupBoxd.SelectedItem.ToString()
            CreatePic5.RollingText6.Text = SenderGroupBoxE.SelectedItem.ToString()
            CreatePic5.RollingText7.Text = SenderGroupBoxF.SelectedItem.ToString()
            CreatePic5.RollingText8.Text = SenderGroupBoxG.SelectedItem.ToString()
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' The dialog result is not checked, so cancelling still assigns FontDialog1.Font, which a
    ''' cancelled dialog leaves unchanged.
    ''' </summary>
    Private Sub SenderListFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenderListFont.Click
        Try
            FontDialog1.ShowDialog()
            SenderListBox.Font = FontDialog1.Font
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Any exception from clic() is discarded, so a selection change made by the timer or by the
    ''' user never surfaces a clic() error.
    ''' </summary>
    Private Sub SenderListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenderListBox.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fires for both user clicks and the timer's random pick on SenderGroupBoxA.
    ''' </summary>
    Private Sub SenderGroupBoxA_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenderGroupBoxA.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Appends each dropped path to the end of the list in the order given; a path already present
    ''' is added again, which gives it more weight in the timer's random pick.
    ''' </summary>
    Private Sub SenderGroupBoxb_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxb.DragDrop
        Try
            ' GetData returns an Object holding the paths; its implicit conversion to String()
            ' depends on Option Strict being off, as do the string-to-number comparisons below.
            Dim fList() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim FilesName As String
            For Each FilesName In fList
                SenderGroupBoxb.Items.Add(FilesName)
            Next
            ' The Integer count is converted to text implicitly, keeping the label equal to
            ' Items.Count between timer ticks.
            PiclistboxLbQtyb.Text = SenderGroupBoxb.Items.Count
            ' The string "-1" is converted to a number for the comparison. Only an unselected list
            ' is moved to index 0, so an existing selection survives the drop; the move raises
            ' SelectedIndexChanged, which calls clic().
            If SenderGroupBoxb.SelectedIndex = "-1" Then
                SenderGroupBoxb.SelectedIndex = "0"
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Signals a drop only for file lists; for any other data the effect stays None, so Windows
    ''' Forms does not raise DragDrop for it.
    ''' </summary>
    Private Sub SenderGroupBoxb_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxb.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs after a drop selects the first item as well as after each timer pick.
    ''' </summary>
    Private Sub SenderGroupBoxb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenderGroupBoxb.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the SenderGroupBoxb drop, feeding SenderGroupBoxc and PiclistboxLbQtyc; the
    ''' timer then picks here with offset 1.
    ''' </summary>
    Private Sub SenderGroupBoxc_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxc.DragDrop
        Try
            Dim fList() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim FilesName As String
            For Each FilesName In fList
                SenderGroupBoxc.Items.Add(FilesName)
            Next
            PiclistboxLbQtyc.Text = SenderGroupBoxc.Items.Count
            ' Index 0 is valid here because at least one path was just added.
            If SenderGroupBoxc.SelectedIndex = "-1" Then
                SenderGroupBoxc.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only file-list data gets a non-None effect.
    ''' </summary>
    Private Sub SenderGroupBoxc_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxc.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Both user selections and timer picks on SenderGroupBoxc reach clic() through here.
    ''' </summary>
    Private Sub SenderGroupBoxc_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenderGroupBoxc.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the SenderGroupBoxb drop, feeding SenderGroupBoxd and PiclistboxLbQtyd; with
    ''' the timer's offset of 10, this list is shifted only once it holds more than 10 paths.
    ''' </summary>
    Private Sub SenderGroupBoxd_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxd.DragDrop
        Try
            Dim fList() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim FilesName As String
            For Each FilesName In fList
                SenderGroupBoxd.Items.Add(FilesName)
            Next
            PiclistboxLbQtyd.Text = SenderGroupBoxd.Items.Count
            If SenderGroupBoxd.SelectedIndex = "-1" Then
                SenderGroupBoxd.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only file-list data gets a non-None effect.
    ''' </summary>
    Private Sub SenderGroupBoxd_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxd.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Selection changes from drops and timer picks both run clic().
    ''' </summary>
    Private Sub SenderGroupBoxd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenderGroupBoxd.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the SenderGroupBoxb drop, feeding SenderGroupBoxE and PiclistboxLbQtye; the
    ''' timer picks here with offset 2.
    ''' </summary>
    Private Sub SenderGroupBoxE_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxE.DragDrop
        Try
            Dim fList() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim FilesName As String
            For Each FilesName In fList
                SenderGroupBoxE.Items.Add(FilesName)
            Next
            PiclistboxLbQtye.Text = SenderGroupBoxE.Items.Count
            If SenderGroupBoxE.SelectedIndex = "-1" Then
                SenderGroupBoxE.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only file-list data gets a non-None effect.
    ''' </summary>
    Private Sub SenderGroupBoxE_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxE.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Selection changes from drops and timer picks both run clic().
    ''' </summary>
    Private Sub SenderGroupBoxE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenderGroupBoxE.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the SenderGroupBoxb drop, feeding SenderGroupBoxF and PiclistboxLbQtyf; the
    ''' timer picks here with offset 3.
    ''' </summary>
    Private Sub SenderGroupBoxF_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxF.DragDrop
        Try
            Dim fList() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim FilesName As String
            For Each FilesName In fList
                SenderGroupBoxF.Items.Add(FilesName)
            Next
            PiclistboxLbQtyf.Text = SenderGroupBoxF.Items.Count
            If SenderGroupBoxF.SelectedIndex = "-1" Then
                SenderGroupBoxF.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only file-list data gets a non-None effect.
    ''' </summary>
    Private Sub SenderGroupBoxF_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxF.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Selection changes from drops and timer picks both run clic().
    ''' </summary>
    Private Sub SenderGroupBoxF_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenderGroupBoxF.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the SenderGroupBoxb drop, feeding SenderGroupBoxG and PiclistboxLbQtyg; the
    ''' timer picks this list without an offset, so each entry, repeats included, has equal weight.
    ''' </summary>
    Private Sub SenderGroupBoxG_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxG.DragDrop
        Try
            Dim fList() As String = e.Data.GetData(DataFormats.FileDrop, True)
            Dim FilesName As String
            For Each FilesName In fList
                SenderGroupBoxG.Items.Add(FilesName)
            Next
            PiclistboxLbQtyg.Text = SenderGroupBoxG.Items.Count
            If SenderGroupBoxG.SelectedIndex = "-1" Then
                SenderGroupBoxG.SelectedIndex = "0"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only file-list data gets a non-None effect.
    ''' </summary>
    Private Sub SenderGroupBoxG_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxG.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Selection changes from drops and timer picks both run clic(); its exceptions are discarded
    ''' like those of the other lists.
    ''' </summary>
    Private Sub SenderGroupBoxG_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SenderGroupBoxG.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

End Class
