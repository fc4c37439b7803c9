' Finds image files and remote text lines for list boxes, and picks random items in picture and
' music lists. ReturnTextFromURLClicWorld reads a web text file into PlayerControl.SenderListBox,
' then copies that box's items into many other PlayerControl list boxes. GetPictures searches
' several folders for images, adds each path to five boxes on this form, shows the counts and
' selects a random item in each box. MusicSelectionReset picks a random track in three lists,
' gives each track to its player with a volume from frmMain, and starts one timer per player.
' Option Compare Text makes string comparisons here ignore case.
Option Compare Text
Option Explicit On
Option Infer Off

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields belong to CreatePic5, while the copy step below fills the like-named list boxes
    ''' on PlayerControl, not these.
    ''' </summary>
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox13 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox14 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox15 As System.Windows.Forms.ListBox

#Region "Get Picture List from CM Website"

    ''' <summary>
    ''' Reads the remote text file and adds its lines
    ''' to the list boxes of the player control form
    ''' </summary>
    Public Function ReturnTextFromURLClicWorld _
    (ByVal url As String,
    Optional ByVal skipBlankLines As Boolean = False) As List(Of String)

        ' Nothing is added to this list, so callers get an empty list when every step succeeds and
        ' Nothing when any step throws; the text itself reaches callers only through the list
        ' boxes.
        Dim UrlList As New List(Of String)

        Try
            ' The response is read line by line until EndOfStream reports the end, and the text
            ' goes straight into PlayerControl.SenderListBox rather than into UrlList.
            Dim request As System.Net.WebRequest = System.Net.WebRequest.Create("https://content.example/ULink/Body/FaceWorld.txt")
            ' GetResponse throws a WebException for failed requests and error statuses, which
            ' jumps to the Catch before any box is touched.
            Using response As System.Net.HttpWebResponse =
                CType(request.GetResponse(), System.Net.HttpWebResponse)
                Using stream As System.IO.Stream = response.GetResponseStream()
                    Using reader As System.IO.StreamReader = New System.IO.StreamReader(stream)
                        Do While Not reader.EndOfStream
                            ' Trimming comes before the blank test, so with skipBlankLines a line
                            ' of only spaces, such as "   ", becomes "" and is dropped.
                            Dim line As String = reader.ReadLine().Trim()
                            If skipBlankLines = True Then
                                If line <> "" Then
                                    PlayerControl.SenderListBox.Items.Add(line)
                                End If
                            Else
                                PlayerControl.SenderListBox.Items.Add(line)
                            End If
                        Loop
                    End Using
                End Using
            End Using
            ' Each AddRange copies whatever SenderListBox holds at this moment, so these copies
            ' must run after the read loop has finished; no box here is cleared first.
            PlayerControl.SenderGroupBoxA.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxb.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxc.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxd.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxE.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxF.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxG.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxH.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxi.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxj.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxk.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxl.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxm.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxn.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxo.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxp.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxq.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxr.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.SenderGroupBoxs.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.ListBox6.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.ListBox7.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.ListBox8.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.ListBox9.Items.AddRange(PlayerControl.SenderListBox.Items)

            PlayerControl.ListBox10.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.ListBox11.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.ListBox12.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.ListBox13.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.ListBox14.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.ListBox15.Items.AddRange(PlayerControl.SenderListBox.Items)

            PlayerControl.TransferGroupBox.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.TransferGroupBox2.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.TransferGroupBox3.Items.AddRange(PlayerControl.SenderListBox.Items)


        Catch ex As Exception
            ' If reading fails partway, the lines already read stay in SenderListBox, but none of
            ' the copies below it have been made.
            UrlList = Nothing
        End Try
        Return UrlList
    End Function

#End Region

#Region "Get Pictures"


    ''' <summary>
    ''' Get Pictures
    ''' </summary>
    Public Sub GetPictures()
        Try
            ' GetFiles with SearchAllSubDirectories returns full paths. An exception in any
            ' search, such as a folder that cannot be opened, goes to the outer Catch, which skips
            ' the selections and counts below.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
    (My.Computer.FileSystem.SpecialDirectories.MyPictures,
        FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe",
            "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                TransitionList.Items.Add(foundFile)
                ListBox31.Items.Add(foundFile)
                ListBox32.Items.Add(foundFile)
                ListBox33.Items.Add(foundFile)
                ListBox34.Items.Add(foundFile)
            Next

            ' The music folder and the desktop are searched with the same image patterns, so only
            ' files matching those patterns are listed from them.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
    (My.Computer.FileSystem.SpecialDirectories.MyMusic,
        FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe",
            "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                TransitionList.Items.Add(foundFile)
                ListBox31.Items.Add(foundFile)
                ListBox32.Items.Add(foundFile)
                ListBox33.Items.Add(foundFile)
                ListBox34.Items.Add(foundFile)
            Next
            For Each foundFile As String In My.Computer.FileSystem.GetFiles _
   (My.Computer.FileSystem.SpecialDirectories.Desktop,
       FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe",
           "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")

                TransitionList.Items.Add(foundFile)
                ListBox31.Items.Add(foundFile)
                ListBox32.Items.Add(foundFile)
                ListBox33.Items.Add(foundFile)
                ListBox34.Items.Add(foundFile)
            Next
            ' The existence check is needed because GetFiles throws for a missing folder, which
            ' would end the method through the outer Catch.
            Dim directory As String = "C:\CmPictures"
            If My.Computer.FileSystem.DirectoryExists(directory) Then
                For Each foundFile As String In My.Computer.FileSystem.GetFiles _
              (directory,
                  FileIO.SearchOption.SearchAllSubDirectories, "*.bmp", "*.dib", "*.jpeg", "*.jpg", "*.jpe",
                      "*.tiff", "*.tif", "*.gif", "*.bmp", "*.png")
                    TransitionList.Items.Add(foundFile)
                    ListBox31.Items.Add(foundFile)
                    ListBox32.Items.Add(foundFile)
                    ListBox33.Items.Add(foundFile)
                    ListBox34.Items.Add(foundFile)
                Next
            End If

            ' Option Strict is off, so the string is converted to a number before comparing; -1
            ' means nothing is selected. On an empty box, setting index 0 throws and the outer
            ' Catch skips everything after it.
            If TransitionList.SelectedIndex = "-1"

                TransitionList.SelectedIndex = "0"
            End If
            If ListBox31.SelectedIndex = "-1"
                ListBox31.SelectedIndex = "0"
            End If
            If ListBox32.SelectedIndex = "-1"
                ListBox32.SelectedIndex = "0"
            End If
            If ListBox33.SelectedIndex = "-1"
                ListBox33.SelectedIndex = "0"
            End If
            If ListBox34.SelectedIndex = "-1"
                ListBox34.SelectedIndex = "0"
            End If

            ' These labels show the totals after every search has run, so they count paths added
            ' by earlier calls too.
            PicturesQty.Text = CStr(TransitionList.Items.Count)
            Label14.Text = CStr(ListBox31.Items.Count)
            Label15.Text = CStr(ListBox32.Items.Count)
            Label16.Text = CStr(ListBox33.Items.Count)
            Label17.Text = CStr(ListBox34.Items.Count)


            Dim h As Integer = TransitionList.SelectedIndex
            ' The same Random instance serves all five picks below.
            Dim r As New Random

            Try
                Dim w As Integer
                w = CInt(CStr(TransitionList.Items.Count))
                ' randomnum carries each pick as text, so after this method it shows the value
                ' drawn for ListBox34. Next(1, w + 1) returns 1 to w, so the index is 0 to w - 1.
                ' When w is 0, index 0 does not exist, and the empty Catch leaves the earlier
                ' selection in place.
                randomnum.Text = CStr(r.Next(1, w + 1))

                ' Example: with 10 items, Next(1, 11) might return 7, and temp becomes 6, the
                ' seventh item.
                Dim temp As Integer = CInt(randomnum.Text) - 1
                TransitionList.SelectedIndex = temp

            Catch
            End Try
            ' Each box has its own Try, so a failed pick in one box does not stop the picks for
            ' the boxes after it.
            Try
                Dim w As Integer
                w = CInt(CStr(ListBox31.Items.Count))
                randomnum.Text = CStr(r.Next(1, w + 1))

                Dim temp As Integer = CInt(randomnum.Text) - 1
                ListBox31.SelectedIndex = temp

            Catch
            End Try
            Try
                Dim w As Integer
                w = CInt(CStr(ListBox32.Items.Count))
                randomnum.Text = CStr(r.Next(1, w + 1))

                Dim temp As Integer = CInt(randomnum.Text) - 1
                ListBox32.SelectedIndex = temp

            Catch
            End Try
            Try
                Dim w As Integer
                w = CInt(CStr(ListBox33.Items.Count))
                randomnum.Text = CStr(r.Next(1, w + 1))

                Dim temp As Integer = CInt(randomnum.Text) - 1
                ListBox33.SelectedIndex = temp

            Catch
            End Try
            Try
                Dim w As Integer
                w = CInt(CStr(ListBox34.Items.Count))
                randomnum.Text = CStr(r.Next(1, w + 1))

                Dim temp As Integer = CInt(randomnum.Text) - 1
                ListBox34.SelectedIndex = temp

            Catch
            End Try
        Catch

        End Try
    End Sub
#End Region

#Region " CMPlayer "

    ''' <summary>
    ''' Music Selection Reset
    ''' </summary>
    Public Sub MusicSelectionReset()
        Try
            Dim h As Integer = ChordsDJList2.SelectedIndex
            ' ChordsDJList3 and ChordsDJList4 each get their own Random below, while randomnum is
            ' reused and ends up holding the last pick.
            Dim r As New Random

            Try
                Dim w As Integer
                w = CInt(CStr(ChordsDJList2.Items.Count))
                ' The same bounds apply as in GetPictures: any item can be drawn, and with none the
                ' selection is left as it was.
                randomnum.Text = CStr(r.Next(1, w + 1))

                Dim temp As Integer = CInt(randomnum.Text) - 1
                ChordsDJList2.SelectedIndex = temp

            Catch
            End Try
            ' Volume and URL are set before the timer is enabled, so the timer starts only after
            ' this player has its track. If the list is empty, the pick above fails quietly and
            ' SelectedItem gives whatever the selection already was.
            cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
            cmplayer2.URL = CStr(ChordsDJList2.SelectedItem)
            ' Timer14 and Timer15 follow the same order below for their own players.
            Timer12.Enabled = True

            h = ChordsDJList3.SelectedIndex
            Dim rs As New Random

            Try
                Dim w As Integer
                w = CInt(CStr(ChordsDJList3.Items.Count))
                randomnum.Text = CStr(rs.Next(1, w + 1))

                Dim temp As Integer = CInt(randomnum.Text) - 1
                ChordsDJList3.SelectedIndex = temp

            Catch
            End Try
            ' The volume for each player comes from its own track bar on frmMain.
            cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value

            cmplayer3.URL = CStr(ChordsDJList3.SelectedItem)
            Timer14.Enabled = True

            h = ChordsDJList4.SelectedIndex
            Dim rss As New Random

            Try
                Dim w As Integer
                w = CInt(CStr(ChordsDJList4.Items.Count))
                randomnum.Text = CStr(rss.Next(1, w + 1))

                Dim temp As Integer = CInt(randomnum.Text) - 1
                ChordsDJList4.SelectedIndex = temp

            Catch
            End Try
            cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value

            cmplayer4.URL = CStr(ChordsDJList4.SelectedItem)
            Timer15.Enabled = True
        Catch ex As Exception
            ' A failure at any step returns at once, so players later in the sequence keep their
            ' old track and their timers stay as they were.
            Return
        End Try
    End Sub

#End Region

End Class
