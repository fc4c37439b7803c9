' Downloads line-based text lists over HTTP into the list controls of the PlayerControl form, and
' shows the selected entries of thirty of those lists as radio-button captions. Each
' ReturnTextFromURL method reads one remote text file line by line into one source list
' (SenderGroupBoxr or SenderGroupBoxs). Each line is trimmed, and blank lines can optionally be
' dropped. Two of those methods then copy the whole source list into the lettered lists A through
' q and into transfer lists. WebCatView1 reads the current selection of each list, so those lists
' must be filled and selected first, and nothing here clears any list, so every call appends.
' Option Compare Text makes the string comparisons in this file case-insensitive.
Option Compare Text
Imports System.Net
Imports System.IO
Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handler methods attach to these buttons through Handles clauses; WebCatView1
    ''' sets their captions from ListBox6 through ListBox15, one list per button in order.
    ''' </summary>
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Fills SenderGroupBoxr from the remote list and then copies it out to the other lists. It
    ''' returns an empty list when the whole read and copy succeed, and Nothing when any step
    ''' throws, so callers must check for Nothing rather than expect lines in the result.
    ''' </summary>
    Private Function ReturnTextFromURL19(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False) As List(Of String)
        Dim textFromUrl As New List(Of String)

        Try

            ' GetResponse below blocks until the server answers. It throws for a failed connection
            ' or an HTTP error status, which sends control to the Catch block before anything is
            ' copied.
            Dim request As WebRequest = WebRequest.Create("https://lists.example/body/FaceWorldWideWeb.txt")

            Using response As HttpWebResponse = request.GetResponse

                Using stream As Stream = response.GetResponseStream

                    Using reader As New StreamReader(stream)

                        ' EndOfStream waits for more data and is True only once the stream has
                        ' ended, so this reads every line, including a last line with no line break.
                        Do While Not reader.EndOfStream

                            ' Trim strips leading and trailing whitespace, so with skipBlankLines
                            ' a line holding only spaces or tabs is also dropped; without it, such
                            ' a line is added as an empty entry.
                            Dim s As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If s <> String.Empty Then

                                    PlayerControl.SenderGroupBoxr.Items.Add(s)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxr.Items.Add(s)

                            End If

                        Loop

                    End Using

                End Using

            End Using
            ' AddRange copies every item now in SenderGroupBoxr, including any left from an
            ' earlier call, because the source list is never cleared. Example: a first call
            ' reading 5 lines gives each target 5 items; on a second call the source holds 10, so
            ' each target gains 10 more and holds 15.
            PlayerControl.SenderGroupBoxA.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxb.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxc.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxd.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxE.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxF.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxG.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxH.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxi.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxj.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxk.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxl.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxm.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxn.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxo.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxp.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            PlayerControl.SenderGroupBoxq.Items.AddRange(PlayerControl.SenderGroupBoxr.Items)
            ' This target takes SenderListBox's items, not the downloaded lines, so its contents
            ' depend on whatever SenderListBox holds at this moment.
            PlayerControl.TransferGroupBox2.Items.AddRange(PlayerControl.SenderListBox.Items)

        Catch ex As Exception

            ' Lines already added before the failure stay in SenderGroupBoxr; only the copies into
            ' the other lists are skipped.
            textFromUrl = Nothing

            ' A single fallback entry keeps the source list from being empty after a failure, but
            ' it is not copied to the lettered lists.
            PlayerControl.SenderGroupBoxr.Items.Add("links.example")

        End Try
        Return textFromUrl
    End Function
    ''' <summary>
    ''' Same read loop as ReturnTextFromURL19, but it fills SenderGroupBoxs and copies nothing
    ''' onward; it returns an empty list on success and Nothing on failure.
    ''' </summary>
    Private Function ReturnTextFromURL20(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False) As List(Of String)
        Dim textFromUrl As New List(Of String)

        Try

            Dim request As WebRequest = WebRequest.Create("https://lists.example/news/NewsSites20.txt")

            Using response As HttpWebResponse = request.GetResponse

                Using stream As Stream = response.GetResponseStream

                    Using reader As New StreamReader(stream)

                        Do While Not reader.EndOfStream

                            Dim s As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If s <> String.Empty Then

                                    PlayerControl.SenderGroupBoxs.Items.Add(s)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxs.Items.Add(s)

                            End If

                        Loop

                    End Using

                End Using

            End Using

        Catch ex As Exception

            textFromUrl = Nothing

            ' The fallback entry is added on every failure, so repeated failing calls add it again
            ' each time.
            PlayerControl.SenderGroupBoxs.Items.Add("cnn.com")

        End Try
        Return textFromUrl
    End Function
    ''' <summary>
    ''' Public counterpart that fills SenderGroupBoxs and then copies it out to the other lists.
    ''' ReturnTextFromURL20 writes to the same list, so running both leaves their lines mixed there,
    ''' and the copies made here include whatever ReturnTextFromURL20 added earlier.
    ''' </summary>
    Public Function ReturnTextFromURL500(ByVal url As String, Optional ByVal skipBlankLines As Boolean = False) As List(Of String)
        Dim textFromUrl As New List(Of String)

        Try

            Dim request As WebRequest = WebRequest.Create("https://lists.example/body/FaceWorldTexts.txt")

            Using response As HttpWebResponse = request.GetResponse

                Using stream As Stream = response.GetResponseStream

                    Using reader As New StreamReader(stream)

                        Do While Not reader.EndOfStream

                            Dim s As String = reader.ReadLine.Trim

                            If skipBlankLines Then

                                If s <> String.Empty Then

                                    PlayerControl.SenderGroupBoxs.Items.Add(s)

                                End If

                            Else

                                PlayerControl.SenderGroupBoxs.Items.Add(s)

                            End If

                        Loop

                    End Using

                End Using

            End Using
            ' Each lettered list A through q receives the full current contents of
            ' SenderGroupBoxs, appended after its existing items.
            PlayerControl.SenderGroupBoxA.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxb.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxc.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxd.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxE.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxF.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxG.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxH.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxi.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxj.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxk.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxl.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxm.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxn.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxo.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxp.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            PlayerControl.SenderGroupBoxq.Items.AddRange(PlayerControl.SenderGroupBoxs.Items)
            ' The three transfer lists each get SenderListBox's items rather than the downloaded
            ' text.
            PlayerControl.TransferGroupBox.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.TransferGroupBox2.Items.AddRange(PlayerControl.SenderListBox.Items)
            PlayerControl.TransferGroupBox3.Items.AddRange(PlayerControl.SenderListBox.Items)
        Catch ex As Exception

            textFromUrl = Nothing

            PlayerControl.SenderGroupBoxs.Items.Add("links.example")

        End Try
        Return textFromUrl
    End Function

    ''' <summary>
    ''' Copies the text of the current selection in thirty lists onto RadioButton1 through
    ''' RadioButton30, pairing buttons and lists in the order written.
    ''' </summary>
    Public Sub WebCatView1()

        ' A list with no selection gives Nothing for SelectedItem, and ToString then throws, so
        ' the empty Catch ends the updates at that point. Example: if SenderGroupBoxc has no
        ' selection, RadioButton1 to RadioButton3 get new text while RadioButton4 to RadioButton30
        ' keep their old captions.
        Try
            RadioButton1.Text = PlayerControl.SenderListBox.SelectedItem.ToString
            RadioButton2.Text = PlayerControl.SenderGroupBoxA.SelectedItem.ToString
            RadioButton3.Text = PlayerControl.SenderGroupBoxb.SelectedItem.ToString
            RadioButton4.Text = PlayerControl.SenderGroupBoxc.SelectedItem.ToString
            RadioButton5.Text = PlayerControl.SenderGroupBoxd.SelectedItem.ToString
            RadioButton6.Text = PlayerControl.SenderGroupBoxE.SelectedItem.ToString
            RadioButton7.Text = PlayerControl.SenderGroupBoxF.SelectedItem.ToString
            RadioButton8.Text = PlayerControl.SenderGroupBoxG.SelectedItem.ToString
            RadioButton9.Text = PlayerControl.SenderGroupBoxH.SelectedItem.ToString
            RadioButton10.Text = PlayerControl.SenderGroupBoxi.SelectedItem.ToString
            RadioButton11.Text = PlayerControl.SenderGroupBoxj.SelectedItem.ToString
            RadioButton12.Text = PlayerControl.SenderGroupBoxk.SelectedItem.ToString
            RadioButton13.Text = PlayerControl.SenderGroupBoxl.SelectedItem.ToString
            RadioButton14.Text = PlayerControl.SenderGroupBoxm.SelectedItem.ToString
            RadioButton15.Text = PlayerControl.SenderGroupBoxn.SelectedItem.ToString
            RadioButton16.Text = PlayerControl.SenderGroupBoxo.SelectedItem.ToString
            RadioButton17.Text = PlayerControl.SenderGroupBoxp.SelectedItem.ToString
            RadioButton18.Text = PlayerControl.SenderGroupBoxq.SelectedItem.ToString
            RadioButton19.Text = PlayerControl.SenderGroupBoxr.SelectedItem.ToString
            RadioButton20.Text = PlayerControl.SenderGroupBoxs.SelectedItem.ToString
            RadioButton21.Text = PlayerControl.ListBox6.SelectedItem.ToString
            RadioButton22.Text = PlayerControl.ListBox7.SelectedItem.ToString
            RadioButton23.Text = PlayerControl.ListBox8.SelectedItem.ToString
            RadioButton24.Text = PlayerControl.ListBox9.SelectedItem.ToString
            RadioButton25.Text = PlayerControl.ListBox10.SelectedItem.ToString
            RadioButton26.Text = PlayerControl.ListBox11.SelectedItem.ToString
            RadioButton27.Text = PlayerControl.ListBox12.SelectedItem.ToString
            RadioButton28.Text = PlayerControl.ListBox13.SelectedItem.ToString
            RadioButton29.Text = PlayerControl.ListBox14.SelectedItem.ToString
            RadioButton30.Text = PlayerControl.ListBox15.SelectedItem.ToString
        Catch ex As Exception

        End Try

    End Sub


End Class
