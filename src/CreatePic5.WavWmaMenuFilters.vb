Option Compare Text
Imports System.Timers.Timer
Imports System.Runtime.InteropServices
Imports System.Net
Imports System.IO
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the menu entry that fills the five ChordsDJList boxes with every .wav file found. It
    ''' scans the user's Music folder, the Desktop and C:\CmMusic when that folder exists. Then it
    ''' picks a random track in lists 1 to 4 and starts their timers. Lists 2 to 4 are also loaded
    ''' into cmplayer2 to cmplayer4. All of this runs only after the sign-in fields and the
    ''' downloaded permit list agree.
    ''' </summary>
    Private Sub VideosToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideosToolStripMenuItem1.Click
        ' The bare Catch that closes this Try swallows every exception from the whole handler, so
        ' a failed download or file error ends the click with no message.
        Try
            ' The VB Or operator evaluates all three operands. If any of the user name, password
            ' or saved sign-in status is empty, the user only sees the subscription offer and the
            ' method returns before any network check or scan.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim wc2 As New WebClient
                Dim theSubs1 As String = "$0.00"
                ' DownloadString fetches the price text that is shown in the prompt. If the
                ' request fails it throws, and the outer Catch ends the handler silently.
                Dim theSubs2 As String = wc2.DownloadString("https://downloads.example/u/00000000/ClicWorld/ULink/Body/MessageSubscription.txt")

                If theSubs2 = "" Then
                    MsgBox("Please contact us at: http://www.photostudio.example")
                Else
                    ' The same price string appears once in the English half and once in the
                    ' Spanish half. Chr(13) is a carriage return that breaks the lines inside the
                    ' message box.
                    If MessageBox.Show("This feature is available for just a: " + theSubs2.ToString + " subscription plan.]" + Chr(13) + "Would you subscribe now?" + Chr(13) + Chr(13) + "Esta opción está disponible por solo " + theSubs2.ToString + " al mes en un plan de subscripción." + Chr(13) + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Passing a web address to Process.Start hands it to the shell, which
                        ' opens it in the default browser.
                        System.Diagnostics.Process.Start("http://www.photostudio.example")
                    End If
                End If
                Exit Sub
            Else

                Dim remoteClicAuth As New WebClient
                ' Builds the "user:password" key searched for in the permit file. For example,
                ' user "ana" with password "x1" gives "ana:x1".
                Dim fullAuth As String = progressload.User.Text + ":" + progressload.Password.Text
                ' The whole permit file comes back as one string, and the lookup at 44 scans that
                ' text. Each click downloads it again, so nothing is cached between clicks.
                Dim validateUserPermit As String = remoteClicAuth.DownloadString("https://downloads.example/u/00000000/ClicWorld/ULink/Body/usersPermit.txt")
                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                    Dim wc2 As New WebClient
                    Dim theSubs1 As String = "$0.00"
                    Dim theSubs2 As String = wc2.DownloadString("https://downloads.example/u/00000000/ClicWorld/ULink/Body/MessageSubscription.txt")
                    If theSubs2 = "" Then
                        MsgBox("Please contact us at: http://www.photostudio.example")
                    Else
                        If MessageBox.Show("This feature is available for just a: " + theSubs2.ToString + " subscription plan.]" + Chr(13) + "Would you subscribe now?" + Chr(13) + Chr(13) + "Esta opción está disponible por solo " + theSubs2.ToString + " al mes en un plan de subscripción." + Chr(13) + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            System.Diagnostics.Process.Start("http://www.photostudio.example")
                        End If
                    End If
                    Exit Sub
                Else

                    ' String.Contains is a .NET method that compares ordinally and
                    ' case-sensitively. Option Compare Text changes only VB operators such as =,
                    ' so it has no effect on this match.
                    If validateUserPermit.Contains(fullAuth) Then

                        Try
                            ' All five lists are emptied first so that a repeated click rebuilds
                            ' them instead of appending duplicates.
                            ChordsDJList1.Items.Clear()
                            ChordsDJList2.Items.Clear()
                            ChordsDJList3.Items.Clear()
                            ChordsDJList4.Items.Clear()
                            ChordsDJList5.Items.Clear()
                            ' The search is recursive. If any subfolder cannot be read, GetFiles
                            ' throws, control jumps to the Catch at 140, and the lists keep
                            ' whatever was added up to that point.
                            For Each foundFile3 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.wav")
                                ChordsDJList1.Items.Add(foundFile3)
                            Next
                            For Each foundFile4 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.wav")
                                ChordsDJList1.Items.Add(foundFile4)
                            Next
                            ' The fixed folder is optional, and the existence check lets a machine
                            ' without it still get the Music and Desktop results.
                            Dim theFolder2 As String = "C:\CmMusic"
                            If My.Computer.FileSystem.DirectoryExists(theFolder2) Then
                                For Each foundFile2 As String In My.Computer.FileSystem.GetFiles(theFolder2, FileIO.SearchOption.SearchAllSubDirectories, "*.wav")
                                    ChordsDJList1.Items.Add(foundFile2)
                                Next
                            End If
                            ' SelectedIndex is compared with and set from strings that VB converts
                            ' to numbers. When no file was found, setting index 0 on the empty
                            ' list throws, the handler exits at 140, and the count labels keep
                            ' their old text.
                            If ChordsDJList1.SelectedIndex = "-1" Then
                                ChordsDJList1.SelectedIndex = "0"
                            End If
                            ' The count is converted to text for the label beside list 1.
                            PiclistboxLbQty1.Text = ChordsDJList1.Items.Count

                            ' Lists 2 to 5 receive the same path strings in the same order as list
                            ' 1, so one index means the same file in every list.
                            ChordsDJList2.Items.AddRange(ChordsDJList1.Items)
                            ChordsDJList3.Items.AddRange(ChordsDJList1.Items)
                            ChordsDJList4.Items.AddRange(ChordsDJList1.Items)
                            ChordsDJList5.Items.AddRange(ChordsDJList1.Items)
                            If ChordsDJList2.SelectedIndex = "-1" Then
                                ChordsDJList2.SelectedIndex = "0"
                            End If
                            PiclistboxLbQty2.Text = ChordsDJList2.Items.Count
                            If ChordsDJList3.SelectedIndex = "-1" Then
                                ChordsDJList3.SelectedIndex = "0"
                            End If
                            PiclistboxLbQty3.Text = ChordsDJList3.Items.Count
                            If ChordsDJList4.SelectedIndex = "-1" Then
                                ChordsDJList4.SelectedIndex = "0"
                            End If
                            PiclistboxLbQty4.Text = ChordsDJList4.Items.Count
                            If ChordsDJList5.SelectedIndex = "-1" Then
                                ChordsDJList5.SelectedIndex = "0"
                            End If
                            PiclistboxLbQty5.Text = ChordsDJList5.Items.Count

                            ' This block is reached only when list 1 holds files, because an empty
                            ' list has already left through the exception at 64. List 5 is filled
                            ' and counted above but is given no random pick or player here.
                            If ChordsDJList1.Items.Count > 0 Then
                                Dim nowIndex9 As Integer = ChordsDJList1.SelectedIndex
                                Dim r9 As New Random
                                Try
                                    Dim AN3 As Integer = CInt((ChordsDJList1.Items.Count))
                                    ' r9.Next(1, n + 1) returns a number from 1 to n inclusive,
                                    ' and the next line subtracts 1 to get a valid index. With 4
                                    ' files, Next(1, 5) gives 1 to 4, which selects index 0 to 3.
                                    ' The number passes through randomnum.Text, so the last pick
                                    ' stays visible in that control.
                                    randomnum.Text = r9.Next(1, AN3 + 1)
                                    ChordsDJList1.SelectedIndex = CInt((randomnum.Text)) - 1
                                Catch
                                End Try
                                ' List 1 only has its selection and timer set here, and no player
                                ' URL is assigned to it in this handler.
                                Timer8.Enabled = True

                                Dim nowIndex10 As Integer = ChordsDJList2.SelectedIndex
                                ' Reusing the single Random instance makes each list draw the next
                                ' value in one sequence. Several Random objects created in quick
                                ' succession can start from the same time-based seed and give the
                                ' same picks.
                                Dim r10 As Random = r9
                                Try
                                    Dim AN4 As Integer = CInt((ChordsDJList2.Items.Count))
                                    randomnum.Text = r10.Next(1, AN4 + 1)
                                    ChordsDJList2.SelectedIndex = CInt((randomnum.Text)) - 1
                                Catch
                                End Try
                                ' The volume is copied from the matching track bar on frmMain
                                ' before the file is assigned, so the new track is loaded at the
                                ' level that slider shows.
                                cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
                                ' SelectedItem is an Object holding the path string, and it is
                                ' converted late to the player's URL string.
                                cmplayer2.URL = ChordsDJList2.SelectedItem
                                Timer12.Enabled = True

                                Dim nowIndex11 As Integer = ChordsDJList3.SelectedIndex
                                Dim r11 As Random = r9
                                Try
                                    Dim AN5 As Integer = CInt((ChordsDJList3.Items.Count))
                                    randomnum.Text = r11.Next(1, AN5 + 1)
                                    ChordsDJList3.SelectedIndex = CInt((randomnum.Text)) - 1
                                Catch
                                End Try
                                cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
                                cmplayer3.URL = ChordsDJList3.SelectedItem
                                Timer14.Enabled = True

                                Dim nowIndex12 As Integer = ChordsDJList4.SelectedIndex
                                Dim r12 As Random = r9
                                Try
                                    Dim AN6 As Integer = CInt((ChordsDJList4.Items.Count))
                                    randomnum.Text = r12.Next(1, AN6 + 1)
                                    ChordsDJList4.SelectedIndex = CInt((randomnum.Text)) - 1
                                Catch
                                End Try
                                cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
                                cmplayer4.URL = ChordsDJList4.SelectedItem
                                Timer15.Enabled = True

                            End If

                        Catch ex As Exception
                            ' Any failure during scanning, selection or player setup ends the
                            ' handler here. Lists that were already filled are left as they are.
                            Exit Sub
                        End Try

                    Else
                        ' This branch is reached when the fields are filled but the pair is not
                        ' found in the permit text. Yes brings up the progressload form for
                        ' signing in. No falls through to the subscription offer below.
                        If MessageBox.Show("To use this feature you have to Sign in. " + Chr(13) + "Would you like to Sign in now?" + Chr(13) + Chr(13) + "Para utilizar esta opción, debe hacer Sign in." + Chr(13) + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            progressload.Show()
                            ' Restoring the window state matters when the sign-in form was left
                            ' minimised, because Show alone would leave it minimised.
                            progressload.WindowState = FormWindowState.Normal
                        Else
                            Dim wc2 As New WebClient
                            Dim theSubs1 As String = "$0.00"
                            Dim theSubs2 As String = wc2.DownloadString("https://downloads.example/u/00000000/ClicWorld/ULink/Body/MessageSubscription.txt")

                            If theSubs2 = "" Then
                                MsgBox("Please contact us at: http://www.photostudio.example")
                            Else
                                If MessageBox.Show("This feature is available for just a: [" + theSubs2.ToString + " subscription plan. ]" + Chr(13) + "Would you subscribe now?" + Chr(13) + Chr(13) + "Esta opción está disponible por solo [" + theSubs2.ToString + " al mes en un plan de subscripción. ]" + Chr(13) + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                    System.Diagnostics.Process.Start("http://www.photostudio.example")
                                End If
                            End If
                        End If
                    End If

                End If

            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles the .wma menu entry with the same sign-in gate, scan, copy and random-start sequence
    ''' as the .wav handler above. Only the file pattern differs. A change to the flow in one of the
    ''' two handlers has to be repeated in the other to keep the menu entries in step.
    ''' </summary>
    Private Sub WmaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WmaToolStripMenuItem.Click
        ' As in the .wav handler, the bare Catch at the end swallows download, file and player
        ' exceptions without any message.
        Try
            ' The signed-out case needs no network access to the permit list. The user is offered
            ' the subscription, and the method returns at 183.
            If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                Dim wc2 As New WebClient
                Dim theSubs1 As String = "$0.00"
                ' The returned text is inserted into the prompt exactly as it was received. An
                ' empty reply shows the contact message instead of the Yes/No offer.
                Dim theSubs2 As String = wc2.DownloadString("https://downloads.example/u/00000000/ClicWorld/ULink/Body/MessageSubscription.txt")

                If theSubs2 = "" Then
                    MsgBox("Please contact us at: http://www.photostudio.example")
                Else
                    If MessageBox.Show("This feature is available for just a: " + theSubs2.ToString + " subscription plan.]" + Chr(13) + "Would you subscribe now?" + Chr(13) + Chr(13) + "Esta opción está disponible por solo " + theSubs2.ToString + " al mes en un plan de subscripción." + Chr(13) + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        System.Diagnostics.Process.Start("http://www.photostudio.example")
                    End If
                End If
                Exit Sub
            Else

                Dim remoteClicAuth As New WebClient
                ' The key has the form user + ":" + password, for example "ana:x1", and the check
                ' at 203 looks for it anywhere in the downloaded text.
                Dim fullAuth As String = progressload.User.Text + ":" + progressload.Password.Text
                Dim validateUserPermit As String = remoteClicAuth.DownloadString("https://downloads.example/u/00000000/ClicWorld/ULink/Body/usersPermit.txt")
                If progressload.User.Text = "" Or progressload.Password.Text = "" Or My.Settings.SignStatus = "" Then
                    Dim wc2 As New WebClient
                    Dim theSubs1 As String = "$0.00"
                    Dim theSubs2 As String = wc2.DownloadString("https://downloads.example/u/00000000/ClicWorld/ULink/Body/MessageSubscription.txt")
                    If theSubs2 = "" Then
                        MsgBox("Please contact us at: http://www.photostudio.example")
                    Else
                        If MessageBox.Show("This feature is available for just a: " + theSubs2.ToString + " subscription plan.]" + Chr(13) + "Would you subscribe now?" + Chr(13) + Chr(13) + "Esta opción está disponible por solo " + theSubs2.ToString + " al mes en un plan de subscripción." + Chr(13) + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            System.Diagnostics.Process.Start("http://www.photostudio.example")
                        End If
                    End If
                    Exit Sub
                Else

                    ' The match is ordinal and case-sensitive even under Option Compare Text, so
                    ' "Ana:x1" does not match a line containing "ana:x1".
                    If validateUserPermit.Contains(fullAuth) Then

                        Try
                            ' Clearing every list first keeps counts from growing when switching
                            ' between the .wav and .wma entries.
                            ChordsDJList1.Items.Clear()
                            ChordsDJList2.Items.Clear()
                            ChordsDJList3.Items.Clear()
                            ChordsDJList4.Items.Clear()
                            ChordsDJList5.Items.Clear()
                            ' Only .wma files are collected here. An unreadable subfolder throws
                            ' and sends control to the Catch at 299.
                            For Each foundFile3 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.wma")
                                ChordsDJList1.Items.Add(foundFile3)
                            Next
                            For Each foundFile4 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.wma")
                                ChordsDJList1.Items.Add(foundFile4)
                            Next
                            Dim theFolder2 As String = "C:\CmMusic"
                            ' The optional C:\CmMusic folder is searched only when it exists.
                            ' Calling GetFiles on a missing directory would throw and skip the
                            ' random start below.
                            If My.Computer.FileSystem.DirectoryExists(theFolder2) Then
                                For Each foundFile2 As String In My.Computer.FileSystem.GetFiles(theFolder2, FileIO.SearchOption.SearchAllSubDirectories, "*.wma")
                                    ChordsDJList1.Items.Add(foundFile2)
                                Next
                            End If
                            ' On an empty result, setting index 0 throws, so the handler stops
                            ' before the count labels and the players are touched.
                            If ChordsDJList1.SelectedIndex = "-1" Then
                                ChordsDJList1.SelectedIndex = "0"
                            End If
                            PiclistboxLbQty1.Text = ChordsDJList1.Items.Count

                            ' AddRange copies the items of list 1. Lists 2 to 5 hold the same
                            ' paths, so the counts shown at 235 to 247 always equal the count at
                            ' 226.
                            ChordsDJList2.Items.AddRange(ChordsDJList1.Items)
                            ChordsDJList3.Items.AddRange(ChordsDJList1.Items)
                            ChordsDJList4.Items.AddRange(ChordsDJList1.Items)
                            ChordsDJList5.Items.AddRange(ChordsDJList1.Items)
                            If ChordsDJList2.SelectedIndex = "-1" Then
                                ChordsDJList2.SelectedIndex = "0"
                            End If
                            PiclistboxLbQty2.Text = ChordsDJList2.Items.Count
                            If ChordsDJList3.SelectedIndex = "-1" Then
                                ChordsDJList3.SelectedIndex = "0"
                            End If
                            PiclistboxLbQty3.Text = ChordsDJList3.Items.Count
                            If ChordsDJList4.SelectedIndex = "-1" Then
                                ChordsDJList4.SelectedIndex = "0"
                            End If
                            PiclistboxLbQty4.Text = ChordsDJList4.Items.Count
                            If ChordsDJList5.SelectedIndex = "-1" Then
                                ChordsDJList5.SelectedIndex = "0"
                            End If
                            PiclistboxLbQty5.Text = ChordsDJList5.Items.Count

                            ' The branch always holds at least one file by now, because an empty
                            ' list 1 has already thrown at 224.
                            If ChordsDJList1.Items.Count > 0 Then
                                Dim nowIndex9 As Integer = ChordsDJList1.SelectedIndex
                                Dim r9 As New Random
                                Try
                                    Dim AN3 As Integer = CInt((ChordsDJList1.Items.Count))
                                    ' The pick is uniform over all n entries, because the upper
                                    ' bound of Next is exclusive. For 10 files, Next(1, 11)
                                    ' returns 1 to 10, which maps to index 0 to 9.
                                    randomnum.Text = r9.Next(1, AN3 + 1)
                                    ChordsDJList1.SelectedIndex = CInt((randomnum.Text)) - 1
                                Catch
                                End Try
                                ' Timer8 is started for list 1 without assigning a player URL in
                                ' this handler.
                                Timer8.Enabled = True

                                Dim nowIndex10 As Integer = ChordsDJList2.SelectedIndex
                                ' The same Random object continues its sequence for list 2, so the
                                ' four lists get independent draws rather than one repeated value.
                                Dim r10 As Random = r9
                                Try
                                    Dim AN4 As Integer = CInt((ChordsDJList2.Items.Count))
                                    randomnum.Text = r10.Next(1, AN4 + 1)
                                    ChordsDJList2.SelectedIndex = CInt((randomnum.Text)) - 1
                                Catch
                                End Try
                                ' The volume for player 2 is taken from PlayerTrackBar2 on frmMain
                                ' before the URL is set.
                                cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
                                cmplayer2.URL = ChordsDJList2.SelectedItem
                                Timer12.Enabled = True

                                Dim nowIndex11 As Integer = ChordsDJList3.SelectedIndex
                                Dim r11 As Random = r9
                                Try
                                    Dim AN5 As Integer = CInt((ChordsDJList3.Items.Count))
                                    ' The draw for list 3 is written to randomnum.Text again,
                                    ' overwriting the value shown for list 2.
                                    randomnum.Text = r11.Next(1, AN5 + 1)
                                    ChordsDJList3.SelectedIndex = CInt((randomnum.Text)) - 1
                                Catch
                                End Try
                                cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
                                ' cmplayer3 receives the randomly chosen path from list 3. Timer14
                                ' is started right after it.
                                cmplayer3.URL = ChordsDJList3.SelectedItem
                                Timer14.Enabled = True

                                Dim nowIndex12 As Integer = ChordsDJList4.SelectedIndex
                                Dim r12 As Random = r9
                                Try
                                    Dim AN6 As Integer = CInt((ChordsDJList4.Items.Count))
                                    randomnum.Text = r12.Next(1, AN6 + 1)
                                    ChordsDJList4.SelectedIndex = CInt((randomnum.Text)) - 1
                                Catch
                                End Try
                                cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
                                ' cmplayer4 gets list 4's pick after its volume is copied from
                                ' PlayerTrackBar4, and Timer15 is started last.
                                cmplayer4.URL = ChordsDJList4.SelectedItem
                                Timer15.Enabled = True

                            End If

                        Catch ex As Exception
                            ' Any exception in the scan or playback setup ends the handler
                            ' quietly. Lists already filled stay as they are.
                            Exit Sub
                        End Try

                    Else
                        ' A mismatch with the permit text offers sign-in first. Declining it leads
                        ' to the subscription offer.
                        If MessageBox.Show("To use this feature you have to Sign in. " + Chr(13) + "Would you like to Sign in now?" + Chr(13) + Chr(13) + "Para utilizar esta opción, debe hacer Sign in." + Chr(13) + "¿Desea hacer Sign in ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                            progressload.Show()
                            progressload.WindowState = FormWindowState.Normal
                        Else
                            Dim wc2 As New WebClient
                            Dim theSubs1 As String = "$0.00"
                            ' The price is downloaded again on this path, because the earlier
                            ' download happens only in the signed-out branch.
                            Dim theSubs2 As String = wc2.DownloadString("https://downloads.example/u/00000000/ClicWorld/ULink/Body/MessageSubscription.txt")

                            If theSubs2 = "" Then
                                MsgBox("Please contact us at: http://www.photostudio.example")
                            Else
                                If MessageBox.Show("This feature is available for just a: [" + theSubs2.ToString + " subscription plan. ]" + Chr(13) + "Would you subscribe now?" + Chr(13) + Chr(13) + "Esta opción está disponible por solo [" + theSubs2.ToString + " al mes en un plan de subscripción. ]" + Chr(13) + "¿Desea subscribirse ahora?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                                    System.Diagnostics.Process.Start("http://www.photostudio.example")
                                End If
                            End If
                        End If
                    End If

                End If

            End If
        Catch
        End Try
    End Sub

End Class
