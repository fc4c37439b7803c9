Option Compare Text
Partial Public Class CreatePic5
    Inherits Form

    ''' <summary>
    ''' Fills ChordsDJList1 from the music folder, the desktop, C:\CmMusic and the ClicSelections1
    ''' to ClicSelections10 folders on drives E and F. It then copies those items into lists 2 to 5,
    ''' shows each list's count, picks a random item per list and starts the playback timers. There
    ''' are two passes: one for XP that ends with Exit Sub, and one for every other system that also
    ''' takes .m4a and .mp4 files.
    ''' </summary>
    Sub MusicRefresh()
        ' Any exception ends the whole method through the empty Catch below. Every step after the
        ' failing line is then skipped, including the counts, the random picks and the timers. The
        ' lists keep whatever had already been added.
        Try


            ' String.Contains compares ordinally and case-sensitively, and Option Compare Text
            ' does not change that. Only an OS name holding upper-case "XP" takes this branch. The
            ' XP file patterns leave out .m4a and .mp4.
            If My.Computer.Info.OSFullName.Contains("XP") Then
                ' SearchAllSubDirectories walks every folder below MyMusic, so a large tree makes
                ' this slow. A subfolder that cannot be read raises an exception and ends the
                ' method through the outer Catch. Items are full path strings.
                For Each foundFile3 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ' Each path arrives fully qualified because the search root is an absolute
                    ' special folder, so an item can be opened directly without joining it to a
                    ' folder name. This GetFiles is the Visual Basic FileSystem helper. It accepts
                    ' several wildcards in one call and returns a read-only collection of strings.
                    ' Each string is appended as its own item at the end of ChordsDJList1, after
                    ' anything the list already held. The loop variable foundFile3 is scoped to
                    ' its For Each, which is why every later loop can declare the same name again.
                    ChordsDJList1.Items.Add(foundFile3)
                Next
                ' The desktop is also scanned recursively, so media anywhere in its subfolders is
                ' listed.
                For Each foundFile3 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ' Desktop results are appended after every MyMusic result. List 1 therefore
                    ' fills in a fixed order: MyMusic, then Desktop, then C:\CmMusic, then drive
                    ' E, then drive F. Items.Add does not look for an equal entry already in the
                    ' list. A path returned by two different scans would therefore be listed
                    ' twice.
                    ChordsDJList1.Items.Add(foundFile3)
                Next
                ' C:\CmMusic is searched only when it exists, so a missing folder leaves the E, F,
                ' count and timer steps to run.
                Dim PathName3 As String = "C:\CmMusic"
                ' DirectoryExists returns False for a missing or unreachable path instead of
                ' raising. That makes it usable as a guard before the recursive scan. PathName3
                ' lives only inside the XP branch and is not visible to the non-XP pass further
                ' down.
                If My.Computer.FileSystem.DirectoryExists(PathName3) Then
                    ' Unlike the E and F selection folders, this root is walked recursively. Media
                    ' in any nested folder under C:\CmMusic is listed, each with a full path built
                    ' from the PathName3 root. A subfolder that cannot be read still ends the
                    ' whole method through the outer Catch.
                    For Each foundFile3 As String In My.Computer.FileSystem.GetFiles(PathName3, FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList1.Items.Add(foundFile3)
                    Next
                End If
                ' The drive root is tested first, so a missing drive E returns False here instead
                ' of throwing, and its selection folders are skipped.
                If My.Computer.FileSystem.DirectoryExists("E:\") = True Then
                    ' Each ClicSelections folder is optional. A missing folder is skipped, and the
                    ' folders that exist are still read.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections1") = True Then
                        ' PathName5 is declared inside this If block, so its scope ends at End If.
                        ' That scope is what lets each following block declare a variable of the
                        ' same name holding a different folder. Because the folder string is
                        ' absolute, every path GetFiles returns for it is absolute too.
                        Dim PathName5 As String = "E:\CmMusic\ClicSelections1"
                        ' Directory.GetFiles without a SearchOption reads only this folder, not
                        ' its subfolders, unlike the recursive scans above. The trailing * also
                        ' accepts names that continue after the extension, such as "x.mp3.bak".
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ' Each extension gets its own GetFiles call, and nothing removes repeats
                        ' between calls. A name such as song.mp3.wma matches both this pattern and
                        ' the one above it, so it is added twice, once by each call.
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ' This pattern has no dot, so it matches any name containing "mpeg1".
                        ' Names that also match the "*.mpeg*" call below are left to that call,
                        ' so each file is added once.
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ' The pattern needs the literal sequence .mpg, so a name ending in .mpeg
                        ' does not match it. Those files are picked up by the *.mpeg* call two
                        ' lines below instead.
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ' The trailing * lets this pattern take names that continue after .mpeg.
                        ' For example, clip.mpeg1 matches here because .mpeg is followed by 1.
                        ' That is the overlap the *mpeg1* call above leaves to this line.
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ' This is the last pattern for the folder. Within each folder's group,
                        ' .wmv files therefore come after every other kind, and the next folder's
                        ' group starts right after them.
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    ' Folders 2 to 10 repeat the same eight calls. Items are grouped by folder,
                    ' then by pattern in call order, not sorted by name.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections2") = True Then
                        ' ClicSelections2 is tested on its own, so it is read even when
                        ' ClicSelections1 is absent. Folders are always visited in the fixed order
                        ' 1 to 10, whatever order the drive would list them in.
                        Dim PathName5 As String = "E:\CmMusic\ClicSelections2"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections3") = True Then
                        Dim PathName5 As String = "E:\CmMusic\ClicSelections3"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections4") = True Then
                        Dim PathName5 As String = "E:\CmMusic\ClicSelections4"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections5") = True Then
                        Dim PathName5 As String = "E:\CmMusic\ClicSelections5"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections6") = True Then
                        Dim PathName5 As String = "E:\CmMusic\ClicSelections6"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections7") = True Then
                        Dim PathName5 As String = "E:\CmMusic\ClicSelections7"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections8") = True Then
                        Dim PathName5 As String = "E:\CmMusic\ClicSelections8"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections9") = True Then
                        Dim PathName5 As String = "E:\CmMusic\ClicSelections9"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    ' ClicSelections10 is the highest folder named, so on this drive a folder
                    ' numbered 11 or above is never read by this method.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections10") = True Then
                        Dim PathName5 As String = "E:\CmMusic\ClicSelections10"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                End If
                ' Drive F is handled exactly like drive E and is appended after it, so E paths
                ' always come before F paths in the list.
                If My.Computer.FileSystem.DirectoryExists("F:\") = True Then

                    ' Top-level files only, with each "*mpeg1*" name added once as on drive E.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections1") = True Then
                        ' F paths go into the same ChordsDJList1 as E paths. A file stored under
                        ' the same folder name on both drives therefore appears twice, as two
                        ' different full paths, one starting E: and one starting F:.
                        Dim PathName5 As String = "F:\CmMusic\ClicSelections1"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If

                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections2") = True Then
                        Dim PathName5 As String = "F:\CmMusic\ClicSelections2"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections3") = True Then
                        Dim PathName5 As String = "F:\CmMusic\ClicSelections3"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections4") = True Then
                        Dim PathName5 As String = "F:\CmMusic\ClicSelections4"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections5") = True Then
                        Dim PathName5 As String = "F:\CmMusic\ClicSelections5"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections6") = True Then
                        Dim PathName5 As String = "F:\CmMusic\ClicSelections6"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections7") = True Then
                        Dim PathName5 As String = "F:\CmMusic\ClicSelections7"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections8") = True Then
                        Dim PathName5 As String = "F:\CmMusic\ClicSelections8"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections9") = True Then
                        Dim PathName5 As String = "F:\CmMusic\ClicSelections9"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections10") = True Then
                        Dim PathName5 As String = "F:\CmMusic\ClicSelections10"
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                    End If
                End If

                ' SelectedIndex is an Integer compared with a string. With implicit conversion,
                ' "-1" is read as the number -1. If the scans found nothing, the empty list keeps
                ' no selection, the counts show 0 and no timer starts.
                If Me.ChordsDJList1.SelectedIndex = "-1" And Me.ChordsDJList1.Items.Count > 0 Then
                    ' Setting SelectedIndex raises the ListBox SelectedIndexChanged event, so any
                    ' handler attached to it runs here and again at each random pick below. The
                    ' string "0" becomes the Integer 0, just as "-1" becomes -1 in the test. A
                    ' list that already had a selection from an earlier call keeps it, because
                    ' only -1 is replaced.
                    Me.ChordsDJList1.SelectedIndex = "0"
                End If
                ' The Integer count is converted to text implicitly for the label.
                Me.PiclistboxLbQty1.Text = Me.ChordsDJList1.Items.Count
                ' The same path strings from list 1 are appended to lists 2 to 5. This method
                ' never clears any list, so a second call appends every path again. A list that
                ' already held items also shows a larger count than list 1.
                ChordsDJList2.Items.AddRange(ChordsDJList1.Items)
                ' The ObjectCollection overload of AddRange appends list 1's items in list 1's
                ' order, so lists 2 to 5 get the same paths in the same sequence. List 1 itself is
                ' never cleared, so everything it holds is appended here, including paths from
                ' earlier calls. Two identical refreshes of 30 files give this trace. The first
                ' call leaves list 1 and list 3 at 30 each. The second leaves list 1 at 60 and
                ' list 3 at 30 + 60 = 90.
                ChordsDJList3.Items.AddRange(ChordsDJList1.Items)
                ChordsDJList4.Items.AddRange(ChordsDJList1.Items)
                ChordsDJList5.Items.AddRange(ChordsDJList1.Items)
                ' Lists 2 to 5 get a starting selection before the random pick below replaces it.
                If Me.ChordsDJList2.SelectedIndex = "-1" And Me.ChordsDJList2.Items.Count > 0 Then
                    ' The default only applies when list 2 has nothing selected. On a repeat call,
                    ' list 2 keeps its previous random pick until the new pick further down
                    ' replaces it.
                    Me.ChordsDJList2.SelectedIndex = "0"
                End If
                ' Each label shows the count of its own list, which includes any items that list
                ' held before this call.
                Me.PiclistboxLbQty2.Text = Me.ChordsDJList2.Items.Count

                If Me.ChordsDJList3.SelectedIndex = "-1" And Me.ChordsDJList3.Items.Count > 0 Then
                    Me.ChordsDJList3.SelectedIndex = "0"
                End If
                ' Text receives an Integer, and implicit conversion turns it into its decimal
                ' digits. A list holding 42 items shows 42 here.
                Me.PiclistboxLbQty3.Text = Me.ChordsDJList3.Items.Count
                If Me.ChordsDJList4.SelectedIndex = "-1" And Me.ChordsDJList4.Items.Count > 0 Then
                    Me.ChordsDJList4.SelectedIndex = "0"
                End If
                Me.PiclistboxLbQty4.Text = Me.ChordsDJList4.Items.Count
                ' List 5 follows the same default rule. In this XP pass it also gets a random pick
                ' below, which the non-XP pass does not give it.
                If Me.ChordsDJList5.SelectedIndex = "-1" And Me.ChordsDJList5.Items.Count > 0 Then
                    Me.ChordsDJList5.SelectedIndex = "0"
                End If
                ' All five count labels are set before any random pick, so they show totals and
                ' are not affected by the selection changes that follow.
                Me.PiclistboxLbQty5.Text = Me.ChordsDJList5.Items.Count
                ' The random picks and timer starts below run only when list 1 has at least one
                ' item.
                If ChordsDJList1.Items.Count > 0 Then

                    ' From here on, each list gets a pick and then has its timer enabled. A
                    ' WinForms timer raises Tick through the message loop of the thread that
                    ' created it. While this method runs on that thread, no Tick handler can run
                    ' until it returns. Setting Enabled to True on a timer that is already running
                    ' leaves it running and does not restart its interval.
                    Dim a3 As Integer = ChordsDJList1.SelectedIndex
                    ' A New Random is seeded from the system tick count, so the lists below reuse
                    ' this one generator instead of making new ones that could share its seed and
                    ' land on the same index.
                    Dim RndNumber3 As New Random
                    ' A failed pick is swallowed here, so the timer start after this block still
                    ' runs.
                    Try
                        ' Converting the count to a string and back yields the same count.
                        Dim RndTriseMax3 As Integer = CInt(ChordsDJList1.Items.Count.ToString)
                        ' Random.Next excludes its upper bound, so Next(1, Count + 1) returns 1 to
                        ' Count. With 40 items it returns 1 to 40.
                        Me.randomnum.Text = RndNumber3.Next(1, RndTriseMax3 + 1)
                        ' The pick is read back from the randomnum label and reduced by 1 to
                        ' become a zero-based index. With 40 items this gives index 0 to 39, which
                        ' is always in range. randomnum ends up showing the last list's pick.
                        Me.ChordsDJList1.SelectedIndex = CInt(Me.randomnum.Text) - 1
                    Catch
                    End Try
                    ' Timer8 is started only after list 1 has its random selection.
                    Timer8.Enabled = True
                    Dim a4 As Integer = ChordsDJList2.SelectedIndex
                    ' RndNumber4 refers to the same Random object as RndNumber3, so this Next call
                    ' continues the sequence begun for list 1 rather than restarting it. The picks
                    ' for different lists are therefore independent draws. With 40 items in each
                    ' list, lists 1 and 2 land on the same index in about one refresh out of 40.
                    Dim RndNumber4 As Random = RndNumber3
                    Try
                        ' The range comes from list 2's own count, which can exceed list 1's when
                        ' list 2 kept entries from an earlier call. The pick can then select one
                        ' of those older entries. List 1 has at least one item and its paths were
                        ' just appended here, so this count is at least 1. Next's lower bound of 1
                        ' therefore stays below its upper bound.
                        Dim RndTriseMax4 As Integer = CInt(ChordsDJList2.Items.Count.ToString)
                        ' randomnum is overwritten with this list's pick. The same text round trip
                        ' gives an index from 0 to Count - 1.
                        Me.randomnum.Text = RndNumber4.Next(1, RndTriseMax4 + 1)
                        ' The index lies in 0 to Count - 1 for list 2's own count, so the
                        ' assignment stays inside the list. It raises SelectedIndexChanged again
                        ' for list 2.
                        Me.ChordsDJList2.SelectedIndex = CInt(Me.randomnum.Text) - 1
                    Catch
                    End Try

                    ' Timer12 follows the pick for list 2.
                    Timer12.Enabled = True

                    Dim a5 As Integer = ChordsDJList3.SelectedIndex
                    ' List 3 draws next from the shared generator. Its value depends on how many
                    ' draws lists 1 and 2 took before it, not only on the seed.
                    Dim RndNumber5 As Random = RndNumber3
                    Try
                        ' With a single item the bound is 1, so Next(1, 2) can only return 1. The
                        ' index then becomes 0, and the pick for that list is fixed.
                        Dim RndTriseMax5 As Integer = CInt(ChordsDJList3.Items.Count.ToString)
                        ' The same 1-to-Count pick, applied to list 3.
                        Me.randomnum.Text = RndNumber5.Next(1, RndTriseMax5 + 1)
                        Me.ChordsDJList3.SelectedIndex = CInt(Me.randomnum.Text) - 1
                    Catch
                    End Try
                    ' Timer14 follows the pick for list 3.
                    Timer14.Enabled = True
                    Dim a6 As Integer = ChordsDJList4.SelectedIndex
                    ' The shared generator serves list 4 as well. Creating a new Random here
                    ' instead could reuse the tick-count seed and repeat list 1's value.
                    Dim RndNumber6 As Random = RndNumber3
                    Try
                        ' For list 4 holding 25 items, Next(1, 26) yields 1 to 25, and after the
                        ' subtraction the index is 0 to 24.
                        Dim RndTriseMax6 As Integer = CInt(ChordsDJList4.Items.Count.ToString)
                        Me.randomnum.Text = RndNumber6.Next(1, RndTriseMax6 + 1)
                        Me.ChordsDJList4.SelectedIndex = CInt(Me.randomnum.Text) - 1
                    Catch
                    End Try
                    ' Timer15 follows the pick for list 4.
                    Timer15.Enabled = True
                    Dim a7 As Integer = ChordsDJList5.SelectedIndex
                    ' List 5 gets a random pick in this pass, but no timer is enabled after it.
                    Dim RndNumber7 As Random = RndNumber3
                    Try
                        Dim RndTriseMax7 As Integer = CInt(ChordsDJList5.Items.Count.ToString)
                        Me.randomnum.Text = RndNumber7.Next(1, RndTriseMax7 + 1)
                        ' If this assignment raises, the empty Catch swallows it. The method then
                        ' reaches its end with the earlier four timers already enabled.
                        Me.ChordsDJList5.SelectedIndex = CInt(Me.randomnum.Text) - 1
                    Catch
                    End Try
                End If
                ' Stops here so the non-XP pass below does not scan the same folders again and
                ' append every file a second time.
                Exit Sub

            End If

            ' On systems other than XP the patterns add .m4a and .mp4. Both "*mpeg1*" and
            ' "*.mpeg1" appear in the list, and "*mpeg1*" also matches names where "mpeg1" is not
            ' the extension.
            For Each foundFile3 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, FileIO.SearchOption.SearchAllSubDirectories, "*mpeg1*", "*.m4a*", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                ' In these recursive calls only .m4a carries a trailing *, so x.m4a.bak is listed
                ' while x.mp4.bak is not. The E and F folder calls put the trailing * on both. The
                ' Exit Sub above means the XP pass and this pass never both run in one call, so
                ' the scans add one set of results per call.
                ChordsDJList1.Items.Add(foundFile3)
            Next
            ' The same patterns are used for the recursive desktop scan.
            For Each foundFile3 As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, FileIO.SearchOption.SearchAllSubDirectories, "*mpeg1*", "*.m4a*", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                ' Desktop results follow the MyMusic results in list 1, the same root order as the
                ' XP pass.
                ChordsDJList1.Items.Add(foundFile3)
            Next
            ' As in the XP pass, a missing C:\CmMusic is skipped and the steps below still run.
            Dim PathName As String = "C:\CmMusic"
            ' PathName is declared at method level here, while the XP branch used its own
            ' block-scoped PathName3. The two never clash.
            If My.Computer.FileSystem.DirectoryExists(PathName) Then
                ' The recursive scan of C:\CmMusic covers every nested folder. A subfolder that
                ' cannot be read raises and ends the method, and the selection, counts and timers
                ' below are then skipped.
                For Each foundFile3 As String In My.Computer.FileSystem.GetFiles(PathName, FileIO.SearchOption.SearchAllSubDirectories, "*mpeg1*", "*.m4a*", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ChordsDJList1.Items.Add(foundFile3)
                Next
            End If

            ' A missing drive E is skipped without an exception.
            If My.Computer.FileSystem.DirectoryExists("E:\") = True Then

                ' Ten calls per folder, top-level only. The .m4a and .mp4 files come first in each
                ' folder's group, then the same eight patterns as the XP pass.
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections1") = True Then
                    ' PathName5 is again scoped to this block. Ten separate GetFiles calls read
                    ' the same folder, one per pattern. Within the folder, items are grouped in
                    ' that call order.
                    Dim PathName5 As String = "E:\CmMusic\ClicSelections1"
                    ' The *.m4a* and *.mp4* calls are the two this pass adds per folder. A name
                    ' such as a.m4a.mp4 matches both and is added once by each call.
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ' Names that also match "*.mpeg*" three lines below are left to that call, so
                    ' each file appears once.
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ' The trailing * means names with text after .mpeg also match here. Those
                    ' include the .mpeg1 names that the *mpeg1* call above leaves to this line.
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                ' Folders 2 to 10 repeat the same ten calls. Each folder is checked separately, so
                ' gaps in the numbering are allowed.
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections2") = True Then
                    Dim PathName5 As String = "E:\CmMusic\ClicSelections2"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections3") = True Then
                    Dim PathName5 As String = "E:\CmMusic\ClicSelections3"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections4") = True Then
                    Dim PathName5 As String = "E:\CmMusic\ClicSelections4"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections5") = True Then
                    Dim PathName5 As String = "E:\CmMusic\ClicSelections5"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections6") = True Then
                    Dim PathName5 As String = "E:\CmMusic\ClicSelections6"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections7") = True Then
                    Dim PathName5 As String = "E:\CmMusic\ClicSelections7"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections8") = True Then
                    Dim PathName5 As String = "E:\CmMusic\ClicSelections8"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections9") = True Then
                    Dim PathName5 As String = "E:\CmMusic\ClicSelections9"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                ' As in the XP pass, ClicSelections10 is the last folder named, so higher-numbered
                ' folders on E are not read.
                If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections10") = True Then
                    Dim PathName5 As String = "E:\CmMusic\ClicSelections10"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
            End If
            ' Drive F is appended after drive E, with the same folder checks and patterns.
            If My.Computer.FileSystem.DirectoryExists("F:\") = True Then

                ' Top-level files only. Names containing "mpeg1" are added once, as on drive E.
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections1") = True Then
                    ' Every F group follows every E group. A file held under the same folder name
                    ' on both drives is listed twice, with different drive letters.
                    Dim PathName5 As String = "F:\CmMusic\ClicSelections1"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If

                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections2") = True Then
                    Dim PathName5 As String = "F:\CmMusic\ClicSelections2"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections3") = True Then
                    Dim PathName5 As String = "F:\CmMusic\ClicSelections3"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections4") = True Then
                    Dim PathName5 As String = "F:\CmMusic\ClicSelections4"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections5") = True Then
                    Dim PathName5 As String = "F:\CmMusic\ClicSelections5"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections6") = True Then
                    Dim PathName5 As String = "F:\CmMusic\ClicSelections6"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections7") = True Then
                    Dim PathName5 As String = "F:\CmMusic\ClicSelections7"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections8") = True Then
                    Dim PathName5 As String = "F:\CmMusic\ClicSelections8"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections9") = True Then
                    Dim PathName5 As String = "F:\CmMusic\ClicSelections9"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
                If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections10") = True Then
                    Dim PathName5 As String = "F:\CmMusic\ClicSelections10"
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.m4a*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp4*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mp3*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wma*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wav*"))
                    ChordsDJList1.Items.AddRange(WithoutDotMpeg(IO.Directory.GetFiles(PathName5, "*mpeg1*")))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.avi*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.mpeg*"))
                    ChordsDJList1.Items.AddRange(IO.Directory.GetFiles(PathName5, "*.wmv*"))
                End If
            End If
            ' As in the XP pass, an empty list keeps no selection.
            If Me.ChordsDJList1.SelectedIndex = "-1" And Me.ChordsDJList1.Items.Count > 0 Then
                ' Only a list with no selection gets index 0. On a repeat call, list 1 keeps its
                ' previous random pick until the new pick below replaces it.
                Me.ChordsDJList1.SelectedIndex = "0"
            End If
            ' The count label for list 1 is set before lists 2 to 5 are filled.
            Me.PiclistboxLbQty1.Text = Me.ChordsDJList1.Items.Count
            ' The same paths are appended to lists 2 to 5 without clearing them first. Repeated
            ' calls grow every list.
            ChordsDJList2.Items.AddRange(ChordsDJList1.Items)
            ' List 3 receives list 1's full item set, including the paths list 1 kept from earlier
            ' calls. Refreshing twice over the same 12 files leaves list 1 with 24 items and list
            ' 3 with 12 + 24 = 36.
            ChordsDJList3.Items.AddRange(ChordsDJList1.Items)
            ChordsDJList4.Items.AddRange(ChordsDJList1.Items)
            ChordsDJList5.Items.AddRange(ChordsDJList1.Items)
            ' Default selection for list 2, replaced by the random pick further down.
            If Me.ChordsDJList2.SelectedIndex = "-1" And Me.ChordsDJList2.Items.Count > 0 Then
                Me.ChordsDJList2.SelectedIndex = "0"
            End If
            ' Label 2 shows list 2's own total, old entries included, so it can be larger than
            ' label 1.
            Me.PiclistboxLbQty2.Text = Me.ChordsDJList2.Items.Count

            If Me.ChordsDJList3.SelectedIndex = "-1" And Me.ChordsDJList3.Items.Count > 0 Then
                Me.ChordsDJList3.SelectedIndex = "0"
            End If
            ' With implicit conversion the Integer count becomes its decimal text. A total of 36
            ' shows as 36.
            Me.PiclistboxLbQty3.Text = Me.ChordsDJList3.Items.Count
            If Me.ChordsDJList4.SelectedIndex = "-1" And Me.ChordsDJList4.Items.Count > 0 Then
                Me.ChordsDJList4.SelectedIndex = "0"
            End If
            Me.PiclistboxLbQty4.Text = Me.ChordsDJList4.Items.Count

            ' On a first call this gives list 5 index 0. On a later call list 5 keeps whatever
            ' selection it already had, since no random pick follows for it in this pass.
            If Me.ChordsDJList5.SelectedIndex = "-1" And Me.ChordsDJList5.Items.Count > 0 Then
                Me.ChordsDJList5.SelectedIndex = "0"
            End If
            ' Label 5 reflects list 5's own total after the append. With 12 new paths and 12 left
            ' from a previous call it reads 24.
            Me.PiclistboxLbQty5.Text = Me.ChordsDJList5.Items.Count
            ' Picks and timers run only when list 1 holds items.
            If ChordsDJList1.Items.Count > 0 Then

                ' Picks run in list order 1 to 4, and each is followed by its timer. Timer8 is
                ' therefore already enabled when list 2 is picked, and none of these timers can
                ' tick before the method returns to the message loop.
                Dim a3 As Integer = ChordsDJList1.SelectedIndex
                ' As in the XP pass, the lists below reuse this one generator instead of new ones
                ' that could share its seed and land on the same index.
                Dim RndNumber3 As New Random
                ' A failed pick is swallowed, so Timer8 still starts.
                Try
                    Dim RndTriseMax3 As Integer = CInt(ChordsDJList1.Items.Count.ToString)
                    ' Next(1, Count + 1) returns 1 to Count inclusive. With 12 items that is 1 to
                    ' 12, stored as text in randomnum.
                    Me.randomnum.Text = RndNumber3.Next(1, RndTriseMax3 + 1)
                    ' Subtracting 1 gives a zero-based index. For 12 items that is 0 to 11.
                    Me.ChordsDJList1.SelectedIndex = CInt(Me.randomnum.Text) - 1
                Catch
                End Try
                ' Timer8 starts after list 1 has its random selection.
                Timer8.Enabled = True
                Dim a4 As Integer = ChordsDJList2.SelectedIndex
                ' RndNumber4 is the same generator as RndNumber3, so list 2's draw follows list
                ' 1's in one sequence. Two lists of 12 items land on the same index in about one
                ' refresh out of 12.
                Dim RndNumber4 As Random = RndNumber3
                Try
                    ' List 2's count includes any items it kept from earlier calls, so the pick
                    ' can select an older entry rather than one just appended.
                    Dim RndTriseMax4 As Integer = CInt(ChordsDJList2.Items.Count.ToString)
                    Me.randomnum.Text = RndNumber4.Next(1, RndTriseMax4 + 1)
                    Me.ChordsDJList2.SelectedIndex = CInt(Me.randomnum.Text) - 1
                Catch
                End Try

                ' Timer12 starts after list 2's pick.
                Timer12.Enabled = True

                Dim a5 As Integer = ChordsDJList3.SelectedIndex
                Dim RndNumber5 As Random = RndNumber3
                Try
                    ' For a list of 1 item the bound is 1. Next(1, 2) returns 1, and the index is
                    ' 0.
                    Dim RndTriseMax5 As Integer = CInt(ChordsDJList3.Items.Count.ToString)
                    Me.randomnum.Text = RndNumber5.Next(1, RndTriseMax5 + 1)
                    Me.ChordsDJList3.SelectedIndex = CInt(Me.randomnum.Text) - 1
                Catch
                End Try
                ' Timer14 starts after list 3's pick.
                Timer14.Enabled = True
                Dim a6 As Integer = ChordsDJList4.SelectedIndex
                ' The fourth draw of the sequence goes to list 4. Its range comes from list 4's
                ' own count, not list 1's.
                Dim RndNumber6 As Random = RndNumber3
                Try
                    Dim RndTriseMax6 As Integer = CInt(ChordsDJList4.Items.Count.ToString)
                    Me.randomnum.Text = RndNumber6.Next(1, RndTriseMax6 + 1)
                    ' In this pass, list 4 is the last to write randomnum. After the method
                    ' returns, that label shows list 4's one-based pick, for example 7 for index
                    ' 6, and not a pick for list 5.
                    Me.ChordsDJList4.SelectedIndex = CInt(Me.randomnum.Text) - 1
                Catch
                End Try
                ' Timer15 starts after list 4's pick. In this pass, list 5 gets no random pick and
                ' keeps index 0 from the default assignment above.
                Timer15.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
