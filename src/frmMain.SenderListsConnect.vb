' Spreads the entries of TransferGroupBox into nineteen sender lists, shows the entry count of
' thirty lists in labels, and then selects one random entry in each of those thirty lists. The
' work runs in one fixed order inside uConnect: copy entries, write counts, call webing, pick
' indexes, then copy the picked text of the first eight lists to CreateText1 to CreateText8 and to
' CreatePic5. The picks read their upper bounds back from the count labels, so the labels must be
' written before any pick is made. Every pick draws from the shared ListPicks generator, so the
' thirty picks form one sequence of draws.
Imports WMPLib

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' One generator for every pick: generators built within the same clock tick share their seed,
    ' so lists of the same length would all get the same index.
    Private ReadOnly ListPicks As New System.Random()

    ''' <summary>
    ''' Takes no arguments and returns nothing; all input and output goes through the lists and
    ''' labels on PlayerControl and the text boxes on the CreateText and CreatePic5 forms. Each call
    ''' appends the transfer entries to the sender lists again, because nothing here clears them
    ''' first. For example, two calls with four transfer entries leave eight copies in each sender
    ''' list that started empty. The counts and the random picks are then taken over that larger
    ''' list.
    ''' </summary>
    Public Sub uConnect()

        ' AddRange appends, so each sender list keeps any entries it already held and adds every
        ' TransferGroupBox entry after them, in the same order. TransferGroupBox itself is only
        ' read here and keeps its own entries.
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


        ' Assigning an Integer count to Text stores it as a string, for example "4" for four
        ' entries. The If blocks below compare these strings with 0 and convert them back with
        ' CInt, so each label has to hold a whole-number count by the time the picks run. Each
        ' sender count includes any entries the list held before the AddRange above.
        PlayerControl.TransferPiclistboxLbQty1.Text = PlayerControl.TransferGroupBox.Items.Count
        PlayerControl.PiclistboxLbQtyA.Text = PlayerControl.SenderGroupBoxA.Items.Count
        PlayerControl.PiclistboxLbQtyb.Text = PlayerControl.SenderGroupBoxb.Items.Count
        PlayerControl.PiclistboxLbQtyc.Text = PlayerControl.SenderGroupBoxc.Items.Count
        PlayerControl.PiclistboxLbQtyd.Text = PlayerControl.SenderGroupBoxd.Items.Count
        PlayerControl.PiclistboxLbQtye.Text = PlayerControl.SenderGroupBoxE.Items.Count
        PlayerControl.PiclistboxLbQtyf.Text = PlayerControl.SenderGroupBoxF.Items.Count
        PlayerControl.PiclistboxLbQtyg.Text = PlayerControl.SenderGroupBoxG.Items.Count
        PlayerControl.PiclistboxLbQtyh.Text = PlayerControl.SenderGroupBoxH.Items.Count
        PlayerControl.PiclistboxLbQtyi.Text = PlayerControl.SenderGroupBoxi.Items.Count
        PlayerControl.PiclistboxLbQtyj.Text = PlayerControl.SenderGroupBoxj.Items.Count
        PlayerControl.PiclistboxLbQtyk.Text = PlayerControl.SenderGroupBoxk.Items.Count
        PlayerControl.PiclistboxLbQtyl.Text = PlayerControl.SenderGroupBoxl.Items.Count
        PlayerControl.PiclistboxLbQtym.Text = PlayerControl.SenderGroupBoxm.Items.Count
        PlayerControl.PiclistboxLbQtyn.Text = PlayerControl.SenderGroupBoxn.Items.Count
        PlayerControl.PiclistboxLbQtyo.Text = PlayerControl.SenderGroupBoxo.Items.Count
        PlayerControl.PiclistboxLbQtyp.Text = PlayerControl.SenderGroupBoxp.Items.Count
        PlayerControl.PiclistboxLbQtyq.Text = PlayerControl.SenderGroupBoxq.Items.Count
        PlayerControl.PiclistboxLbQtyr.Text = PlayerControl.SenderGroupBoxr.Items.Count
        PlayerControl.PiclistboxLbQtys.Text = PlayerControl.SenderGroupBoxs.Items.Count


        ' ListBox6 to ListBox15 receive nothing from TransferGroupBox here; their counts are
        ' whatever they already hold. LabelN shows the count of ListBox(N-5), and the picks for
        ' these lists further down rely on that pairing.
        PlayerControl.Label11.Text = PlayerControl.ListBox6.Items.Count
        PlayerControl.Label12.Text = PlayerControl.ListBox7.Items.Count
        PlayerControl.Label13.Text = PlayerControl.ListBox8.Items.Count
        PlayerControl.Label14.Text = PlayerControl.ListBox9.Items.Count
        PlayerControl.Label15.Text = PlayerControl.ListBox10.Items.Count
        PlayerControl.Label16.Text = PlayerControl.ListBox11.Items.Count
        PlayerControl.Label17.Text = PlayerControl.ListBox12.Items.Count
        PlayerControl.Label18.Text = PlayerControl.ListBox13.Items.Count
        PlayerControl.Label19.Text = PlayerControl.ListBox14.Items.Count
        PlayerControl.Label20.Text = PlayerControl.ListBox15.Items.Count

        ' The counts above are captured before this call, and the picks below use those captured
        ' label values rather than a fresh count. If webing changes how many entries any of these
        ' lists hold, a maintainer has to recount after it.
        PlayerControl.webing()

        ' With the label holding a string such as "4", the comparison with 0 converts it to a
        ' number first, so the pick branch runs only when the list has at least one entry. The
        ' Else branch covers an empty list, where any index would be out of range.
        If PlayerControl.TransferPiclistboxLbQty1.Text > 0 Then
            ' Generator is a second name for the same ListPicks object, not a new generator, so
            ' each block advances one shared sequence of draws instead of starting a freshly
            ' seeded one.
            Dim Generator As System.Random = ListPicks
            ' Next(0, n) returns a value from 0 up to n minus 1, which is exactly the range of
            ' valid indexes. With four entries the label holds "4", so tmp is 0, 1, 2 or 3. The
            ' upper bound is the label value, so the label and the list must agree in size at this
            ' point.
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.TransferPiclistboxLbQty1.Text))
            PlayerControl.TransferGroupBox.SelectedIndex = tmp
        Else
            ' An index of -1 clears the selection, so SelectedItem is Nothing afterwards.
            ' Assigning SelectedIndex can raise the list's SelectedIndexChanged event, whichever
            ' branch runs.
            PlayerControl.TransferGroupBox.SelectedIndex = -1
        End If

        ' Example: if SenderGroupBoxA held two entries before the call and TransferGroupBox holds
        ' four, the label reads "6" and tmp falls between 0 and 5. The pick can therefore land on
        ' an entry that was already in the list, not only on a copied one.
        If PlayerControl.PiclistboxLbQtyA.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyA.Text))
            PlayerControl.SenderGroupBoxA.SelectedIndex = tmp
        Else

            PlayerControl.SenderGroupBoxA.SelectedIndex = -1

        End If

        ' Same pattern as SenderGroupBoxA: the bound comes from PiclistboxLbQtyb, and the label
        ' suffix letter always matches the list suffix letter.
        If PlayerControl.PiclistboxLbQtyb.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyb.Text))
            PlayerControl.SenderGroupBoxb.SelectedIndex = tmp
        Else

            PlayerControl.SenderGroupBoxb.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyc.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyc.Text))
            PlayerControl.SenderGroupBoxc.SelectedIndex = tmp
        Else

            PlayerControl.SenderGroupBoxc.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyd.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyd.Text))
            PlayerControl.SenderGroupBoxd.SelectedIndex = tmp
        Else

            PlayerControl.SenderGroupBoxd.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtye.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtye.Text))
            PlayerControl.SenderGroupBoxE.SelectedIndex = tmp
        Else

            PlayerControl.SenderGroupBoxE.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyf.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyf.Text))
            PlayerControl.SenderGroupBoxF.SelectedIndex = tmp
        Else

            PlayerControl.SenderGroupBoxF.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyg.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyg.Text))
            PlayerControl.SenderGroupBoxG.SelectedIndex = tmp
        Else

            PlayerControl.SenderGroupBoxG.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyh.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyh.Text))
            PlayerControl.SenderGroupBoxH.SelectedIndex = tmp
        Else

            PlayerControl.SenderGroupBoxH.SelectedIndex = -1

        End If

        ' SenderGroupBoxH to SenderGroupBoxs get a selection like the others, but none of their
        ' picks is read back at the end of this method.
        If PlayerControl.PiclistboxLbQtyi.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyi.Text))
            PlayerControl.SenderGroupBoxi.SelectedIndex = tmp
        Else

            PlayerControl.SenderGroupBoxi.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyj.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyj.Text))
            PlayerControl.SenderGroupBoxj.SelectedIndex = tmp
        Else
            PlayerControl.SenderGroupBoxj.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyk.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyk.Text))
            PlayerControl.SenderGroupBoxk.SelectedIndex = tmp
        Else
            PlayerControl.SenderGroupBoxk.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyl.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyl.Text))
            PlayerControl.SenderGroupBoxl.SelectedIndex = tmp
        Else
            PlayerControl.SenderGroupBoxl.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtym.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtym.Text))
            PlayerControl.SenderGroupBoxm.SelectedIndex = tmp
        Else
            PlayerControl.SenderGroupBoxm.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyn.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyn.Text))
            PlayerControl.SenderGroupBoxn.SelectedIndex = tmp
        Else
            PlayerControl.SenderGroupBoxn.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyo.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyo.Text))
            PlayerControl.SenderGroupBoxo.SelectedIndex = tmp
        Else
            PlayerControl.SenderGroupBoxo.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyp.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyp.Text))
            PlayerControl.SenderGroupBoxp.SelectedIndex = tmp
        Else
            PlayerControl.SenderGroupBoxp.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyq.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyq.Text))
            PlayerControl.SenderGroupBoxq.SelectedIndex = tmp
        Else
            PlayerControl.SenderGroupBoxq.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtyr.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtyr.Text))
            PlayerControl.SenderGroupBoxr.SelectedIndex = tmp
        Else
            PlayerControl.SenderGroupBoxr.SelectedIndex = -1

        End If

        If PlayerControl.PiclistboxLbQtys.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.PiclistboxLbQtys.Text))
            PlayerControl.SenderGroupBoxs.SelectedIndex = tmp
        Else
            PlayerControl.SenderGroupBoxs.SelectedIndex = -1

        End If

        ' From here on the bounds come from Label11 to Label20. Each label pairs with the list
        ' numbered five lower, so Label11 bounds ListBox6 and Label20 bounds ListBox15. These
        ' counts were also taken before the webing call.
        If PlayerControl.Label11.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.Label11.Text))
            PlayerControl.ListBox6.SelectedIndex = tmp
        Else

            PlayerControl.ListBox6.SelectedIndex = -1

        End If

        If PlayerControl.Label12.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.Label12.Text))
            PlayerControl.ListBox7.SelectedIndex = tmp
        Else

            PlayerControl.ListBox7.SelectedIndex = -1

        End If

        If PlayerControl.Label13.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.Label13.Text))
            PlayerControl.ListBox8.SelectedIndex = tmp
        Else

            PlayerControl.ListBox8.SelectedIndex = -1

        End If

        If PlayerControl.Label14.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.Label14.Text))
            PlayerControl.ListBox9.SelectedIndex = tmp
        Else

            PlayerControl.ListBox9.SelectedIndex = -1

        End If

        If PlayerControl.Label15.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.Label15.Text))
            PlayerControl.ListBox10.SelectedIndex = tmp
        Else

            PlayerControl.ListBox10.SelectedIndex = -1

        End If

        If PlayerControl.Label16.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.Label16.Text))
            PlayerControl.ListBox11.SelectedIndex = tmp
        Else

            PlayerControl.ListBox11.SelectedIndex = -1

        End If

        If PlayerControl.Label17.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.Label17.Text))
            PlayerControl.ListBox12.SelectedIndex = tmp
        Else

            PlayerControl.ListBox12.SelectedIndex = -1

        End If

        If PlayerControl.Label18.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.Label18.Text))
            PlayerControl.ListBox13.SelectedIndex = tmp
        Else

            PlayerControl.ListBox13.SelectedIndex = -1

        End If

        If PlayerControl.Label19.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.Label19.Text))
            PlayerControl.ListBox14.SelectedIndex = tmp
        Else

            PlayerControl.ListBox14.SelectedIndex = -1

        End If

        ' This is the last of the thirty picks. Their order fixes which draw from ListPicks each
        ' list receives: TransferGroupBox takes the first draw, then the sender lists in letter
        ' order, then ListBox6 to ListBox15.
        If PlayerControl.Label20.Text > 0 Then
            Dim Generator As System.Random = ListPicks
            Dim tmp As Integer = Generator.Next(0, CInt(PlayerControl.Label20.Text))
            PlayerControl.ListBox15.SelectedIndex = tmp
        Else

            PlayerControl.ListBox15.SelectedIndex = -1

        End If

        ' Only the picks from TransferGroupBox and SenderGroupBoxA to SenderGroupBoxG are sent out
        ' here. CreateTextN receives the entry from the Nth list in that order, so CreateText1
        ' gets TransferGroupBox and CreateText8 gets SenderGroupBoxG. SelectedItem.ToString needs
        ' a selection in the seven sender lists, which the If blocks above set before this point;
        ' an empty TransferGroupBox has none and gives an empty text.
        CreateText1.Text1.Text = CStr(PlayerControl.TransferGroupBox.SelectedItem)
        ' Each sender list is read through its SelectedItem, so the value shown is the entry at
        ' the random index chosen above for that list.
        CreateText2.Text1.Text = PlayerControl.SenderGroupBoxA.SelectedItem.ToString
        CreateText3.Text1.Text = PlayerControl.SenderGroupBoxb.SelectedItem.ToString
        CreateText4.Text1.Text = PlayerControl.SenderGroupBoxc.SelectedItem.ToString
        CreateText5.Text1.Text = PlayerControl.SenderGroupBoxd.SelectedItem.ToString
        CreateText6.Text1.Text = PlayerControl.SenderGroupBoxE.SelectedItem.ToString
        CreateText7.Text1.Text = PlayerControl.SenderGroupBoxF.SelectedItem.ToString
        CreateText8.Text1.Text = PlayerControl.SenderGroupBoxG.SelectedItem.ToString
        ' CreatePic5 gets the same eight lists in the same order as the CreateText forms, with
        ' RollingTextN taking the list that CreateTextN received. The selections are read again
        ' rather than taken from a saved copy.
        CreatePic5.RollingText1.Text = CStr(PlayerControl.TransferGroupBox.SelectedItem)
        CreatePic5.RollingText2.Text = PlayerControl.SenderGroupBoxA.SelectedItem.ToString
        CreatePic5.RollingText3.Text = PlayerControl.SenderGroupBoxb.SelectedItem.ToString
        CreatePic5.RollingText4.Text = PlayerControl.SenderGroupBoxc.SelectedItem.ToString
        CreatePic5.RollingText5.Text = PlayerControl.SenderGroupBoxd.SelectedItem.ToString
        CreatePic5.RollingText6.Text = PlayerControl.SenderGroupBoxE.SelectedItem.ToString
        CreatePic5.RollingText7.Text = PlayerControl.SenderGroupBoxF.SelectedItem.ToString
        CreatePic5.RollingText8.Text = PlayerControl.SenderGroupBoxG.SelectedItem.ToString

    End Sub


End Class
