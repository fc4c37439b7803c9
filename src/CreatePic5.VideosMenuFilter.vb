Option Compare Text

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gate and scan for the video collage. The user must be signed in and appear in the permit
    ''' file. Video files are then gathered from the Music folder, the Desktop and C:\CmMusic into
    ''' five lists, and players 2 to 4 each start a random pick.
    ''' </summary>
    Private Sub VIDEOSToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles VIDEOSToolStripMenuItem2.Click
        Try

            ' If any of user name, password or sign-in status is empty, the subscription is
            ' offered and the handler leaves without reading the permit file.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim MM As New WebClient
                Dim Subscription As String = "$0.00"
                ' The price text comes from the server and replaces the "$0.00" default. If the
                ' download fails, the exception reaches the outer catch and nothing is shown.
                Subscription = MM.DownloadString("https://content.example/app/Body/MessageSubscription.txt")
                ' An empty reply shows a contact message instead of the price prompt.
                If Subscription = "" Then
                    MsgBox("Please contact us at: http://www.vendor.example")
                Else
                    ' Yes opens the vendor site in the default browser; No just leaves the
                    ' handler.
                    If MessageBox.Show("This feature is available for just a: " + Subscription.ToString + " subscription plan.]" + vbCr + "Would you subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo " + Subscription.ToString + " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Dim webAddress As String = "http://www.vendor.example"
                        Process.Start(webAddress)
                    End If
                End If
                Exit Sub
            End If

            Dim MG As New WebClient
            Dim UserN As String = progressload.User.Text + ":" + progressload.Password.Text
            ' The permit file is downloaded before the check below, and a failed download ends the
            ' handler through the outer catch.
            Dim UsersPermit As String = MG.DownloadString("https://content.example/app/Body/usersPermit.txt")

            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim MM As New WebClient
                Dim Subscription As String = "$0.00"
                Subscription = MM.DownloadString("https://content.example/app/Body/MessageSubscription.txt")
                If Subscription = "" Then
                    MsgBox("Please contact us at: http://www.vendor.example")
                Else
                    If MessageBox.Show("This feature is available for just a: " + Subscription.ToString + " subscription plan.]" + vbCr + "Would you subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo " + Subscription.ToString + " al mes en un plan de subscripción." + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Dim webAddress As String = "http://www.vendor.example"
                        Process.Start(webAddress)
                    End If
                End If
                Exit Sub
            Else
                ' Signed-in users whose user:password pair appears anywhere in the permit text
                ' fall through to the scan; all others are offered sign-in.
                If UsersPermit.Contains(UserN) Then
                Else
                    If MessageBox.Show("To use this feature you have to Sign in. " + vbCr + "Would you like to Sign in now?" + vbCr + vbCr + "Para utilizar esta opción, debe hacer Sign in." + vbCr + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Yes brings up the progressload sign-in form at normal size and leaves;
                        ' No falls back to the subscription prompt.
                        progressload.Show()
                        progressload.WindowState = FormWindowState.Normal
                        Exit Sub
                    Else
                        ' Declining sign-in shows the same subscription prompt as the
                        ' not-signed-in case, with square brackets around the price.
                        Dim MM As New WebClient
                        Dim Subscription As String = "$0.00"
                        Subscription = MM.DownloadString("https://content.example/app/Body/MessageSubscription.txt")
                        If Subscription = "" Then
                            MsgBox("Please contact us at: http://www.vendor.example")
                        Else
                            If MessageBox.Show("This feature is available for just a: [" + Subscription.ToString + " subscription plan. ]" + vbCr + "Would you subscribe now?" + vbCr + vbCr + "Esta opción está disponible por solo [" + Subscription.ToString + " al mes en un plan de subscripción. ]" + vbCr + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                Dim webAddress As String = "http://www.vendor.example"
                                Process.Start(webAddress)
                            End If
                        End If
                        Exit Sub
                    End If
                End If
            End If

            ' The OS name decides the file patterns: names containing "XP" leave out "*.mp4", and
            ' all other names include it. The two branches are otherwise the same.
            If My.Computer.Info.OSFullName.Contains("XP") Then
                Try
                    ' All five lists are cleared first, so a repeat scan replaces earlier results
                    ' instead of adding to them.
                    Me.ChordsDJList1.Items.Clear()
                    Me.ChordsDJList2.Items.Clear()
                    Me.ChordsDJList3.Items.Clear()
                    Me.ChordsDJList4.Items.Clear()
                    Me.ChordsDJList5.Items.Clear()

                    ' GetFiles with several wildcards returns files matching any one of them,
                    ' searching every subfolder.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                            My.Computer.FileSystem.SpecialDirectories.MyMusic,
                            Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories,
                            "*.avi", "*.mpeg", "*.mpeg1", "*.asf", "*.wmv")
                        Me.ChordsDJList1.Items.Add(foundFile)
                    Next

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                            My.Computer.FileSystem.SpecialDirectories.Desktop,
                            Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories,
                            "*.avi", "*.mpeg", "*.mpeg1", "*.asf", "*.wmv")
                        Me.ChordsDJList1.Items.Add(foundFile)
                    Next

                    ' C:\CmMusic is scanned only if it exists, while the Music folder and the
                    ' Desktop are scanned without that check.
                    Dim Directory = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(Directory) Then
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                                Directory,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories,
                                "*.avi", "*.mpeg", "*.mpeg1", "*.asf", "*.wmv")
                            Me.ChordsDJList1.Items.Add(foundFile)
                        Next
                    End If

                    ' With Option Strict off, the string "-1" is compared with the Integer index
                    ' as a number. If no files were found, setting index 0 on an empty list
                    ' throws, and the catch ends the block, so the count labels and players are
                    ' left as they were.
                    If Me.ChordsDJList1.SelectedIndex = "-1" Then
                        Me.ChordsDJList1.SelectedIndex = "0"
                    End If
                    ' The count label shows the total found, e.g. 12.
                    Me.PiclistboxLbQty1.Text = Me.ChordsDJList1.Items.Count
                    ' Lists 2 to 5 get the same items as list 1, in the same order, so every index
                    ' that is valid in list 1 is valid in the others.
                    Me.ChordsDJList2.Items.AddRange(Me.ChordsDJList1.Items)
                    Me.ChordsDJList3.Items.AddRange(Me.ChordsDJList1.Items)
                    Me.ChordsDJList4.Items.AddRange(Me.ChordsDJList1.Items)
                    Me.ChordsDJList5.Items.AddRange(Me.ChordsDJList1.Items)
                    If Me.ChordsDJList2.SelectedIndex = "-1" Then
                        Me.ChordsDJList2.SelectedIndex = "0"
                    End If
                    Me.PiclistboxLbQty2.Text = Me.ChordsDJList2.Items.Count
                    If Me.ChordsDJList3.SelectedIndex = "-1" Then
                        Me.ChordsDJList3.SelectedIndex = "0"
                    End If
                    Me.PiclistboxLbQty3.Text = Me.ChordsDJList3.Items.Count
                    If Me.ChordsDJList4.SelectedIndex = "-1" Then
                        Me.ChordsDJList4.SelectedIndex = "0"
                    End If
                    Me.PiclistboxLbQty4.Text = Me.ChordsDJList4.Items.Count
                    If Me.ChordsDJList5.SelectedIndex = "-1" Then
                        Me.ChordsDJList5.SelectedIndex = "0"
                    End If
                    Me.PiclistboxLbQty5.Text = Me.ChordsDJList5.Items.Count

                    ' Random picks: Next(1, count + 1) gives 1 to count, and subtracting 1 gives
                    ' an index; e.g. 12 files give 1 to 12 and indexes 0 to 11. The number passes
                    ' through the randomnum label as text on its way to the index.
                    If Me.ChordsDJList1.Items.Count > 0 Then
                        Dim defultsOp As Integer = Me.ChordsDJList1.SelectedIndex
                        Dim picRandom As Random = New Random()
                        Try
                            Dim rand As Integer = CInt(CStr(Me.ChordsDJList1.Items.Count))
                            Me.randomnum.Text = picRandom.Next(1, rand + 1)
                            Me.ChordsDJList1.SelectedIndex = CInt(Me.randomnum.Text) - 1
                        Catch
                        End Try
                        ' List 1 gets a pick and starts Timer8, but no player is loaded from it
                        ' here.
                        Me.Timer8.Enabled = True

                        Dim defultsOp2 As Integer = Me.ChordsDJList2.SelectedIndex
                        ' picRandom2 to picRandom4 all refer to the same Random instance, so the
                        ' four picks come from one sequence and may repeat.
                        Dim picRandom2 As Random = picRandom
                        Try
                            Dim rand As Integer = CInt(CStr(Me.ChordsDJList2.Items.Count))
                            Me.randomnum.Text = picRandom2.Next(1, rand + 1)
                            Me.ChordsDJList2.SelectedIndex = CInt(Me.randomnum.Text) - 1
                        Catch
                        End Try

                        ' Each player takes its volume from the matching track bar on frmMain
                        ' before its URL is set to the picked file. Timer12 then starts for player
                        ' 2, Timer14 for player 3 and Timer15 for player 4; list 5 gets no pick
                        ' and no player.
                        Me.cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
                        Me.cmplayer2.URL = Me.ChordsDJList2.SelectedItem
                        Me.Timer12.Enabled = True

                        Dim defultsOp3 As Integer = Me.ChordsDJList3.SelectedIndex
                        Dim picRandom3 As Random = picRandom
                        Try
                            Dim rand As Integer = CInt(CStr(Me.ChordsDJList3.Items.Count))
                            Me.randomnum.Text = picRandom3.Next(1, rand + 1)
                            Me.ChordsDJList3.SelectedIndex = CInt(Me.randomnum.Text) - 1
                        Catch
                        End Try

                        Me.cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
                        Me.cmplayer3.URL = Me.ChordsDJList3.SelectedItem
                        Me.Timer14.Enabled = True

                        Dim defultsOp4 As Integer = Me.ChordsDJList4.SelectedIndex
                        Dim picRandom4 As Random = picRandom
                        Try
                            Dim rand As Integer = CInt(CStr(Me.ChordsDJList4.Items.Count))
                            Me.randomnum.Text = picRandom4.Next(1, rand + 1)
                            Me.ChordsDJList4.SelectedIndex = CInt(Me.randomnum.Text) - 1
                        Catch
                        End Try

                        Me.cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
                        Me.cmplayer4.URL = Me.ChordsDJList4.SelectedItem
                        Me.Timer15.Enabled = True

                    End If
                Catch ex As Exception
                End Try
            Else
                ' Non-XP branch: the same steps, with "*.mp4" added to every scan.
                Try
                    Me.ChordsDJList1.Items.Clear()
                    Me.ChordsDJList2.Items.Clear()
                    Me.ChordsDJList3.Items.Clear()
                    Me.ChordsDJList4.Items.Clear()
                    Me.ChordsDJList5.Items.Clear()

                    ' The pattern list here includes "*.mp4" ahead of the patterns used in the XP
                    ' branch.
                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                            My.Computer.FileSystem.SpecialDirectories.MyMusic,
                            Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories,
                            "*.mp4", "*.avi", "*.mpeg", "*.mpeg1", "*.asf", "*.wmv")
                        Me.ChordsDJList1.Items.Add(foundFile)
                    Next

                    For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                            My.Computer.FileSystem.SpecialDirectories.Desktop,
                            Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories,
                            "*.mp4", "*.avi", "*.mpeg", "*.mpeg1", "*.asf", "*.wmv")
                        Me.ChordsDJList1.Items.Add(foundFile)
                    Next

                    ' As in the XP branch, this folder is scanned only when it exists.
                    Dim Directory = "C:\CmMusic"
                    If My.Computer.FileSystem.DirectoryExists(Directory) Then
                        For Each foundFile As String In My.Computer.FileSystem.GetFiles(
                                Directory,
                                Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories,
                                "*.mp4", "*.avi", "*.mpeg", "*.mpeg1", "*.asf", "*.wmv")
                            Me.ChordsDJList1.Items.Add(foundFile)
                        Next
                    End If

                    ' An empty result throws at this assignment as above, which leaves the labels,
                    ' timers and players untouched.
                    If Me.ChordsDJList1.SelectedIndex = "-1" Then
                        Me.ChordsDJList1.SelectedIndex = "0"
                    End If
                    Me.PiclistboxLbQty1.Text = Me.ChordsDJList1.Items.Count
                    Me.ChordsDJList2.Items.AddRange(Me.ChordsDJList1.Items)
                    Me.ChordsDJList3.Items.AddRange(Me.ChordsDJList1.Items)
                    Me.ChordsDJList4.Items.AddRange(Me.ChordsDJList1.Items)
                    Me.ChordsDJList5.Items.AddRange(Me.ChordsDJList1.Items)
                    If Me.ChordsDJList2.SelectedIndex = "-1" Then
                        Me.ChordsDJList2.SelectedIndex = "0"
                    End If
                    Me.PiclistboxLbQty2.Text = Me.ChordsDJList2.Items.Count
                    If Me.ChordsDJList3.SelectedIndex = "-1" Then
                        Me.ChordsDJList3.SelectedIndex = "0"
                    End If
                    Me.PiclistboxLbQty3.Text = Me.ChordsDJList3.Items.Count
                    If Me.ChordsDJList4.SelectedIndex = "-1" Then
                        Me.ChordsDJList4.SelectedIndex = "0"
                    End If
                    Me.PiclistboxLbQty4.Text = Me.ChordsDJList4.Items.Count
                    If Me.ChordsDJList5.SelectedIndex = "-1" Then
                        Me.ChordsDJList5.SelectedIndex = "0"
                    End If
                    Me.PiclistboxLbQty5.Text = Me.ChordsDJList5.Items.Count

                    ' The random index is drawn the same way as in the XP branch: 1 to count,
                    ' minus 1.
                    If Me.ChordsDJList1.Items.Count > 0 Then
                        Dim defultsOp As Integer = Me.ChordsDJList1.SelectedIndex
                        Dim picRandom As Random = New Random()
                        Try
                            Dim rand As Integer = CInt(CStr(Me.ChordsDJList1.Items.Count))
                            Me.randomnum.Text = picRandom.Next(1, rand + 1)
                            Me.ChordsDJList1.SelectedIndex = CInt(Me.randomnum.Text) - 1
                        Catch
                        End Try
                        Me.Timer8.Enabled = True

                        Dim defultsOp2 As Integer = Me.ChordsDJList2.SelectedIndex
                        Dim picRandom2 As Random = picRandom
                        Try
                            Dim rand As Integer = CInt(CStr(Me.ChordsDJList2.Items.Count))
                            Me.randomnum.Text = picRandom2.Next(1, rand + 1)
                            Me.ChordsDJList2.SelectedIndex = CInt(Me.randomnum.Text) - 1
                        Catch
                        End Try
                        ' As above, the volume is set before the URL, and each player's timer
                        ' starts only after its file is assigned.
                        Me.cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
                        Me.cmplayer2.URL = Me.ChordsDJList2.SelectedItem
                        Me.Timer12.Enabled = True

                        Dim defultsOp3 As Integer = Me.ChordsDJList3.SelectedIndex
                        Dim picRandom3 As Random = picRandom
                        Try
                            Dim rand As Integer = CInt(CStr(Me.ChordsDJList3.Items.Count))
                            Me.randomnum.Text = picRandom3.Next(1, rand + 1)
                            Me.ChordsDJList3.SelectedIndex = CInt(Me.randomnum.Text) - 1
                        Catch
                        End Try

                        Me.cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
                        Me.cmplayer3.URL = Me.ChordsDJList3.SelectedItem
                        Me.Timer14.Enabled = True

                        Dim defultsOp4 As Integer = Me.ChordsDJList4.SelectedIndex
                        Dim picRandom4 As Random = picRandom
                        Try
                            Dim rand As Integer = CInt(CStr(Me.ChordsDJList4.Items.Count))
                            Me.randomnum.Text = picRandom4.Next(1, rand + 1)
                            Me.ChordsDJList4.SelectedIndex = CInt(Me.randomnum.Text) - 1
                        Catch
                        End Try

                        Me.cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
                        Me.cmplayer4.URL = Me.ChordsDJList4.SelectedItem
                        Me.Timer15.Enabled = True
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch
        End Try
    End Sub

End Class
