' Downloads eighteen plain-text lists of sites over HTTPS and loads each one, line by line, into
' the Items collection of its own control on PlayerControl: the first function fills
' SenderListBox, and the others fill SenderGroupBoxA through SenderGroupBoxq, each from its own
' numbered list file. Every function takes the same path: build a request, read the response
' through a StreamReader, trim each line, optionally drop blank ones, and add the rest straight to
' its control. On any exception the function adds one fallback entry to that same control and
' returns Nothing; otherwise it returns an empty list, because the lines go to the control rather
' than into TextList. The functions share no state apart from those controls, and none clears its
' control first, so calling one twice appends a second copy of its list. Option Compare Text makes
' string comparisons in this file, such as the blank-line test, ignore case.
Option Compare Text

Imports System.Net

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills PlayerControl.SenderListBox from the first list file. The call is synchronous:
    ''' GetResponse and the read loop block the calling thread until the whole file has arrived or
    ''' an exception is thrown, so a slow or unreachable server stalls whichever thread calls it.
    ''' </summary>
    Private Function ReturnTextFromURL(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        ' TextList is only reassigned in the Catch, where it is set to Nothing. After a good read
        ' it comes back empty, so only Nothing versus an empty list tells a caller whether the
        ' download failed.
        Dim TextList As List(Of String) = New List(Of String)

        Try

            ' The request address is fixed here, so every call reads the same file.
            ' HttpWebRequest.Create is the shared WebRequest.Create, which chooses the request
            ' type from the address scheme, and a malformed address would throw here and go to the
            ' Catch.
            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites1.txt")

            ' The three resources are disposed in reverse order (reader, stream, response) when
            ' the block ends or an exception leaves it, so the connection is released even if a
            ' read fails midway. GetResponse throws a WebException for an error status such as
            ' 404, which also goes straight to the Catch.
            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                ' EndOfStream waits for more data and is True only once the stream has ended.
                While Not sr.EndOfStream
                    ' ReadLine drops the CR, LF or CRLF ending, and Trim strips leading and
                    ' trailing whitespace, so "  abc  " is added as "abc". A line holding only
                    ' spaces or tabs becomes empty, which the test below then treats as blank.
                    Dim line As String = sr.ReadLine.Trim

                    ' With skipBlankLines False, the default, an empty line still becomes an empty
                    ' item, so a blank line between two entries shows up as an empty row between
                    ' them. Passing True drops such lines.
                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            ' Items are added one at a time as they are read, not collected first,
                            ' so the control fills up during the download and keeps whatever was
                            ' added if a later read fails.
                            PlayerControl.SenderListBox.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderListBox.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            ' Every exception type lands here: name lookup or connection failure, an HTTP error
            ' status, or a read that breaks partway through. Entries added before the failure are
            ' not removed, so a download cut off after three lines leaves those three lines
            ' followed by the fallback entry.
            TextList = Nothing
            ' The fallback entry gives the control at least one item after a failure. It is added
            ' even when the control already holds entries from an earlier call or from this call's
            ' partial read.
            PlayerControl.SenderListBox.Items.Add("cnn.com")
        End Try

        ' Returns an empty list after a full read and Nothing after any failure, whatever was
        ' added to the control.
        Return TextList
    End Function
    ''' <summary>
    ''' Same steps as the function above, reading the second list file into
    ''' PlayerControl.SenderGroupBoxA. The trimming, blank-line and failure rules described there
    ''' hold here unchanged.
    ''' </summary>
    Private Function ReturnTextFromURL2(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites2.txt")

            ' The HTTP status is not checked in this block, because any status GetResponse returns
            ' without throwing is treated as success and its body is read as the list.
            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            ' Each trimmed, non-empty line becomes one item. Duplicate lines in
                            ' the file are added as duplicate items, since nothing here checks the
                            ' control's existing entries.
                            PlayerControl.SenderGroupBoxA.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxA.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            ' A failure here affects only SenderGroupBoxA. The other functions make their own
            ' requests, so one missing file does not stop the rest from loading.
            TextList = Nothing
            PlayerControl.SenderGroupBoxA.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the third list file into PlayerControl.SenderGroupBoxb, following the same request,
    ''' trim and fallback steps as the first function.
    ''' </summary>
    Private Function ReturnTextFromURL3(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites3.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    ' Trim happens before the blank test, so with skipBlankLines True a
                    ' whitespace-only line is skipped, and with it False that line is added as an
                    ' empty item.
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxb.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxb.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxb.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the fourth list file into PlayerControl.SenderGroupBoxc, with the same steps and the
    ''' same Nothing return on failure.
    ''' </summary>
    Private Function ReturnTextFromURL4(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites4.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxc.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxc.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            ' As in the other functions, the return value after a failure is Nothing rather than
            ' an empty list. Any caller that reads the result must test for Nothing before using
            ' it.
            TextList = Nothing
            PlayerControl.SenderGroupBoxc.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the fifth list file into PlayerControl.SenderGroupBoxd, appending to whatever the
    ''' control already holds.
    ''' </summary>
    Private Function ReturnTextFromURL5(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites5.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                ' EndOfStream is checked before every ReadLine, so an empty response body adds
                ' nothing and the function returns an empty list without adding the fallback
                ' entry.
                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxd.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxd.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxd.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the sixth list file into PlayerControl.SenderGroupBoxE, with the same per-line
    ''' trimming and optional blank skipping.
    ''' </summary>
    Private Function ReturnTextFromURL6(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites6.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxE.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxE.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxE.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the seventh list file into PlayerControl.SenderGroupBoxF. Like the others, it blocks
    ''' its caller until the download ends.
    ''' </summary>
    Private Function ReturnTextFromURL7(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites7.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxF.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxF.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxF.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the eighth list file into PlayerControl.SenderGroupBoxG, following the same steps as
    ''' the first function.
    ''' </summary>
    Private Function ReturnTextFromURL8(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites8.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxG.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxG.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxG.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the ninth list file into PlayerControl.SenderGroupBoxH. A second call appends a second
    ''' copy of the list, because the control is never cleared here.
    ''' </summary>
    Private Function ReturnTextFromURL9(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites9.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxH.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxH.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxH.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the tenth list file into PlayerControl.SenderGroupBoxi, with the same fallback entry
    ''' on any exception.
    ''' </summary>
    Private Function ReturnTextFromURL10(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites10.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxi.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxi.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxi.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the eleventh list file into PlayerControl.SenderGroupBoxj, following the same steps as
    ''' the first function.
    ''' </summary>
    Private Function ReturnTextFromURL11(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites11.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxj.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxj.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxj.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the twelfth list file into PlayerControl.SenderGroupBoxk, line by line, in file order.
    ''' </summary>
    Private Function ReturnTextFromURL12(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites12.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxk.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxk.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxk.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the thirteenth list file into PlayerControl.SenderGroupBoxl, with the same trimming
    ''' and blank-line rules.
    ''' </summary>
    Private Function ReturnTextFromURL13(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites13.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxl.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxl.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxl.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the fourteenth list file into PlayerControl.SenderGroupBoxm, following the same steps
    ''' as the first function.
    ''' </summary>
    Private Function ReturnTextFromURL14(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites14.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxm.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxm.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxm.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the fifteenth list file into PlayerControl.SenderGroupBoxn, appending entries as each
    ''' line arrives.
    ''' </summary>
    Private Function ReturnTextFromURL15(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites15.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxn.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxn.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxn.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the sixteenth list file into PlayerControl.SenderGroupBoxo, with the same Nothing
    ''' return on failure.
    ''' </summary>
    Private Function ReturnTextFromURL16(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites16.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxo.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxo.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            PlayerControl.SenderGroupBoxo.Items.Add("cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the seventeenth list file into PlayerControl.SenderGroupBoxp, following the same steps
    ''' as the first function.
    ''' </summary>
    Private Function ReturnTextFromURL17(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites17.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxp.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxp.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            ' This fallback entry is spelled with a capital C. Option Compare Text affects only
            ' comparisons made in this file, so the item text shown in the control keeps that
            ' casing.
            PlayerControl.SenderGroupBoxp.Items.Add("Cnn.com")
        End Try

        Return TextList
    End Function
    ''' <summary>
    ''' Reads the eighteenth list file into PlayerControl.SenderGroupBoxq, following the same steps
    ''' as the first function.
    ''' </summary>
    Private Function ReturnTextFromURL18(url As String, Optional skipBlankLines As Boolean = False) As List(Of String)
        Dim TextList As List(Of String) = New List(Of String)

        Try

            Dim oRequest As WebRequest = HttpWebRequest.Create("https://newslists.example/NewsSites/ClicNewsSites18.txt")

            Using response As HttpWebResponse = oRequest.GetResponse(),
            stream As IO.Stream = response.GetResponseStream(),
            sr As IO.StreamReader = New IO.StreamReader(stream)

                While Not sr.EndOfStream
                    Dim line As String = sr.ReadLine.Trim

                    If skipBlankLines = True Then
                        If line <> "" Then 'not a blank line
                            PlayerControl.SenderGroupBoxq.Items.Add(line)
                        End If
                    Else
                        PlayerControl.SenderGroupBoxq.Items.Add(line)
                    End If
                End While
            End Using
        Catch ex As Exception
            TextList = Nothing
            ' As in the function above, the fallback entry here is added with a capital C. It is
            ' added after any entries the partial read already put in SenderGroupBoxq.
            PlayerControl.SenderGroupBoxq.Items.Add("Cnn.com")
        End Try

        Return TextList
    End Function

End Class
