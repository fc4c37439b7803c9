''' <summary>
''' The sign-in, the subscription gate and the update check, through the program's own code and the
''' stand-in server of stubs/ (started by .ci/run). Message boxes the program shows are answered
''' from a second thread, as a user would click them.
''' </summary>
Public Class ServerJobsTests
    ''' <summary>The default form instances, which belong to the thread that asks: use on the UI thread.</summary>
    Private Shared ReadOnly Property forms As DordaRix.My.MyProject.MyForms
        Get
            Return DordaRix.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A file of the stand-in server's folder stubs/web.</summary>
    Friend Shared Function Served(relative As String) As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until Directory.Exists(Path.Combine(dir.FullName, "stubs", "web"))
            dir = dir.Parent
        Loop
        Return Path.Combine(dir.FullName, "stubs", "web", relative)
    End Function

    ''' <summary>Serves the test's own text for the file while the action runs, then the file's own again.</summary>
    Friend Shared Sub ServingOwn(relative As String, text As String, action As Action)
        Dim file = Served(relative)
        Dim original = IO.File.ReadAllText(file)
        IO.File.WriteAllText(file, text)
        Try
            action()
        Finally
            IO.File.WriteAllText(file, original)
        End Try
    End Sub

    <Fact>
    Public Sub SignInRefusesAWrongPasswordAcceptsTheDemoAccountAndSignsOut()
        Dim login = Ui.Get(Function() forms.progressload)
        Ui.Run(Sub()
                   login.Show()
                   forms.CreateText14.Hide()
                   DordaRix.My.MySettings.Default.SignStatus = ""
                   login.User.Text = "demo"
                   login.Password.Text = "wrong"
               End Sub)
        Dim texts = Dialogs.Answer(Sub() login.MouseClicSIgnIn.PerformClick(), DialogResult.OK)
        Assert.Contains(texts, Function(t) t.StartsWith("Invalid Login"))
        Assert.False(Ui.Get(Function() forms.CreateText14.Visible))
        Assert.NotEqual("Active", DordaRix.My.MySettings.Default.SignStatus)
        ' A piece of the account's line is no account, by the button or by Enter.
        For Each signIn As Action In {Sub() login.MouseClicSIgnIn.PerformClick(), Sub() Raise(login.Password, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))}
            Ui.Run(Sub()
                       login.User.Text = "emo"
                       login.Password.Text = "demo20"
                   End Sub)
            Assert.Contains(Dialogs.Answer(signIn, DialogResult.OK), Function(t) t.StartsWith("Invalid Login"))
            Assert.False(Ui.Get(Function() forms.CreateText14.Visible))
        Next

        Ui.Run(Sub()
                   login.User.Text = "demo"
                   login.Password.Text = "demo2024"
                   login.MouseClicSIgnIn.PerformClick()
                   Assert.True(forms.CreateText14.Visible)
                   Assert.Equal("Active", DordaRix.My.MySettings.Default.SignStatus)
                   Assert.True(login.User.ReadOnly)

                   login.signout.PerformClick()
                   Assert.Equal("", login.User.Text)
                   Assert.Equal("", login.Password.Text)
                   Assert.False(login.User.ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Public Sub UMixGateOffersThePriceRefusesAnUnlistedUserAndOpensFrmMainForAListedOne()
        Dim uMix = Ui.Get(Function() forms.CreatePic5.uMix)
        Dim login = Ui.Get(Function() forms.progressload)
        Ui.Run(Sub()
                   forms.frmMain.Hide()
                   login.User.Text = ""
                   login.Password.Text = ""
                   DordaRix.My.MySettings.Default.SignStatus = ""
               End Sub)
        ' Not signed in: the price from MessageSubscription.txt and the offer.
        Dim texts = Dialogs.Answer(Sub() uMix.PerformClick(), DialogResult.No)
        Assert.Contains(texts, Function(t) t.Contains("just a: $4.99 subscription plan"))

        ' Signed in, but the served usersPermit.txt lists nobody: refused, then the offer.
        Ui.Run(Sub()
                   login.User.Text = "demo"
                   login.Password.Text = "demo2024"
                   DordaRix.My.MySettings.Default.SignStatus = "Active"
               End Sub)
        texts = Dialogs.Answer(Sub() uMix.PerformClick(), DialogResult.No)
        Assert.Contains(texts, Function(t) t.StartsWith("To use this feature you must have a Subscription Plan"))
        Assert.Contains(texts, Function(t) t.Contains("[$4.99 subscription plan. ]"))
        Assert.False(Ui.Get(Function() forms.frmMain.Visible))

        ' The test's own list names the user: frmMain opens.
        ServingOwn("files.example/Body/usersPermit.txt", "demo:demo2024" & vbLf,
                   Sub() Assert.Empty(Dialogs.Answer(Sub() uMix.PerformClick(), DialogResult.No)))
        Assert.True(Ui.Get(Function() forms.frmMain.Visible))
        Ui.Run(Sub()
                   forms.frmMain.Hide()
                   DordaRix.My.MySettings.Default.SignStatus = ""
               End Sub)
    End Sub

    <Fact>
    Public Sub UpdateCheckOffersANewerVersionAndShowsPersonalForTheSame()
        Dim timer = Ui.Get(Function() forms.CreatePic5.Timer251)
        Dim tick As Action = Sub() GetType(Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
        Ui.Run(Sub() forms.Personal.Close())

        ' A newer version served: the offer to download it; "No" goes on to Personal.
        Dim texts As List(Of String) = Nothing
        ServingOwn("updates.example/ULink/Body/ULinkVersion.txt", "8.0.0.3",
                   Sub() texts = Dialogs.Answer(tick, DialogResult.No))
        Assert.Contains(texts, Function(t) t.StartsWith("Newer version available!"))

        ' The same version: no offer, Personal shows.
        Ui.Run(Sub() forms.Personal.Close())
        Assert.Empty(Dialogs.Answer(tick, DialogResult.No))
        Assert.True(Ui.Get(Function() forms.Personal.Visible))
    End Sub

    ''' <summary>The selector files on the server decide what FrontPage's panes show; an empty one gives the built-in art.</summary>
    <Fact>
    Public Sub SelectorFilesDecideWhatThePanesShow()
        Dim promos = "files.photoboard.example/ClicBrowse/PROMOPICS/"
        ServingOwn(promos & "IndividualSelectors/FrontPageRightText.txt", "Own promo text",
                   Sub() Ui.Run(Sub()
                                    Dim front = forms.FrontPage
                                    front.Show()
                                    front.FrontLeftPic.Image = Nothing
                                    front.FrontPageTxt2.Text = ""
                                    Ui.Raise(front, "OnLoad", EventArgs.Empty)
                                    ' The served selectors: "Picture1" on the left gives the served cover, "WebText2" on the right the served text.
                                    Assert.Equal(New Size(64, 48), front.FrontLeftPic.Image.Size)
                                    Assert.Equal("Own promo text", front.FrontPageTxt2.Text)
                                    Assert.True(front.FrontPageTxt2.Visible)
                                End Sub))
        ' An empty selector gives the built-in art.
        ServingOwn(promos & "FrontPageSelector/FrontPageLeftSelection.txt", "",
                   Sub() Ui.Run(Sub()
                                    Dim front = forms.FrontPage
                                    Ui.Raise(front, "OnLoad", EventArgs.Empty)
                                    Assert.Equal(DordaRix.My.Resources.FinalArt2.Size, front.FrontLeftPic.Image.Size)
                                End Sub))
    End Sub
End Class
