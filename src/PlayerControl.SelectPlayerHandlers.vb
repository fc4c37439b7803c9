' Handles the player-selection check boxes, sender lists and text frames of the PlayerControl
' form. The theprocessor box and the player boxes set each other's CheckState, so one click can
' re-enter several of these handlers before the states settle. Selection changes in the
' SenderGroupBoxH through SenderGroupBoxs lists all call clic(), and Timer11 selects a random
' TransferGroupBox entry on every tick. Option Compare Text makes string comparisons here
' case-insensitive. Every handler ends in an empty Catch, so a failing step quietly ends that
' handler and skips any steps after it.
Option Compare Text


Partial Public Class PlayerControl
    Inherits System.Windows.Forms.Form

    Private Sub SenderGroupBoxH_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles SenderGroupBoxH.DragOver
        Try
            ' A drag that carries file-drop data gets every effect allowed; for any other data the
            ' effect is left as it is.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch : End Try
    End Sub

    ''' <summary>
    ''' Keeps theprocessor and the player boxes apart: checking it clears all eleven player boxes,
    ''' and clearing it falls back to SelectPlayer1.
    ''' </summary>
    Private Sub theprocessor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles theprocessor.CheckedChanged
        Try
            If theprocessor.CheckState = CheckState.Checked Then
                ' Each assignment that really changes a box raises that box's handler while this
                ' one is still running. The handlers for the last three boxes clear theprocessor
                ' on any change, which re-enters this handler through its Else branch and checks
                ' SelectPlayer1 again partway through the list.
                SelectPlayer1.CheckState = CheckState.Unchecked
                SelectPlayer2.CheckState = CheckState.Unchecked
                SelectPlayer3.CheckState = CheckState.Unchecked
                SelectPlayer4.CheckState = CheckState.Unchecked
                SelectPlayer5.CheckState = CheckState.Unchecked
                SelectPlayer6.CheckState = CheckState.Unchecked
                SelectPlayer7.CheckState = CheckState.Unchecked
                SelectPlayer8.CheckState = CheckState.Unchecked
                SelectCVideoPlayer.CheckState = CheckState.Unchecked
                SelectMainPlayer.CheckState = CheckState.Unchecked
                MonitorMainPlayer.CheckState = CheckState.Unchecked
                ' Put theprocessor back to Checked in case one of those re-entries cleared it.
                theprocessor.CheckState = CheckState.Checked
            Else
                ' Any state other than Checked is forced to Unchecked. This includes
                ' Indeterminate, which also counts as Checked = True.
                theprocessor.CheckState = CheckState.Unchecked
                ' SelectPlayer1 is the fallback target. If theprocessor is on and SelectPlayer3 is
                ' checked, SelectPlayer3's handler clears theprocessor and this line runs, so
                ' SelectPlayer3 and SelectPlayer1 both end up checked.
                SelectPlayer1.CheckState = CheckState.Checked
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ClearSelecFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearSelecFiles.Click
        Try
            ' Clears SenderListBox and the lists A through i in this order. They share one Try, so
            ' an exception from one Clear leaves the lists after it untouched.
            SenderListBox.Items.Clear()
            SenderGroupBoxA.Items.Clear()
            SenderGroupBoxb.Items.Clear()
            SenderGroupBoxc.Items.Clear()
            SenderGroupBoxd.Items.Clear()
            SenderGroupBoxE.Items.Clear()
            SenderGroupBoxF.Items.Clear()
            SenderGroupBoxG.Items.Clear()
            SenderGroupBoxH.Items.Clear()
            SenderGroupBoxi.Items.Clear()
        Catch ex As Exception
        End Try
    End Sub

   
    ''' <summary>
    ''' The eight text frames are shown and stacked at x = 10, starting at y = 15 and 45 pixels apart.
    ''' CreateText8 lands at 15 + 7 * 45 = 330.
    ''' </summary>
    Private Sub AddTransparency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetTextFrames.Click
        Try
            ' Reuses the CallCollageText handler so that all eight frames are shown before they
            ' are moved. This one button therefore both shows and positions them.
            CallCollageText_Click(sender, e)
            CreateText1.Location = New System.Drawing.Point(10, 15)
            CreateText2.Location = New System.Drawing.Point(10, 60)
            CreateText3.Location = New System.Drawing.Point(10, 105)
            CreateText4.Location = New System.Drawing.Point(10, 150)
            CreateText5.Location = New System.Drawing.Point(10, 195)
            CreateText6.Location = New System.Drawing.Point(10, 240)
            CreateText7.Location = New System.Drawing.Point(10, 285)
            CreateText8.Location = New System.Drawing.Point(10, 330)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub addtoSenderList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles addtoSenderList.Click
        Try
            ' An empty box adds nothing. Any other text, even text already in the list, is
            ' appended at the end, so duplicates can build up.
            If LoadPage.Text = "" Then
                Exit Sub
            End If
            SenderListBox.Items.Add(LoadPage.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SelectPlayer1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectPlayer1.CheckedChanged
        Try
            ' Only a change to Checked acts on theprocessor, which in turn runs theprocessor's
            ' Else branch and checks SelectPlayer1.
            If SelectPlayer1.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                ' When the box is already unchecked this assignment changes nothing and raises no
                ' event. It only has an effect when the box has become Indeterminate.
                SelectPlayer1.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SelectPlayer2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectPlayer2.CheckedChanged
        Try
            If SelectPlayer2.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer2.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SelectPlayer3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectPlayer3.CheckedChanged
        Try
            If SelectPlayer3.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer3.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike players 1–3, 7 and 8, this handler is bound to CheckStateChanged. It also fires on
    ''' moves into or out of Indeterminate, and the Else branch turns Indeterminate back into
    ''' Unchecked.
    ''' </summary>
    Private Sub SelectPlayer4_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectPlayer4.CheckStateChanged
        Try
            If SelectPlayer4.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer4.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same CheckStateChanged binding and rule as SelectPlayer4.
    ''' </summary>
    Private Sub SelectPlayer5_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectPlayer5.CheckStateChanged
        Try
            If SelectPlayer5.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer5.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same CheckStateChanged binding and rule as SelectPlayer4.
    ''' </summary>
    Private Sub SelectPlayer6_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectPlayer6.CheckStateChanged
        Try
            If SelectPlayer6.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer6.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SelectPlayer7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectPlayer7.CheckedChanged
        Try
            If SelectPlayer7.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer7.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SelectPlayer8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectPlayer8.CheckedChanged
        Try
            If SelectPlayer8.CheckState = CheckState.Checked Then
                theprocessor.CheckState = CheckState.Unchecked
            Else
                SelectPlayer8.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking, so unchecking this box while theprocessor is on also
    ''' clears theprocessor.
    ''' </summary>
    Private Sub SelectCVideoPlayer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectCVideoPlayer.CheckedChanged
        Try
            theprocessor.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unconditional like SelectCVideoPlayer, so any change to this box turns theprocessor off.
    ''' </summary>
    Private Sub SelectMainPlayer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectMainPlayer.CheckedChanged
        Try
            theprocessor.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unconditional as well, so any change to this box clears theprocessor.
    ''' </summary>
    Private Sub MonitorMainPlayer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MonitorMainPlayer.CheckedChanged
        Try
            theprocessor.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Every list from H through s ends up in the same clic() call with no arguments, so the call
    ''' itself does not say which list changed.
    ''' </summary>
    Private Sub SenderGroupBoxH_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxH.SelectedIndexChanged
        Try
            clic()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxI_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxi.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxj_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxj.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxk_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxk.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxl.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxm_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxm.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxn.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxo.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxp_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxp.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxq_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxq.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxr_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxr.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SenderGroupBoxs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SenderGroupBoxs.SelectedIndexChanged
        Try
            clic()
        Catch ex As Exception
        End Try
    End Sub
  
    Private Sub Timer11_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer11.Tick
        Try
            ' The item count is written into the label as text and read back as the upper bound on
            ' the next line. This relies on implicit String/Integer conversion.
            TransferPiclistboxLbQty1.Text = TransferGroupBox.Items.Count
            Dim theQueqeNum11 As Integer
            ' A new Random is built on every tick rather than kept between ticks.
            Dim TheQueqeNum As New Random
            ' Next's upper bound is exclusive, so with 5 items the result is 0–4 and always a
            ' valid index. With 0 items it returns 0.
            theQueqeNum11 = TheQueqeNum.Next(0, TransferPiclistboxLbQty1.Text)
            ' With an empty list, index 0 is out of range and the exception is swallowed. Picking
            ' the index that is already selected raises no SelectedIndexChanged.
            TransferGroupBox.SelectedIndex = theQueqeNum11
        Catch ec As Exception
        End Try
    End Sub

    ''' <summary>
    ''' "Access Collage with Text" shows the text pop-outs CreateText1-8 with the links picked for them.
    ''' </summary>
    Private Sub CallCollageText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallCollageText.Click
        Try
            ' The frames are shown one by one, so an exception from one leaves the frames after it
            ' hidden.
            CreateText1.Show()
            CreateText2.Show()
            CreateText3.Show()
            CreateText4.Show()
            CreateText5.Show()
            CreateText6.Show()
            CreateText7.Show()
            CreateText8.Show()
        Catch ex As Exception
        End Try
    End Sub
End Class
