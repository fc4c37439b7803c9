Imports System.IO

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills ChordsDJList1 with media paths from the user's music folder, the desktop, C:\CmMusic
    ''' and up to ten ClicSelections folders on each of E: and F:. It copies those paths into lists
    ''' 2 to 5 and ListBox1 to ListBox30, starts players 1 to 4 on random entries, and labels
    ''' RadioButton31 to RadioButton60. Nothing is cleared first, so each call appends to whatever
    ''' the lists already hold. The order of the adds fixes the index order: My Music, then the
    ''' desktop, C:\CmMusic, E: folders 1 to 10, and F: folders 1 to 10, with each ClicSelections
    ''' folder grouped by pattern.
    ''' </summary>
    Sub MusicSelectionsCollage()
        ' Any exception anywhere below lands in the empty Catch at the end and ends the method
        ' without a message. Whatever was already added, counted, selected or started before the
        ' throw stays as it is, and every later step is skipped.
        Try
            ' The XP branch leaves out .m4a and .mp4, which every other system also searches for.
            ' Apart from that, both branches run the same steps in the same order.
            If My.Computer.Info.OSFullName.Contains("XP") Then
                ' Searches the folder and all its subfolders. Each pattern here ends at the
                ' extension, unlike the ClicSelections patterns below, which carry a trailing
                ' asterisk.
                For Each foundFilexxasda As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ' Each path from the recursive My Music search is added with its own Add call,
                    ' in the order GetFiles hands them back. On a first call these take indexes
                    ' from 0 upward. On a later call they follow the entries already in the list,
                    ' so index 0 stays the first path of the first call.
                    ChordsDJList1.Items.Add(foundFilexxasda)
                Next

                ' The desktop is searched through all its subfolders with the same eight patterns,
                ' and its entries follow every My Music entry. Nothing checks the list for a path
                ' already present, so a file reachable from both roots, as when one folder sits
                ' inside the other, is listed once per search.
                For Each foundFilexxasda As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ChordsDJList1.Items.Add(foundFilexxasda)
                Next

                ' filesty is set once and used for both the existence test and the search, so the
                ' two always refer to the same folder.
                Dim filesty As String
                ' Like the E: and F: folders, this folder is searched only when it exists, so a
                ' missing folder leaves the E: and F: folders, the counts, the players and the
                ' buttons to run.
                filesty = "C:\CmMusic"
                If My.Computer.FileSystem.DirectoryExists(filesty) Then
                    ' C:\CmMusic is searched through all its subfolders, so files at any depth
                    ' under it are listed. They come after the desktop entries and before any E:
                    ' entry.
                    For Each foundFilemusicss As String In My.Computer.FileSystem.GetFiles(filesty, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList1.Items.Add(foundFilemusicss)
                    Next
                End If
                ' filessy5 is assigned and read only inside the ClicSelections1 test, so each
                ' folder's calls use a path set in that same block.
                Dim filessy5 As String
                ' DirectoryExists on a drive root is false when the letter is absent or has no
                ' media mounted, so the whole E: block is skipped instead of throwing.
                If My.Computer.FileSystem.DirectoryExists("E:\") Then
                    ' Each ClicSelections folder is tested on its own, so any of the ten may be
                    ' absent without affecting the others.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections1") Then
                        ' Within a folder, the groups come in the fixed order mp3, wma, wav,
                        ' mpeg1, mpg, avi, mpeg, wmv. Inside each group the order is whatever
                        ' Directory.GetFiles returns, and that order is not guaranteed to be
                        ' sorted by name.
                        filessy5 = "E:\CmMusic\ClicSelections1"
                        ' With only a pattern, Directory.GetFiles reads the top folder alone, so
                        ' subfolders of a ClicSelections folder are not listed, unlike the
                        ' recursive searches above. The trailing asterisk also admits names that
                        ' continue past the extension.
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy5, "*.mp3*"))
                        ' Directory.GetFiles returns an empty array when nothing matches, and
                        ' AddRange of an empty array adds nothing, so a folder with no .wma files
                        ' just moves on to the next pattern.
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy5, "*.wma*"))
                        ' Each pattern runs as its own GetFiles call and nothing removes repeats.
                        ' A name carrying two of these extensions, such as a.mp3.wav, matches both
                        ' *.mp3* and *.wav* and appears twice in the list.
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy5, "*.wav*"))
                        ' This pattern matches "mpeg1" anywhere in the name, with no dot required.
                        ' Names that also match the *.mpeg* pattern three lines down are left to
                        ' that pattern, so each file is added once.
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filessy5, "*mpeg1*")))
                        ' *.mpg* does not match .mpeg names, because mpg is not the start of mpeg.
                        ' So .mpg and .mpeg files are gathered by separate calls and land in
                        ' separate groups.
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy5, "*.mpg*"))
                        ' Windows file name matching ignores letter case, so clip.AVI is matched
                        ' here as well as clip.avi.
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy5, "*.avi*"))
                        ' *.mpeg* also matches names that continue past .mpeg, such as clip.mpeg1.
                        ' WithoutDotMpeg dropped that name from the mpeg1 call because its file
                        ' name contains .mpeg, and it is picked up here instead.
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy5, "*.mpeg*"))
                        ' After this last pattern, the next existing folder's entries begin at the
                        ' following index, so within one call the files of two folders never
                        ' interleave.
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy5, "*.wmv*"))
                    End If

                    Dim filessy As String
                    ' Folder 2 runs the same eight calls as folder 1, so its first entry sits just
                    ' past folder 1's last. When folder 1 is absent, it sits just past the
                    ' C:\CmMusic entries, or just past the desktop entries if that folder is
                    ' absent too.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections2") Then
                        filessy = "E:\CmMusic\ClicSelections2"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filessy, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessy, "*.wmv*"))
                    End If
                    Dim filessys As String
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections3") Then
                        filessys = "E:\CmMusic\ClicSelections3"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filessys, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys, "*.wmv*"))
                    End If
                    Dim filessys2 As String
                    ' The E: folders are visited in the fixed order written here, so the list
                    ' order does not depend on how the drive enumerates its folders.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections4") Then
                        filessys2 = "E:\CmMusic\ClicSelections4"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys2, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys2, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys2, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filessys2, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys2, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys2, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys2, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys2, "*.wmv*"))
                    End If
                    Dim filessys21 As String
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections5") Then
                        filessys21 = "E:\CmMusic\ClicSelections5"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys21, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys21, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys21, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filessys21, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys21, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys21, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys21, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys21, "*.wmv*"))
                    End If
                    Dim filessys6 As String
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections6") Then
                        filessys6 = "E:\CmMusic\ClicSelections6"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys6, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys6, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys6, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filessys6, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys6, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys6, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys6, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys6, "*.wmv*"))
                    End If
                    Dim filessys8 As String
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections7") Then
                        filessys8 = "E:\CmMusic\ClicSelections7"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys8, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys8, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys8, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filessys8, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys8, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys8, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys8, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys8, "*.wmv*"))
                    End If
                    Dim filessys4 As String
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections8") Then
                        filessys4 = "E:\CmMusic\ClicSelections8"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys4, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys4, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys4, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filessys4, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys4, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys4, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys4, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys4, "*.wmv*"))
                    End If
                    Dim filessys3 As String
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections9") Then
                        filessys3 = "E:\CmMusic\ClicSelections9"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys3, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys3, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys3, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filessys3, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys3, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys3, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys3, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys3, "*.wmv*"))
                    End If
                    Dim filessys10 As String
                    ' ClicSelections10 is tested last, so its entries follow folder 9's. A name
                    ' sort would place ClicSelections10 right after ClicSelections1, but here the
                    ' code order decides.
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections10") Then
                        filessys10 = "E:\CmMusic\ClicSelections10"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys10, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys10, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys10, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filessys10, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys10, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys10, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys10, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filessys10, "*.wmv*"))
                    End If
                End If

                ' These are the same ten folder tests as for E:, in the same order and with the
                ' same patterns. E: entries always come before F: entries in the list.
                If My.Computer.FileSystem.DirectoryExists("F:\") Then
                    ' The E: and F: blocks are separate, so a file with the same name in
                    ' E:\CmMusic\ClicSelections1 and F:\CmMusic\ClicSelections1 is listed twice,
                    ' as two different paths.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections1") Then
                        ' filesy is declared inside this If and lives only for folder 1's block.
                        ' Each F: folder below declares its own path local in the same way.
                        Dim filesy = "F:\CmMusic\ClicSelections1"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filesy, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy, "*.wmv*"))
                    End If

                    ' F: folder 2's block follows F: folder 1's. For example, if the E: folders
                    ' hold 10 files and F: folder 1 holds 4, then F: folder 2's first entry sits
                    ' 14 places after the last C:\CmMusic entry.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections2") Then
                        Dim filesy2 = "F:\CmMusic\ClicSelections2"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy2, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy2, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy2, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filesy2, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy2, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy2, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy2, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy2, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections3") Then
                        Dim filesy3 = "F:\CmMusic\ClicSelections3"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy3, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy3, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy3, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filesy3, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy3, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy3, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy3, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy3, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections4") Then
                        Dim filesy4 = "F:\CmMusic\ClicSelections4"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy4, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy4, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy4, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filesy4, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy4, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy4, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy4, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy4, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections5") Then
                        Dim filesy5 = "F:\CmMusic\ClicSelections5"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filesy5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections6") Then
                        Dim filesy6 = "F:\CmMusic\ClicSelections6"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy6, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy6, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy6, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filesy6, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy6, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy6, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy6, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy6, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections7") Then
                        Dim filesy7 = "F:\CmMusic\ClicSelections7"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy7, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy7, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy7, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filesy7, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy7, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy7, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy7, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy7, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections8") Then
                        Dim filesy8 = "F:\CmMusic\ClicSelections8"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy8, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy8, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy8, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filesy8, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy8, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy8, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy8, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy8, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections9") Then
                        Dim filesy9 = "F:\CmMusic\ClicSelections9"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy9, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy9, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy9, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filesy9, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy9, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy9, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy9, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy9, "*.wmv*"))
                    End If
                    ' F: folder 10 is the last source searched in this branch, so when it exists,
                    ' its .wmv group ends the list for this call.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections10") Then
                        Dim filesy10 = "F:\CmMusic\ClicSelections10"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy10, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy10, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy10, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(filesy10, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy10, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy10, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy10, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(filesy10, "*.wmv*"))
                    End If
                End If
                ' SelectedIndex is compared and set through implicit string-to-integer conversion.
                ' When no file was found anywhere, the list is empty and keeps no selection, so
                ' the counts show 0 and the thirty lists and the buttons are still reached.
                If ChordsDJList1.SelectedIndex = "-1" And ChordsDJList1.Items.Count > 0 Then
                    ' On a first call the list starts with no selection, so index 0 is chosen
                    ' here. On a later call the old selection survives because SelectedIndex is no
                    ' longer -1. Unless the draw fails, the random pick further down replaces it
                    ' either way.
                    ChordsDJList1.SelectedIndex = "0"
                End If
                ' The count is converted to text implicitly. The same number goes to this form's
                ' label and to the matching label on frmMain.
                PiclistboxLbQty1.Text = (ChordsDJList1.Items.Count)
                ' MainSelQty shows list 1's total. LeftSideQty, RightSideQty and BottomRightQty
                ' below show lists 2, 3 and 4, and list 5's count appears only on this form.
                frmMain.MainSelQty.Text = (ChordsDJList1.Items.Count)

                ' Lists 2 to 5 receive the same path strings in the same order, appended after
                ' anything they already held. Their counts equal list 1's count only when they
                ' started empty.
                ChordsDJList2.Items.AddRange(ChordsDJList1.Items)
                ' AddRange reads list 1 as it stands now. No later step adds to list 1, so lists 2
                ' to 5 and the thirty ListBoxes all receive the same set of paths.
                ChordsDJList3.Items.AddRange(ChordsDJList1.Items)
                ChordsDJList4.Items.AddRange(ChordsDJList1.Items)
                ChordsDJList5.Items.AddRange(ChordsDJList1.Items)
                ' Lists 2 to 5 are non-empty whenever list 1 is, and each index-0 assignment is
                ' made only on a list that holds items.
                If ChordsDJList2.SelectedIndex = "-1" And ChordsDJList2.Items.Count > 0 Then
                    ' With 25 files found on a first call, list 2 goes from empty to 25 entries
                    ' with SelectedIndex at -1, so it is set to 0 here before its count is shown.
                    ChordsDJList2.SelectedIndex = "0"
                End If
                ' This label counts list 2 itself. If a second call finds the same 25 files, list
                ' 1 grows to 50 while list 2 grows from 25 to 75, since it receives all 50 of list
                ' 1's entries, so the two labels then disagree.
                PiclistboxLbQty2.Text = (ChordsDJList2.Items.Count)
                frmMain.LeftSideQty.Text = (ChordsDJList2.Items.Count)

                If ChordsDJList3.SelectedIndex = "-1" And ChordsDJList3.Items.Count > 0 Then
                    ChordsDJList3.SelectedIndex = "0"
                End If
                PiclistboxLbQty3.Text = (ChordsDJList3.Items.Count)
                frmMain.RightSideQty.Text = (ChordsDJList3.Items.Count)

                If ChordsDJList4.SelectedIndex = "-1" And ChordsDJList4.Items.Count > 0 Then
                    ChordsDJList4.SelectedIndex = "0"
                End If
                PiclistboxLbQty4.Text = (ChordsDJList4.Items.Count)
                frmMain.BottomRightQty.Text = (ChordsDJList4.Items.Count)

                If ChordsDJList5.SelectedIndex = "-1" And ChordsDJList5.Items.Count > 0 Then
                    ChordsDJList5.SelectedIndex = "0"
                End If
                ' List 5 gets a count but no player, no random pick and no timer.
                PiclistboxLbQty5.Text = (ChordsDJList5.Items.Count)

                ' This is false only when no file was found. The four players start only inside
                ' this block.
                If ChordsDJList1.Items.Count > 0 Then
                    Dim iiy100011, maxitemsHereHere As Integer
                    iiy100011 = ChordsDJList1.SelectedIndex
                    ' A new unseeded Random is made on each call. randomber2, randomber3 and
                    ' randomber4 below are further references to this one object, not new
                    ' generators, so all four draws come from one sequence.
                    Dim randomber As New Random
                    ' If the draw or the index assignment throws, the Catch keeps the selection
                    ' set above, which is index 0 on a first call, and the player below still
                    ' loads that entry.
                    Try
                        ' Items.Count is at least 1 inside this block, so the range passed to Next
                        ' is never empty. With one entry, Next(1, 2) always returns 1 and the
                        ' index becomes 0.
                        maxitemsHereHere = CInt(ChordsDJList1.Items.Count)
                        ' Next(1, count + 1) returns 1 to count, and the minus one below maps that
                        ' to an index from 0 to count - 1. With 25 entries, Next(1, 26) gives 1 to
                        ' 25, and the index becomes 0 to 24. The value passes through the
                        ' randomnum control's text, so after all four draws that control shows
                        ' list 4's draw.
                        randomnum.Text = randomber.Next(1, maxitemsHereHere + 1)

                        ' Changing SelectedIndex also changes SelectedItem, which the player lines
                        ' read next. When the new index differs, the ListBox raises
                        ' SelectedIndexChanged at once, so any handler attached to list 1 runs
                        ' before player 1 is loaded.
                        ChordsDJList1.SelectedIndex = CInt(randomnum.Text) - 1
                    Catch
                    End Try
                    ' The volume is set before the URL so the new track starts at the track bar's
                    ' level. Windows Media Player takes a volume from 0 to 100.
                    cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                    ' SelectedItem is an Object holding the path, and it is converted to the URL
                    ' string implicitly. Assigning URL loads the file. Whether play begins at once
                    ' follows the player's autoStart setting, which this method does not touch.
                    cmplayer1.URL = ChordsDJList1.SelectedItem
                    ' The player on CreatePic12 loads the same file as player 1 with its volume at
                    ' 0, so only player 1 is heard from that pair.
                    CreatePic12.cmplayer12.settings.volume = 0
                    CreatePic12.cmplayer12.URL = ChordsDJList1.SelectedItem
                    ' Each timer is enabled only after its player's URL has been assigned.
                    Timer8.Enabled = True

                    Dim iiy10001, maxitemsHere As Integer
                    iiy10001 = ChordsDJList2.SelectedIndex
                    ' Because randomber2 is the same object, this Next call continues list 1's
                    ' sequence. Lists 1 and 2 can still land on the same index, since nothing
                    ' keeps the two picks apart.
                    Dim randomber2 As Random = randomber
                    ' This inner Try covers only the count, the draw and the index change. The
                    ' volume, URL and timer lines after it sit outside, so a throw there goes to
                    ' the outer Catch and skips lists 3 and 4, the thirty ListBoxes and the
                    ' buttons.
                    Try
                        ' On a first call list 2 holds exactly list 1's entries, so this range
                        ' matches list 1's. After a repeat call list 2 is longer, and the draw
                        ' spans its whole length.
                        maxitemsHere = CInt(ChordsDJList2.Items.Count)
                        randomnum.Text = randomber2.Next(1, maxitemsHere + 1)
                        ChordsDJList2.SelectedIndex = CInt(randomnum.Text) - 1
                    Catch
                    End Try
                    ' Each player takes its volume from its own track bar on frmMain: player 2
                    ' from PlayerTrackBar2, player 3 from PlayerTrackBar3, and player 4 from
                    ' PlayerTrackBar4.
                    cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
                    ' Player 2 reads list 2's pick, not list 1's. So on a first call the four
                    ' players start on separately drawn entries of the same path set.
                    cmplayer2.URL = ChordsDJList2.SelectedItem
                    Timer12.Enabled = True

                    Dim iiy1000, maxitemsHereHereh As Integer
                    iiy1000 = ChordsDJList3.SelectedIndex
                    Dim randomber3 As Random = randomber
                    Try
                        ' The third value from the shared generator decides list 3's pick. Its
                        ' range comes from list 3's own count.
                        maxitemsHereHereh = CInt(ChordsDJList3.Items.Count)
                        randomnum.Text = randomber3.Next(1, maxitemsHereHereh + 1)
                        ChordsDJList3.SelectedIndex = CInt(randomnum.Text) - 1
                    Catch
                    End Try
                    cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
                    cmplayer3.URL = ChordsDJList3.SelectedItem
                    Timer14.Enabled = True

                    Dim iiy100, maxitemsHereHerer As Integer
                    iiy100 = ChordsDJList4.SelectedIndex
                    Dim randomber4 As Random = randomber
                    Try
                        maxitemsHereHerer = CInt(ChordsDJList4.Items.Count)
                        randomnum.Text = randomber4.Next(1, maxitemsHereHerer + 1)
                        ChordsDJList4.SelectedIndex = CInt(randomnum.Text) - 1
                    Catch
                    End Try
                    ' CreatePic12 is shown, its player is filled to the form, and the form is
                    ' minimized. Its player volume is set to 0 again after Show.
                    CreatePic12.Show()
                    ' Dock = Fill sizes the player to the whole client area of CreatePic12 and
                    ' keeps it matched when that form is resized.
                    CreatePic12.cmplayer12.Dock = DockStyle.Fill
                    ' The window state is set after Show, so the form is displayed first and then
                    ' minimized.
                    CreatePic12.WindowState = FormWindowState.Minimized
                    CreatePic12.cmplayer12.settings.volume = 0
                    ' Opacity is a fraction from 0 to 1, and a value above 1 is held at 1, so 100
                    ' leaves the form fully opaque.
                    CreatePic12.Opacity = 100
                    ' List 4's player starts only after CreatePic12 has been shown, minimized and
                    ' muted.
                    cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
                    ' If Show or any of the CreatePic12 steps above throws, the outer Catch skips
                    ' player 4, Timer15, the thirty ListBoxes and the buttons. Players 1 to 3 are
                    ' already loaded by then.
                    cmplayer4.URL = ChordsDJList4.SelectedItem
                    Timer15.Enabled = True
                End If
            Else
                ' Adds .m4a and .mp4 to the XP set. "*mpeg1*" matches "mpeg1" anywhere in a file
                ' name, not only as the extension, and "*.m4a*" admits names that continue past
                ' .m4a.
                For Each foundFilemusicsswinx As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyMusic, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories, "*mpeg1*", "*.m4a*", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ChordsDJList1.Items.Add(foundFilemusicsswinx)
                Next
                ' The desktop search uses the same eleven patterns as My Music. On these systems a
                ' desktop .mp4 file is listed, while the XP branch passes over it.
                For Each foundFiledesktop As String In My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.Desktop, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories,
            "*mpeg1*", "*.m4a*", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                    ChordsDJList1.Items.Add(foundFiledesktop)
                Next
                Dim files As String
                files = "C:\CmMusic"
                ' The same rule as the XP branch applies: C:\CmMusic is searched only when it
                ' exists, so if it is missing, E:, F: and the players are still reached.
                If My.Computer.FileSystem.DirectoryExists(files) Then
                    ' Both *mpeg1* and *.mpeg1 appear in this pattern list. Every name that
                    ' *.mpeg1 matches also contains mpeg1, so the second pattern matches no name
                    ' that the first misses.
                    For Each foundFilemusicss As String In My.Computer.FileSystem.GetFiles(files, Microsoft.VisualBasic.FileIO.SearchOption.SearchAllSubDirectories,
                    "*mpeg1*", "*.m4a*", "*.mp4", "*.mp3", "*.wma", "*.wav", "*.mpeg1", "*.mpg", "*.avi", "*.mpeg", "*.wmv")
                        ChordsDJList1.Items.Add(foundFilemusicss)
                    Next
                End If

                ' fikles serves only folder 1. Folders 2 to 10 below each declare their own path
                ' local inside their If, so no block reads another block's path.
                Dim fikles As String
                ' The E: and F: blocks here match the XP branch except for the two extra patterns
                ' at the head of each folder.
                If My.Computer.FileSystem.DirectoryExists("E:\") Then
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections1") Then
                        ' Each existing E: folder gets ten GetFiles calls here, against eight in
                        ' the XP branch.
                        fikles = "E:\CmMusic\ClicSelections1"
                        ' In each folder, .m4a and .mp4 are added first, ahead of the patterns
                        ' shared with the XP branch, so they take the lowest indexes within that
                        ' folder's block.
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles, "*.mp4*"))

                        ' The shared groups start after the m4a and mp4 groups. For example, a
                        ' folder holding 2 .m4a, 1 .mp4 and 4 .mp3 files places its first mp3
                        ' three entries into its block here. On XP, where the first two groups do
                        ' not exist, that mp3 opens the block.
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles, "*.wav*"))
                        ' WithoutDotMpeg is applied to the mpeg1 call in this branch as well, so
                        ' clip.mpeg1 is left for the *.mpeg* call further down.
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(fikles, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles, "*.wmv*"))
                    End If


                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections2") Then
                        Dim fikles2 As String
                        fikles2 = "E:\CmMusic\ClicSelections2"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles2, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles2, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles2, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles2, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles2, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(fikles2, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles2, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles2, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles2, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles2, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections3") Then
                        Dim fikles4 As String
                        fikles4 = "E:\CmMusic\ClicSelections3"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles4, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles4, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles4, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles4, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles4, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(fikles4, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles4, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles4, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles4, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles4, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections4") Then
                        Dim fikles5 As String
                        fikles5 = "E:\CmMusic\ClicSelections4"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles5, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles5, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(fikles5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections5") Then
                        Dim fikles6 As String
                        fikles6 = "E:\CmMusic\ClicSelections5"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles6, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles6, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles6, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles6, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles6, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(fikles6, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles6, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles6, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles6, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles6, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections6") Then
                        Dim fikles7 As String
                        fikles7 = "E:\CmMusic\ClicSelections6"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles7, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles7, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles7, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles7, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles7, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(fikles7, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles7, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles7, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles7, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles7, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections7") Then
                        Dim fikles8 As String
                        fikles8 = "E:\CmMusic\ClicSelections7"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles8, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles8, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles8, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles8, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles8, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(fikles8, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles8, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles8, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles8, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles8, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections8") Then
                        Dim fikles9 As String
                        fikles9 = "E:\CmMusic\ClicSelections8"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles9, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles9, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles9, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles9, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles9, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(fikles9, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles9, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles9, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles9, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles9, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections9") Then
                        Dim fikles10 As String
                        fikles10 = "E:\CmMusic\ClicSelections9"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles10, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles10, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles10, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles10, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles10, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(fikles10, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles10, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles10, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles10, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles10, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("E:\CmMusic\ClicSelections10") Then
                        Dim fikles11 As String
                        fikles11 = "E:\CmMusic\ClicSelections10"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles11, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles11, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles11, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles11, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles11, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(fikles11, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles11, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles11, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles11, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(fikles11, "*.wmv*"))
                    End If
                End If

                ' F:\ is tested separately from E:\. With E: absent and F: present, the F: entries
                ' follow the C:\CmMusic entries directly.
                If My.Computer.FileSystem.DirectoryExists("F:\") Then
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections1") Then
                        Dim file0 As String
                        file0 = "F:\CmMusic\ClicSelections1"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file0, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file0, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file0, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file0, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file0, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(file0, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file0, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file0, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file0, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file0, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections2") Then
                        Dim file2 As String
                        file2 = "F:\CmMusic\ClicSelections2"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file2, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file2, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file2, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file2, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file2, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(file2, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file2, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file2, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file2, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file2, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections3") Then
                        Dim file4 As String
                        file4 = "F:\CmMusic\ClicSelections3"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file4, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file4, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file4, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file4, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file4, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(file4, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file4, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file4, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file4, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file4, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections4") Then
                        Dim file5 As String
                        file5 = "F:\CmMusic\ClicSelections4"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file5, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file5, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file5, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file5, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file5, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(file5, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file5, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file5, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file5, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file5, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections5") Then
                        Dim file6 As String
                        file6 = "F:\CmMusic\ClicSelections5"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file6, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file6, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file6, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file6, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file6, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(file6, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file6, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file6, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file6, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file6, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections6") Then
                        Dim file9 As String
                        file9 = "F:\CmMusic\ClicSelections6"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file9, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file9, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file9, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file9, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file9, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(file9, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file9, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file9, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file9, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file9, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections7") Then
                        Dim file7 As String
                        file7 = "F:\CmMusic\ClicSelections7"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file7, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file7, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file7, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file7, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file7, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(file7, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file7, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file7, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file7, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file7, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections8") Then
                        Dim file8 As String
                        file8 = "F:\CmMusic\ClicSelections8"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file8, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file8, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file8, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file8, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file8, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(file8, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file8, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file8, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file8, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file8, "*.wmv*"))
                    End If
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections9") Then
                        Dim file1 As String
                        file1 = "F:\CmMusic\ClicSelections9"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file1, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file1, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file1, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file1, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file1, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(file1, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file1, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file1, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file1, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file1, "*.wmv*"))
                    End If
                    ' F: folder 10 is the last source searched, so when it exists, its .wmv group
                    ' ends the list for this call.
                    If My.Computer.FileSystem.DirectoryExists("F:\CmMusic\ClicSelections10") Then
                        Dim file3 As String
                        file3 = "F:\CmMusic\ClicSelections10"
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file3, "*.m4a*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file3, "*.mp4*"))

                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file3, "*.mp3*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file3, "*.wma*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file3, "*.wav*"))
                        ChordsDJList1.Items.AddRange(WithoutDotMpeg(Directory.GetFiles(file3, "*mpeg1*")))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file3, "*.mpg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file3, "*.avi*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file3, "*.mpeg*"))
                        ChordsDJList1.Items.AddRange(Directory.GetFiles(file3, "*.wmv*"))
                    End If
                End If

                ' As in the XP branch, an empty list keeps no selection.
                If ChordsDJList1.SelectedIndex = "-1" And ChordsDJList1.Items.Count > 0 Then
                    ' This runs only while list 1 has no selection. A repeat call that finds list
                    ' 1 already selected skips it, and any change of selection is left to the
                    ' random pick below.
                    ChordsDJList1.SelectedIndex = "0"
                End If
                ' The counts are read only after the whole search, so a throw partway through the
                ' search leaves these labels at their previous values.
                PiclistboxLbQty1.Text = (ChordsDJList1.Items.Count)
                frmMain.MainSelQty.Text = (ChordsDJList1.Items.Count)
                ' Lists 2 to 5 receive list 1's entries only once the search is finished. A failed
                ' search leaves them as they were, even though list 1 may already hold part of the
                ' new paths.
                ChordsDJList2.Items.AddRange(ChordsDJList1.Items)
                ChordsDJList3.Items.AddRange(ChordsDJList1.Items)
                ChordsDJList4.Items.AddRange(ChordsDJList1.Items)
                ChordsDJList5.Items.AddRange(ChordsDJList1.Items)
                If ChordsDJList2.SelectedIndex = "-1" And ChordsDJList2.Items.Count > 0 Then
                    ChordsDJList2.SelectedIndex = "0"
                End If
                PiclistboxLbQty2.Text = (ChordsDJList2.Items.Count)
                frmMain.LeftSideQty.Text = (ChordsDJList2.Items.Count)

                If ChordsDJList3.SelectedIndex = "-1" And ChordsDJList3.Items.Count > 0 Then
                    ChordsDJList3.SelectedIndex = "0"
                End If
                PiclistboxLbQty3.Text = (ChordsDJList3.Items.Count)
                frmMain.RightSideQty.Text = (ChordsDJList3.Items.Count)

                If ChordsDJList4.SelectedIndex = "-1" And ChordsDJList4.Items.Count > 0 Then
                    ChordsDJList4.SelectedIndex = "0"
                End If
                PiclistboxLbQty4.Text = (ChordsDJList4.Items.Count)
                frmMain.BottomRightQty.Text = (ChordsDJList4.Items.Count)

                If ChordsDJList5.SelectedIndex = "-1" And ChordsDJList5.Items.Count > 0 Then
                    ChordsDJList5.SelectedIndex = "0"
                End If
                PiclistboxLbQty5.Text = (ChordsDJList5.Items.Count)
                ' From here to the end of the block, the steps repeat the XP branch line for line.
                ' A change to one branch needs the same change in the other, or the two systems
                ' will behave differently.
                If ChordsDJList1.Items.Count > 0 Then
                    ' This test reads list 1's count after lists 2 to 5 were filled from it. When
                    ' it is false, none of the five lists got anything new in this call.
                    Dim iiy100011, maxitemsHereHere As Integer
                    iiy100011 = ChordsDJList1.SelectedIndex
                    Dim randomber As New Random

                    Try
                        maxitemsHereHere = CInt(ChordsDJList1.Items.Count)
                        ' The range works as in the XP branch: 25 entries give Next(1, 26), a draw
                        ' from 1 to 25, and an index from 0 to 24.
                        randomnum.Text = randomber.Next(1, maxitemsHereHere + 1)

                        ' The index is read back from randomnum's text, not from the drawn number,
                        ' so the index set is always one less than the number that control shows
                        ' at that moment.
                        ChordsDJList1.SelectedIndex = CInt(randomnum.Text) - 1
                    Catch
                    End Try

                    ' The track bar value is read once here. This method does not link the bar to
                    ' the player afterwards.
                    cmplayer1.settings.volume = frmMain.PlayerTrackBar.Value
                    cmplayer1.URL = ChordsDJList1.SelectedItem
                    ' Volume 0 is set before the URL so the mirrored file never plays aloud on
                    ' CreatePic12.
                    CreatePic12.cmplayer12.settings.volume = 0
                    CreatePic12.cmplayer12.URL = ChordsDJList1.SelectedItem
                    Timer8.Enabled = True

                    Dim iiy10001, maxitemsHere As Integer
                    iiy10001 = ChordsDJList2.SelectedIndex
                    Dim randomber2 As Random = randomber
                    Try
                        ' List 2's range comes from its own count. After repeated calls, list 2 is
                        ' longer than list 1, so it can draw an index that list 1's draw could not
                        ' reach.
                        maxitemsHere = CInt(ChordsDJList2.Items.Count)
                        randomnum.Text = randomber2.Next(1, maxitemsHere + 1)

                        ChordsDJList2.SelectedIndex = CInt(randomnum.Text) - 1
                    Catch
                    End Try
                    cmplayer2.settings.volume = frmMain.PlayerTrackBar2.Value
                    cmplayer2.URL = ChordsDJList2.SelectedItem
                    Timer12.Enabled = True

                    Dim iiy1000, maxitemsHereHereh As Integer
                    iiy1000 = ChordsDJList3.SelectedIndex
                    Dim randomber3 As Random = randomber
                    Try
                        maxitemsHereHereh = CInt(ChordsDJList3.Items.Count)
                        randomnum.Text = randomber3.Next(1, maxitemsHereHereh + 1)

                        ChordsDJList3.SelectedIndex = CInt(randomnum.Text) - 1
                    Catch
                    End Try
                    cmplayer3.settings.volume = frmMain.PlayerTrackBar3.Value
                    cmplayer3.URL = ChordsDJList3.SelectedItem
                    Timer14.Enabled = True

                    Dim iiy100, maxitemsHereHerer As Integer
                    iiy100 = ChordsDJList4.SelectedIndex
                    Dim randomber4 As Random = randomber
                    Try
                        maxitemsHereHerer = CInt(ChordsDJList4.Items.Count)
                        randomnum.Text = randomber4.Next(1, maxitemsHereHerer + 1)
                        ChordsDJList4.SelectedIndex = CInt(randomnum.Text) - 1
                    Catch
                    End Try
                    ' CreatePic12 is shown in this branch too, after players 1 to 3 are loaded.
                    ' Its player was given list 1's path above, before the form appeared.
                    CreatePic12.Show()
                    CreatePic12.cmplayer12.Dock = DockStyle.Fill
                    CreatePic12.WindowState = FormWindowState.Minimized
                    CreatePic12.cmplayer12.settings.volume = 0
                    CreatePic12.Opacity = 100
                    cmplayer4.settings.volume = frmMain.PlayerTrackBar4.Value
                    cmplayer4.URL = ChordsDJList4.SelectedItem
                    Timer15.Enabled = True
                End If
            End If
            ' This runs after either branch. Each of the thirty lists gets the full set of paths
            ' from list 1, appended after any earlier contents, so later calls leave them longer
            ' than list 1's first count.
            ListBox1.Items.AddRange(ChordsDJList1.Items)
            ' All thirty ListBoxes receive the same contents in the same order. Only the index
            ' chosen for each one below sets them apart.
            ListBox2.Items.AddRange(ChordsDJList1.Items)
            ListBox3.Items.AddRange(ChordsDJList1.Items)
            ListBox4.Items.AddRange(ChordsDJList1.Items)
            ListBox5.Items.AddRange(ChordsDJList1.Items)
            ListBox6.Items.AddRange(ChordsDJList1.Items)
            ListBox7.Items.AddRange(ChordsDJList1.Items)
            ListBox8.Items.AddRange(ChordsDJList1.Items)
            ListBox9.Items.AddRange(ChordsDJList1.Items)
            ListBox10.Items.AddRange(ChordsDJList1.Items)
            ListBox11.Items.AddRange(ChordsDJList1.Items)
            ListBox12.Items.AddRange(ChordsDJList1.Items)
            ListBox13.Items.AddRange(ChordsDJList1.Items)
            ListBox14.Items.AddRange(ChordsDJList1.Items)
            ListBox15.Items.AddRange(ChordsDJList1.Items)
            ListBox16.Items.AddRange(ChordsDJList1.Items)
            ListBox17.Items.AddRange(ChordsDJList1.Items)
            ListBox18.Items.AddRange(ChordsDJList1.Items)
            ListBox19.Items.AddRange(ChordsDJList1.Items)
            ListBox20.Items.AddRange(ChordsDJList1.Items)
            ListBox21.Items.AddRange(ChordsDJList1.Items)
            ListBox22.Items.AddRange(ChordsDJList1.Items)
            ListBox23.Items.AddRange(ChordsDJList1.Items)
            ListBox24.Items.AddRange(ChordsDJList1.Items)
            ListBox25.Items.AddRange(ChordsDJList1.Items)
            ListBox26.Items.AddRange(ChordsDJList1.Items)
            ListBox27.Items.AddRange(ChordsDJList1.Items)
            ListBox28.Items.AddRange(ChordsDJList1.Items)
            ListBox29.Items.AddRange(ChordsDJList1.Items)
            ListBox30.Items.AddRange(ChordsDJList1.Items)
            ' ListBox n is set to index n - 1 when it holds at least n entries. A list with fewer
            ' keeps its current selection, and the button text and focus steps below still run.
            If ListBox1.Items.Count > 0 Then ListBox1.SelectedIndex = "0"
            ' With 12 paths found on a first call, ListBox1 to ListBox12 get indexes 0 to 11, and
            ' ListBox13 to ListBox30 are left with no selection.
            If ListBox2.Items.Count > 1 Then ListBox2.SelectedIndex = "1"
            If ListBox3.Items.Count > 2 Then ListBox3.SelectedIndex = "2"
            If ListBox4.Items.Count > 3 Then ListBox4.SelectedIndex = "3"
            If ListBox5.Items.Count > 4 Then ListBox5.SelectedIndex = "4"
            If ListBox6.Items.Count > 5 Then ListBox6.SelectedIndex = "5"
            If ListBox7.Items.Count > 6 Then ListBox7.SelectedIndex = "6"
            If ListBox8.Items.Count > 7 Then ListBox8.SelectedIndex = "7"
            If ListBox9.Items.Count > 8 Then ListBox9.SelectedIndex = "8"
            If ListBox10.Items.Count > 9 Then ListBox10.SelectedIndex = "9"
            If ListBox11.Items.Count > 10 Then ListBox11.SelectedIndex = "10"
            If ListBox12.Items.Count > 11 Then ListBox12.SelectedIndex = "11"
            If ListBox13.Items.Count > 12 Then ListBox13.SelectedIndex = "12"
            If ListBox14.Items.Count > 13 Then ListBox14.SelectedIndex = "13"
            If ListBox15.Items.Count > 14 Then ListBox15.SelectedIndex = "14"
            If ListBox16.Items.Count > 15 Then ListBox16.SelectedIndex = "15"
            If ListBox17.Items.Count > 16 Then ListBox17.SelectedIndex = "16"
            If ListBox18.Items.Count > 17 Then ListBox18.SelectedIndex = "17"
            If ListBox19.Items.Count > 18 Then ListBox19.SelectedIndex = "18"
            If ListBox20.Items.Count > 19 Then ListBox20.SelectedIndex = "19"
            If ListBox21.Items.Count > 20 Then ListBox21.SelectedIndex = "20"
            If ListBox22.Items.Count > 21 Then ListBox22.SelectedIndex = "21"
            If ListBox23.Items.Count > 22 Then ListBox23.SelectedIndex = "22"
            If ListBox24.Items.Count > 23 Then ListBox24.SelectedIndex = "23"
            If ListBox25.Items.Count > 24 Then ListBox25.SelectedIndex = "24"
            If ListBox26.Items.Count > 25 Then ListBox26.SelectedIndex = "25"
            If ListBox27.Items.Count > 26 Then ListBox27.SelectedIndex = "26"
            If ListBox28.Items.Count > 27 Then ListBox28.SelectedIndex = "27"
            If ListBox29.Items.Count > 28 Then ListBox29.SelectedIndex = "28"
            ' Take a second call that finds the same 40 files: list 1 then holds 80 entries and
            ' each ListBox 120. Index 29 still falls among the first call's entries, so ListBox30
            ' selects the same path as before.
            If ListBox30.Items.Count > 29 Then ListBox30.SelectedIndex = "29"
            ' Each button shows the full path string as found, not just the file name. Because the
            ' lists keep search order, the thirty buttons show the first thirty files found, which
            ' come from My Music first whenever it holds that many.
            RadioButton31.Text = ListBox1.SelectedItem
            ' SelectedItem is converted to text implicitly. A list with no selection yields
            ' Nothing, which leaves the button's text empty.
            RadioButton32.Text = ListBox2.SelectedItem
            RadioButton33.Text = ListBox3.SelectedItem
            RadioButton34.Text = ListBox4.SelectedItem
            RadioButton35.Text = ListBox5.SelectedItem
            RadioButton36.Text = ListBox6.SelectedItem
            RadioButton37.Text = ListBox7.SelectedItem
            RadioButton38.Text = ListBox8.SelectedItem
            RadioButton39.Text = ListBox9.SelectedItem
            RadioButton40.Text = ListBox10.SelectedItem
            RadioButton41.Text = ListBox11.SelectedItem
            RadioButton42.Text = ListBox12.SelectedItem
            RadioButton43.Text = ListBox13.SelectedItem
            RadioButton44.Text = ListBox14.SelectedItem
            RadioButton45.Text = ListBox15.SelectedItem
            RadioButton46.Text = ListBox16.SelectedItem
            RadioButton47.Text = ListBox17.SelectedItem
            RadioButton48.Text = ListBox18.SelectedItem
            RadioButton49.Text = ListBox19.SelectedItem
            RadioButton50.Text = ListBox20.SelectedItem
            RadioButton51.Text = ListBox21.SelectedItem
            RadioButton52.Text = ListBox22.SelectedItem
            RadioButton53.Text = ListBox23.SelectedItem
            RadioButton54.Text = ListBox24.SelectedItem
            RadioButton55.Text = ListBox25.SelectedItem
            RadioButton56.Text = ListBox26.SelectedItem
            RadioButton57.Text = ListBox27.SelectedItem
            RadioButton58.Text = ListBox28.SelectedItem
            RadioButton59.Text = ListBox29.SelectedItem
            ' Buttons pair with lists by position, RadioButton30 + n taking ListBox n. When at
            ' least 30 paths were found on a first call, RadioButton60 shows the thirtieth.
            RadioButton60.Text = ListBox30.SelectedItem
            ' While FrontPage is visible, the method ends here, so neither this form nor
            ' CreateText13 takes focus.
            If FrontPage.Visible = True Then
                ' Exit Sub inside the Try leaves without reaching the Catch. By this point every
                ' earlier step, including the thirty button texts, has run.
                Exit Sub
            End If
            ' This form takes focus first. When CreateText13's Panel1 is visible, CreateText13
            ' then takes focus, so in that case it ends up with the focus.
            Me.Focus()
            ' Control.Visible reports False when the panel or any of its parents is hidden, so
            ' this test also fails while CreateText13 itself is not shown.
            If CreateText13.Panel1.Visible = True Then
                CreateText13.Focus()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Filters a path array down to the entries whose file name does not contain .mpeg in any
    ''' letter case. It returns a new array and leaves the input untouched. Array.FindAll keeps the
    ''' input order, and an empty input gives an empty result.
    ''' </summary>
    Private Function WithoutDotMpeg(ByVal paths As String()) As String()
        ' Only the part after the last separator is tested, so a .mpeg in a folder name has no
        ' effect. For clip.mpeg1, IndexOf returns 4 and the path is dropped. For tape_mpeg1 it
        ' returns -1 and the path is kept.
        Return Array.FindAll(paths, Function(p) Path.GetFileName(p).IndexOf(".mpeg", StringComparison.OrdinalIgnoreCase) < 0)
    End Function

End Class
