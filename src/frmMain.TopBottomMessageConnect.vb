' Each method shows a list control's item count in a label, then reads that label's text back as
' the bound for choosing a random item to select. One method serves TransferGroupBox3, the other
' TransferGroupBox2. An empty Catch silently ends either method on any error.
Imports System.Xml.XPath

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub BottomMessageConnect()
        Try
            PlayerControl.TransferPiclistboxLbQty3.Text = PlayerControl.TransferGroupBox3.Items.Count
            If PlayerControl.TransferPiclistboxLbQty3.Text > 0 Then
                Dim mysearch As Integer
                Dim r As New Random
                ' The upper bound of Random.Next is exclusive, so a count of 3 gives index 0, 1 or
                ' 2.
                mysearch = r.Next(0, PlayerControl.TransferPiclistboxLbQty3.Text)
                PlayerControl.TransferGroupBox3.SelectedIndex = mysearch
            Else
                ' With no items, index 0 has no entry, so any error from this assignment ends in
                ' the empty Catch.
                PlayerControl.TransferGroupBox3.SelectedIndex = 0
            End If

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Same steps as BottomMessageConnect, applied to TransferGroupBox2 and its count label.
    ''' </summary>
    Public Sub TopMessageConnect()
        Try
            PlayerControl.TransferPiclistboxLbQty2.Text = PlayerControl.TransferGroupBox2.Items.Count
            If PlayerControl.TransferPiclistboxLbQty2.Text > 0 Then
                Dim mysearch As Integer
                Dim r As New Random
                mysearch = r.Next(0, PlayerControl.TransferPiclistboxLbQty2.Text)
                PlayerControl.TransferGroupBox2.SelectedIndex = mysearch
            Else
                PlayerControl.TransferGroupBox2.SelectedIndex = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
