''' <summary>
''' Starts the program once for all tests, the way My.Application does: the splash screen, then the
''' main form CreatePic5, whose Load shows FrontPage and scans the media folders. Short WAV files and
''' pictures are made first in the folders the program scans.
''' </summary>
Public Module Program
    Public Splash As Object
    Public FrontPageShownAtStart As Boolean
    Private started As Boolean

    Public Sub Start()
        If started Then Return
        For Each folder In {Environment.GetFolderPath(Environment.SpecialFolder.MyMusic), Environment.GetFolderPath(Environment.SpecialFolder.MyPictures), Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), "C:\CmMusic", "C:\CmPictures"}
            Directory.CreateDirectory(folder)
        Next
        Wav(Path.Combine("C:\CmMusic", "one.wav"), 1)
        Wav(Path.Combine("C:\CmMusic", "two.wav"), 2)
        Using picture As New Drawing.Bitmap(8, 8)
            picture.Save(Path.Combine("C:\CmPictures", "one.png"))
            picture.Save(Path.Combine("C:\CmPictures", "two.png"))
        End Using
        Ui.Run(Sub()
                   Dim app As New DordaRix.My.MyApplication()
                   Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
                   GetType(DordaRix.My.MyApplication).GetMethod("OnCreateSplashScreen", flags).Invoke(app, Nothing)
                   GetType(DordaRix.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                   Splash = GetType(DordaRix.My.MyApplication).GetProperty("SplashScreen", flags).GetValue(app)
                   CType(GetType(DordaRix.My.MyApplication).GetProperty("MainForm", flags).GetValue(app), Form).Show()
                   FrontPageShownAtStart = DordaRix.My.MyProject.Forms.FrontPage.Visible
               End Sub)
        started = True
    End Sub

    ''' <summary>Writes a silent 8 kHz mono WAV file of the given length.</summary>
    Public Sub Wav(path As String, seconds As Integer)
        Using w As New BinaryWriter(File.Create(path))
            Dim size = 8000 * seconds
            w.Write("RIFF".ToCharArray()) : w.Write(36 + size) : w.Write("WAVEfmt ".ToCharArray())
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000) : w.Write(CShort(1)) : w.Write(CShort(8))
            w.Write("data".ToCharArray()) : w.Write(size) : w.Write(New Byte(size - 1) {})
        End Using
    End Sub

    Public ReadOnly Property Main As DordaRix.CreatePic5
        Get
            Return DordaRix.My.MyProject.Forms.CreatePic5
        End Get
    End Property
End Module
