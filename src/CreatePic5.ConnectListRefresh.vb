' Refreshes a set of list boxes on PlayerControl, gives each one a random selection, and then
' passes some of those selections to the CreateText forms. Connect first makes three
' ReturnTextFrom calls. It then writes each list's item count into a paired label, reads those
' counts back to pick an index with the shared ListPicks generator, and finally copies the
' selected items of the first eight sender lists into CreateText1 through CreateText8. The steps
' rely on this order: the picks read the label text written just before them, and the copies read
' the selections just made. Any exception inside Connect is caught and dropped, so a failure part
' way through leaves the later lists and text boxes as they were.
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These three labels belong to CreatePic5 itself; Connect writes the same-named labels on
    ''' PlayerControl instead, so nothing in this method changes these fields.
    ''' </summary>
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ' One generator for every pick: generators built within the same clock tick share their seed,
    ' so lists of the same length would all get the same index.
    Private ReadOnly ListPicks As New Random

    ''' <summary>
    ''' Runs four stages in a fixed order: fetch, count, pick, copy. The counts are stored as label
    ''' text, and the pick stage parses that text back with CDbl and CInt, so the labels must be
    ''' filled before any pick. The copy stage reads SelectedItem, so it has to come after the
    ''' picks. The method returns nothing, and a failure is never reported to the caller.
    ''' </summary>
    Public Sub Connect()
        ' This outer handler swallows every exception from the count, pick and copy stages. If one
        ' assignment throws, every statement after it is skipped without notice, so some lists
        ' keep their old selection and some CreateText boxes keep their old text.
        Try

            ' This inner handler covers only the three calls. If the first call throws, the second
            ' and third are skipped, but execution still continues to the counting stage with
            ' whatever items the lists already hold.
            Try
                ReturnTextFromURLClicWorld("https://downloads.example/u/1000/ClicWorld/ULink/Body/FaceWorld.txt", False)
                ReturnTextFromURL500("https://downloads.example/u/1000/ClicWorld/ULink/Body/FaceWorldTexts.txt", False)
                ReturnTextFromURL19("https://downloads.example/u/1000/ClicWorld/ULink/Body/FaceWorldWideWeb.txt", False)

            Catch ex As Exception

            End Try
            ' Items.Count is an Integer, and assigning it to Text turns it into a plain digit
            ' string such as "5". That string parses back exactly through CDbl and CInt later on.
            ' From this point until the pick, the label text is the only place the count is kept,
            ' so editing these labels between the two stages would change the pick range.
            PlayerControl.PiclistboxLbQty1.Text = PlayerControl.SenderListBox.Items.Count()
            PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count()
            PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count()
            PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count()
            PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count()
            PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count()
            PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count()
            PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count()
            PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count()
            PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count()
            PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count()
            PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count()
            PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count()
            PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count()
            PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count()
            PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count()
            PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count()
            PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count()
            PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count()
            PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count()

            ' ListBox6 to ListBox15 report into Label11 to Label20, an offset of five. A
            ' maintainer adding a list has to keep that pairing, because the pick for each list
            ' reads its paired label.
            PlayerControl.Label11.Text = PlayerControl.ListBox6.Items.Count()
            PlayerControl.Label12.Text = PlayerControl.ListBox7.Items.Count()
            PlayerControl.Label13.Text = PlayerControl.ListBox8.Items.Count()
            PlayerControl.Label14.Text = PlayerControl.ListBox9.Items.Count()
            PlayerControl.Label15.Text = PlayerControl.ListBox10.Items.Count()
            PlayerControl.Label16.Text = PlayerControl.ListBox11.Items.Count()
            PlayerControl.Label17.Text = PlayerControl.ListBox12.Items.Count()
            PlayerControl.Label18.Text = PlayerControl.ListBox13.Items.Count()
            PlayerControl.Label19.Text = PlayerControl.ListBox14.Items.Count()
            PlayerControl.Label20.Text = PlayerControl.ListBox15.Items.Count()


            ' Items.Count is never negative, so only a count of zero takes the Else branch, which
            ' leaves the empty list with no selection.
            If CDbl(PlayerControl.PiclistboxLbQty1.Text) > 0 Then
                ' Each block is the same: if the count is above zero, pick an index, otherwise
                ' clear the selection. A mistyped label or list name in one copy would pair a
                ' count with the wrong list.
                Dim y As Integer
                ' rnd is only another name for ListPicks, so every block draws the next value from
                ' one shared sequence. The order of the blocks therefore decides which draw each
                ' list receives.
                Dim rnd As Random = ListPicks
                ' Random.Next(0, n) returns a value from 0 up to n - 1, which is always a valid
                ' index. With a count of 5 the index is 0 to 4; with a count of 1 it is always 0,
                ' so a one-item list always ends up selecting its only item.
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQty1.Text))
                ' Setting SelectedIndex on a ListBox raises its selection-change events, so any
                ' handlers attached on PlayerControl run once per block, in block order.
                PlayerControl.SenderListBox.SelectedIndex = y
            Else
                ' Clearing to -1 also makes SelectedItem Nothing, which matters for the copy stage
                ' at the end of this method.
                PlayerControl.SenderListBox.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyA.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyA.Text))
                PlayerControl.SenderGroupBoxA.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxA.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyb.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyb.Text))
                PlayerControl.SenderGroupBoxb.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxb.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyc.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyc.Text))
                PlayerControl.SenderGroupBoxc.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxc.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyd.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyd.Text))
                PlayerControl.SenderGroupBoxd.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxd.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtye.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtye.Text))
                PlayerControl.SenderGroupBoxE.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxE.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyf.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyf.Text))
                PlayerControl.SenderGroupBoxF.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxF.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyg.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyg.Text))
                PlayerControl.SenderGroupBoxG.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxG.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyh.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyh.Text))
                PlayerControl.SenderGroupBoxH.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxH.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyi.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyi.Text))
                PlayerControl.SenderGroupBoxi.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxi.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyj.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyj.Text))
                PlayerControl.SenderGroupBoxj.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxj.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyk.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyk.Text))
                PlayerControl.SenderGroupBoxk.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxk.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyl.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyl.Text))
                PlayerControl.SenderGroupBoxl.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxl.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtym.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtym.Text))
                PlayerControl.SenderGroupBoxm.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxm.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyn.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyn.Text))
                PlayerControl.SenderGroupBoxn.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxn.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyo.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyo.Text))
                PlayerControl.SenderGroupBoxo.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxo.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyp.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyp.Text))
                PlayerControl.SenderGroupBoxp.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxp.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyq.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyq.Text))
                PlayerControl.SenderGroupBoxq.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxq.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtyr.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtyr.Text))
                PlayerControl.SenderGroupBoxr.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxr.SelectedIndex = -1
            End If
            If CDbl(PlayerControl.PiclistboxLbQtys.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.PiclistboxLbQtys.Text))
                PlayerControl.SenderGroupBoxs.SelectedIndex = y
            Else
                PlayerControl.SenderGroupBoxs.SelectedIndex = -1
            End If


            ' The ten ListBox blocks follow the same pattern as the sender blocks above, with
            ' Label11 to Label20 supplying the counts in the order set when the labels were
            ' filled.
            If CDbl(PlayerControl.Label11.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.Label11.Text))
                PlayerControl.ListBox6.SelectedIndex = y
            Else
                PlayerControl.ListBox6.SelectedIndex = -1
            End If

            If CDbl(PlayerControl.Label12.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.Label12.Text))
                PlayerControl.ListBox7.SelectedIndex = y
            Else
                PlayerControl.ListBox7.SelectedIndex = -1
            End If

            If CDbl(PlayerControl.Label13.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.Label13.Text))
                PlayerControl.ListBox8.SelectedIndex = y
            Else
                PlayerControl.ListBox8.SelectedIndex = -1
            End If

            If CDbl(PlayerControl.Label14.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.Label14.Text))
                PlayerControl.ListBox9.SelectedIndex = y
            Else
                PlayerControl.ListBox9.SelectedIndex = -1
            End If

            If CDbl(PlayerControl.Label15.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.Label15.Text))
                PlayerControl.ListBox10.SelectedIndex = y
            Else
                PlayerControl.ListBox10.SelectedIndex = -1
            End If

            If CDbl(PlayerControl.Label16.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.Label16.Text))
                PlayerControl.ListBox11.SelectedIndex = y
            Else
                PlayerControl.ListBox11.SelectedIndex = -1
            End If

            If CDbl(PlayerControl.Label17.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.Label17.Text))
                PlayerControl.ListBox12.SelectedIndex = y
            Else
                PlayerControl.ListBox12.SelectedIndex = -1
            End If

            If CDbl(PlayerControl.Label18.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.Label18.Text))
                PlayerControl.ListBox13.SelectedIndex = y
            Else
                PlayerControl.ListBox13.SelectedIndex = -1
            End If

            If CDbl(PlayerControl.Label19.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.Label19.Text))
                PlayerControl.ListBox14.SelectedIndex = y
            Else
                PlayerControl.ListBox14.SelectedIndex = -1
            End If

            ' This is the last of the guarded picks. The three transfer lists below use a
            ' different shape, with no Else branch.
            If CDbl(PlayerControl.Label20.Text) > 0 Then
                Dim y As Integer
                Dim rnd As Random = ListPicks
                y = rnd.Next(0, CInt(PlayerControl.Label20.Text))
                PlayerControl.ListBox15.SelectedIndex = y
            Else
                PlayerControl.ListBox15.SelectedIndex = -1
            End If

            ' Unlike the blocks above, the draw happens before the count is checked. When the list
            ' is empty, Random.Next(0, 0) returns 0 instead of throwing, so the draw still uses up
            ' one value from ListPicks.
            PlayerControl.TransferPiclistboxLbQty1.Text = PlayerControl.TransferGroupBox.Items.Count()
            Dim rnd1 As Random = ListPicks
            Dim one1 As Integer = rnd1.Next(0, CInt(PlayerControl.TransferPiclistboxLbQty1.Text))
            ' The guard applies only to the assignment. An empty transfer list keeps whatever
            ' SelectedIndex it already had, rather than being cleared to -1 as the sender lists
            ' are.
            If PlayerControl.TransferGroupBox.Items.Count > 0 Then PlayerControl.TransferGroupBox.SelectedIndex = one1

            ' The second transfer list follows the same steps as the first: count into its label,
            ' draw from the shared generator, then assign only if the list has items.
            PlayerControl.TransferPiclistboxLbQty2.Text = PlayerControl.TransferGroupBox2.Items.Count()
            Dim rnd2 As Random = ListPicks
            Dim one2 As Integer = rnd2.Next(0, CInt(PlayerControl.TransferPiclistboxLbQty2.Text))
            If PlayerControl.TransferGroupBox2.Items.Count > 0 Then PlayerControl.TransferGroupBox2.SelectedIndex = one2

            ' The third transfer list is counted and assigned under the same guard as the first
            ' two, so an empty list is again left unchanged.
            PlayerControl.TransferPiclistboxLbQty3.Text = PlayerControl.TransferGroupBox3.Items.Count()
            Dim rnd3 As New Random
            Dim one3 As Integer = rnd1.Next(0, CInt(PlayerControl.TransferPiclistboxLbQty3.Text))
            If PlayerControl.TransferGroupBox3.Items.Count > 0 Then PlayerControl.TransferGroupBox3.SelectedIndex = one3

            ' Only SenderListBox and SenderGroupBoxA to SenderGroupBoxG are copied out, in that
            ' order, to CreateText1 to CreateText8. The selections made on the other sender lists,
            ' on the ListBox lists and on the transfer lists are not read here.
            CreateText1.Text1.Text = CStr(PlayerControl.SenderListBox.SelectedItem)
            ' For a list that was empty, SelectedItem is Nothing, so CStr gives Nothing and the
            ' text box shows no text. For a list that had items, the box gets the string form of
            ' the randomly chosen item.
            CreateText2.Text1.Text = CStr(PlayerControl.SenderGroupBoxA.SelectedItem)
            CreateText3.Text1.Text = CStr(PlayerControl.SenderGroupBoxb.SelectedItem)
            CreateText4.Text1.Text = CStr(PlayerControl.SenderGroupBoxc.SelectedItem)
            CreateText5.Text1.Text = CStr(PlayerControl.SenderGroupBoxd.SelectedItem)
            CreateText6.Text1.Text = CStr(PlayerControl.SenderGroupBoxE.SelectedItem)
            CreateText7.Text1.Text = CStr(PlayerControl.SenderGroupBoxF.SelectedItem)
            ' This is the last statement inside the outer Try, so an exception on any earlier copy
            ' leaves the remaining CreateText boxes unchanged.
            CreateText8.Text1.Text = CStr(PlayerControl.SenderGroupBoxG.SelectedItem)

        Catch ex As Exception

        End Try

    End Sub

End Class
