Partial Class CreatePic5
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Creates every control of the form, runs the designer parts that set them up, and places
    ''' the controls that no part places on the form itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ActivateMultipleVideos = New System.Windows.Forms.PictureBox()
        Me.ResizersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpareTableLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.WebAddressColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorderToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InsetDoubleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SenderGroupBox = New System.Windows.Forms.GroupBox()
        Me.ChordsDJList1 = New System.Windows.Forms.ListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQty1 = New System.Windows.Forms.Label()
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.randomnum = New System.Windows.Forms.Label()
        Me.PlayerSoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TransitionList = New System.Windows.Forms.ListBox()
        Me.PicturesQty = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.CreatePictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.RunningMan = New System.Windows.Forms.PictureBox()
        Me.cmplayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ChordsDJList2 = New System.Windows.Forms.ListBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ChordsDJList4 = New System.Windows.Forms.ListBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ChordsDJList3 = New System.Windows.Forms.ListBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQty2 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQty3 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQty4 = New System.Windows.Forms.Label()
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        Me.ActivateCurrentVideo = New System.Windows.Forms.PictureBox()
        Me.Timer14 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer15 = New System.Windows.Forms.Timer(Me.components)
        Me.cmplayer3 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.cmplayer4 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.cmplayer5 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer16 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ChordsDJList5 = New System.Windows.Forms.ListBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQty5 = New System.Windows.Forms.Label()
        Me.VideosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MP3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WmaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VIDEOSToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddVideosToList = New System.Windows.Forms.PictureBox()
        Me.NextSelection = New System.Windows.Forms.PictureBox()
        Me.CreatePictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Timer17 = New System.Windows.Forms.Timer(Me.components)
        Me.SoundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnnotationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreatePictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PostToDordaRixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rbDirection = New System.Windows.Forms.GroupBox()
        Me.rbLR = New System.Windows.Forms.RadioButton()
        Me.rbRL = New System.Windows.Forms.RadioButton()
        Me.rbTB = New System.Windows.Forms.RadioButton()
        Me.rbBT = New System.Windows.Forms.RadioButton()
        Me.gbStyle = New System.Windows.Forms.GroupBox()
        Me.txtSpeed = New System.Windows.Forms.TextBox()
        Me.chkHide = New System.Windows.Forms.CheckBox()
        Me.chkCenter = New System.Windows.Forms.CheckBox()
        Me.chkSlide = New System.Windows.Forms.CheckBox()
        Me.chkBlend = New System.Windows.Forms.CheckBox()
        Me.chkActivate = New System.Windows.Forms.CheckBox()
        Me.btnAnimate = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Timer18 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.BorderPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.BorderPictureBox4 = New System.Windows.Forms.PictureBox()
        Me.BorderPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BorderPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Timer19 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer20 = New System.Windows.Forms.Timer(Me.components)
        Me.ViewModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaximizedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorderStyleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FixedSingleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoneToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortraitControlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PausedModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreatePictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.SplitPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.SplitPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ListBox31 = New System.Windows.Forms.ListBox()
        Me.ListBox32 = New System.Windows.Forms.ListBox()
        Me.ListBox33 = New System.Windows.Forms.ListBox()
        Me.ListBox34 = New System.Windows.Forms.ListBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Timer21 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer22 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer23 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.TextsBordersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer24 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer26 = New System.Windows.Forms.Timer(Me.components)
        Me.WebViewIIIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebViewIIIToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebViewIVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebViewVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebViewVIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoCollageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer27 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.WebDigest = New System.Windows.Forms.RadioButton()
        Me.Timer28 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.GamePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GamePictureBox8 = New System.Windows.Forms.PictureBox()
        Me.GamePictureBox7 = New System.Windows.Forms.PictureBox()
        Me.GamePictureBox6 = New System.Windows.Forms.PictureBox()
        Me.GamePictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GamePictureBox4 = New System.Windows.Forms.PictureBox()
        Me.GamePictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.GamesOff = New System.Windows.Forms.RadioButton()
        Me.GamesOn = New System.Windows.Forms.RadioButton()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.uMix = New System.Windows.Forms.RadioButton()
        Me.Timer257 = New System.Windows.Forms.Timer(Me.components)
        Me.YouAddTheVideosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.WebViewVIIIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PicturesPanoramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebJukeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UMixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchitStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dordaRixIconOptionsStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.RBTextTop = New System.Windows.Forms.RadioButton()
        Me.RBText6 = New System.Windows.Forms.RadioButton()
        Me.RBText5 = New System.Windows.Forms.RadioButton()
        Me.RBText4 = New System.Windows.Forms.RadioButton()
        Me.RBText3 = New System.Windows.Forms.RadioButton()
        Me.RBText2 = New System.Windows.Forms.RadioButton()
        Me.RBText1 = New System.Windows.Forms.RadioButton()
        Me.RBText7 = New System.Windows.Forms.RadioButton()
        Me.RBText8 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RBTextTech = New System.Windows.Forms.RadioButton()
        Me.RBTextSports = New System.Windows.Forms.RadioButton()
        Me.RBTextMovies = New System.Windows.Forms.RadioButton()
        Me.RBTextTravel = New System.Windows.Forms.RadioButton()
        Me.RBTextConfigure = New System.Windows.Forms.RadioButton()
        Me.RBTextDiagnose = New System.Windows.Forms.RadioButton()
        Me.RBTextNews = New System.Windows.Forms.RadioButton()
        Me.RBTextBuy = New System.Windows.Forms.RadioButton()
        Me.RBTextSocialize = New System.Windows.Forms.RadioButton()
        Me.RBTextBroadcast = New System.Windows.Forms.RadioButton()
        Me.RBTextDiscover = New System.Windows.Forms.RadioButton()
        Me.RBTextSearch = New System.Windows.Forms.RadioButton()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileExplorerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemindMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Reminder = New System.Windows.Forms.Label()
        Me.ReminderStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchItToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollingTextStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TroubleshootingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThePlayersAreNotPlayingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollagePicStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CurrentPictureLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollagePicStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollagePicStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollagePicStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebJukePictureBox = New System.Windows.Forms.PictureBox()
        Me.FileExplorerPictureBox = New System.Windows.Forms.PictureBox()
        Me.RollingPicturePanel = New System.Windows.Forms.Panel()
        Me.PictureBoxPanel2 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPanel1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPanel4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPanel3 = New System.Windows.Forms.PictureBox()
        Me.CollageMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.RadioButton49 = New System.Windows.Forms.RadioButton()
        Me.RadioButton50 = New System.Windows.Forms.RadioButton()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.RadioButton53 = New System.Windows.Forms.RadioButton()
        Me.RadioButton54 = New System.Windows.Forms.RadioButton()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.RadioButton56 = New System.Windows.Forms.RadioButton()
        Me.RadioButton57 = New System.Windows.Forms.RadioButton()
        Me.RadioButton58 = New System.Windows.Forms.RadioButton()
        Me.RadioButton59 = New System.Windows.Forms.RadioButton()
        Me.RadioButton60 = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CarPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CarPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CarPictureBox4 = New System.Windows.Forms.PictureBox()
        Me.CarPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ClicInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightClicYourMouseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClicOnWebLinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClicOnPictureIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckThisOutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DordaRixArtMemesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebDigestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DordaRixGamesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UMixToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.BackgroundPictureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundColorToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackroundColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoneToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoneToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TopTextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ESCKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TopBackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollageMenuBackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchItToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollingMainMOptIcon = New System.Windows.Forms.Button()
        Me.HideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GamePictureBox2 = New System.Windows.Forms.PictureBox()
        Me.RandomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer29 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MainMenuLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.Timer248 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer252 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer254 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer255 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer256 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer247 = New System.Windows.Forms.Timer(Me.components)
        Me.CategorySelection2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RollingText = New System.Windows.Forms.Label()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.AutomaticToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.AxAcroPDF1 = New AxAcroPDFLib.AxAcroPDF()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.cmplayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.ClicFileExplorer = New System.Windows.Forms.TableLayoutPanel()
        Me.GoBack = New System.Windows.Forms.Button()
        Me.GoFoward = New System.Windows.Forms.Button()
        Me.FileExlporerTxt = New System.Windows.Forms.TextBox()
        Me.SpeechModule = New System.Windows.Forms.TableLayoutPanel()
        Me.NewsReadertxt = New System.Windows.Forms.TextBox()
        Me.ReadTextInReader = New System.Windows.Forms.Button()
        Me.TextReaderClear = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.WebPreviewDisplay = New System.Windows.Forms.TableLayoutPanel()
        Me.CurrentWebPageDisp = New System.Windows.Forms.TextBox()
        Me.WebGoFoward = New System.Windows.Forms.Button()
        Me.ProgramExit = New System.Windows.Forms.Button()
        Me.CategorySelection = New System.Windows.Forms.TableLayoutPanel()
        Me.LoadCategory = New System.Windows.Forms.Button()
        Me.SiteRefreshCat = New System.Windows.Forms.Button()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.HomeCat = New System.Windows.Forms.Button()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.NextCat = New System.Windows.Forms.Button()
        Me.CategoryLbl = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.ListBox9 = New System.Windows.Forms.ListBox()
        Me.ListBox10 = New System.Windows.Forms.ListBox()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.ListBox13 = New System.Windows.Forms.ListBox()
        Me.ListBox14 = New System.Windows.Forms.ListBox()
        Me.ListBox15 = New System.Windows.Forms.ListBox()
        Me.RollingText4 = New System.Windows.Forms.Label()
        Me.RollingText5 = New System.Windows.Forms.Label()
        Me.RollingText6 = New System.Windows.Forms.Label()
        Me.RollingText7 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RollingText1 = New System.Windows.Forms.Label()
        Me.RollingText3 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RollingText8 = New System.Windows.Forms.Label()
        Me.RollingText2 = New System.Windows.Forms.Label()
        Me.WebGoBackWard = New System.Windows.Forms.Button()
        Me.ExitClic = New System.Windows.Forms.Button()
        Me.Mini = New System.Windows.Forms.Button()
        Me.Maxi = New System.Windows.Forms.Button()
        Me.MainMenuOptionsStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SignInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinksBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageBoardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinksBoardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Link1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Textlink2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Textlink3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Textlink4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Textlink5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Textlink6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Textlink7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Textlink8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollingText1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollingText2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollingText3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollingText4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollingText5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollingText6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollingText7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RollingText8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Facelnk = New System.Windows.Forms.TextBox()
        Me.CreatePictureBox2 = New System.Windows.Forms.PictureBox()
        Me.AddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BordersColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.CategorySelection3 = New System.Windows.Forms.TableLayoutPanel()
        Me.CategorySelection4 = New System.Windows.Forms.TableLayoutPanel()
        Me.ClicGo = New System.Windows.Forms.Button()
        Me.ClicToSellSomethingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JukeBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.ListBox16 = New System.Windows.Forms.ListBox()
        Me.ListBox17 = New System.Windows.Forms.ListBox()
        Me.ListBox18 = New System.Windows.Forms.ListBox()
        Me.ListBox19 = New System.Windows.Forms.ListBox()
        Me.ListBox20 = New System.Windows.Forms.ListBox()
        Me.ListBox21 = New System.Windows.Forms.ListBox()
        Me.ListBox22 = New System.Windows.Forms.ListBox()
        Me.ListBox23 = New System.Windows.Forms.ListBox()
        Me.ListBox24 = New System.Windows.Forms.ListBox()
        Me.ListBox25 = New System.Windows.Forms.ListBox()
        Me.ListBox26 = New System.Windows.Forms.ListBox()
        Me.ListBox27 = New System.Windows.Forms.ListBox()
        Me.ListBox28 = New System.Windows.Forms.ListBox()
        Me.ListBox29 = New System.Windows.Forms.ListBox()
        Me.ListBox30 = New System.Windows.Forms.ListBox()
        Me.LoadCategory2 = New System.Windows.Forms.Button()
        Me.MenuOptions = New System.Windows.Forms.Button()
        Me.MyPicturesDisplay = New System.Windows.Forms.TableLayoutPanel()
        Me.NextCat2 = New System.Windows.Forms.Button()
        Me.NextCat3 = New System.Windows.Forms.Button()
        Me.NextCat4 = New System.Windows.Forms.Button()
        Me.NextPic = New System.Windows.Forms.Button()
        Me.NextSelectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenTools = New System.Windows.Forms.Button()
        Me.PDFdocumentViewer = New System.Windows.Forms.TableLayoutPanel()
        Me.PdfFileOpen = New System.Windows.Forms.Button()
        Me.PictureSlides = New System.Windows.Forms.Label()
        Me.PreviousCat = New System.Windows.Forms.Button()
        Me.PreviousCat2 = New System.Windows.Forms.Button()
        Me.PreviousCat3 = New System.Windows.Forms.Button()
        Me.PreviousPic = New System.Windows.Forms.Button()
        Me.RadioButton61 = New System.Windows.Forms.RadioButton()
        Me.RadioButton62 = New System.Windows.Forms.RadioButton()
        Me.RadioButton63 = New System.Windows.Forms.RadioButton()
        Me.RadioButton64 = New System.Windows.Forms.RadioButton()
        Me.RadioButton65 = New System.Windows.Forms.RadioButton()
        Me.RadioButton66 = New System.Windows.Forms.RadioButton()
        Me.RadioButton67 = New System.Windows.Forms.RadioButton()
        Me.RadioButton68 = New System.Windows.Forms.RadioButton()
        Me.RadioButton69 = New System.Windows.Forms.RadioButton()
        Me.RadioButton70 = New System.Windows.Forms.RadioButton()
        Me.RadioButton71 = New System.Windows.Forms.RadioButton()
        Me.RadioButton72 = New System.Windows.Forms.RadioButton()
        Me.RadioButton73 = New System.Windows.Forms.RadioButton()
        Me.RadioButton74 = New System.Windows.Forms.RadioButton()
        Me.RadioButton75 = New System.Windows.Forms.RadioButton()
        Me.RadioButton76 = New System.Windows.Forms.RadioButton()
        Me.RadioButton77 = New System.Windows.Forms.RadioButton()
        Me.RadioButton78 = New System.Windows.Forms.RadioButton()
        Me.RadioButton79 = New System.Windows.Forms.RadioButton()
        Me.RadioButton80 = New System.Windows.Forms.RadioButton()
        Me.RadioButton81 = New System.Windows.Forms.RadioButton()
        Me.RadioButton82 = New System.Windows.Forms.RadioButton()
        Me.RadioButton83 = New System.Windows.Forms.RadioButton()
        Me.RadioButton84 = New System.Windows.Forms.RadioButton()
        Me.RadioButton85 = New System.Windows.Forms.RadioButton()
        Me.RadioButton86 = New System.Windows.Forms.RadioButton()
        Me.RadioButton87 = New System.Windows.Forms.RadioButton()
        Me.RadioButton88 = New System.Windows.Forms.RadioButton()
        Me.RadioButton89 = New System.Windows.Forms.RadioButton()
        Me.RadioButton90 = New System.Windows.Forms.RadioButton()
        Me.RadioButton91 = New System.Windows.Forms.RadioButton()
        Me.RadioButton92 = New System.Windows.Forms.RadioButton()
        Me.RadioButton93 = New System.Windows.Forms.RadioButton()
        Me.RadioButton94 = New System.Windows.Forms.RadioButton()
        Me.RadioButton95 = New System.Windows.Forms.RadioButton()
        Me.RadioButton96 = New System.Windows.Forms.RadioButton()
        Me.RadioButton97 = New System.Windows.Forms.RadioButton()
        Me.RadioButton98 = New System.Windows.Forms.RadioButton()
        Me.RadioButton99 = New System.Windows.Forms.RadioButton()
        Me.RadioButton100 = New System.Windows.Forms.RadioButton()
        Me.RadioButton101 = New System.Windows.Forms.RadioButton()
        Me.RadioButton102 = New System.Windows.Forms.RadioButton()
        Me.RadioButton103 = New System.Windows.Forms.RadioButton()
        Me.RadioButton104 = New System.Windows.Forms.RadioButton()
        Me.RadioButton105 = New System.Windows.Forms.RadioButton()
        Me.RadioButton106 = New System.Windows.Forms.RadioButton()
        Me.RadioButton107 = New System.Windows.Forms.RadioButton()
        Me.RadioButton108 = New System.Windows.Forms.RadioButton()
        Me.RadioButton109 = New System.Windows.Forms.RadioButton()
        Me.RadioButton110 = New System.Windows.Forms.RadioButton()
        Me.RadioButton111 = New System.Windows.Forms.RadioButton()
        Me.RadioButton112 = New System.Windows.Forms.RadioButton()
        Me.RadioButton113 = New System.Windows.Forms.RadioButton()
        Me.RadioButton114 = New System.Windows.Forms.RadioButton()
        Me.RadioButton115 = New System.Windows.Forms.RadioButton()
        Me.RadioButton116 = New System.Windows.Forms.RadioButton()
        Me.RadioButton117 = New System.Windows.Forms.RadioButton()
        Me.RadioButton118 = New System.Windows.Forms.RadioButton()
        Me.RadioButton119 = New System.Windows.Forms.RadioButton()
        Me.RadioButton120 = New System.Windows.Forms.RadioButton()
        Me.RemoveAllPics = New System.Windows.Forms.Button()
        Me.RemoveOnePic = New System.Windows.Forms.Button()
        Me.RotateSlideToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiteRefreshCat2 = New System.Windows.Forms.Button()
        Me.SiteTextsPanel = New System.Windows.Forms.Panel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Timer25 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer33 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer249 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer250 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer251 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer253 = New System.Windows.Forms.Timer(Me.components)
        Me.timerShot = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TransparencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebJukeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WithVideoBackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnC = New System.Windows.Forms.Button()
        Me.btnClipboard = New System.Windows.Forms.Button()
        Me.btnCrop = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnScreen = New System.Windows.Forms.Button()
        Me.lblPos = New System.Windows.Forms.Label()
        Me.lblPreview = New System.Windows.Forms.Label()
        Me.pdfCurrentfile = New System.Windows.Forms.Label()
        Me.picPreview = New System.Windows.Forms.PictureBox()
        Me.rbDesktop = New System.Windows.Forms.RadioButton()
        Me.rbWindow = New System.Windows.Forms.RadioButton()
        Me.scScrollPic = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        '
        'CreatePic5
        '
        Me.Controls.Add(Me.rbDirection)
        Me.Controls.Add(Me.gbStyle)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TableLayoutPanel20)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ProgramExit)
        Me.Controls.Add(Me.SiteTextsPanel)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents AddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BordersColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents CategorySelection3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CategorySelection4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ClicGo As System.Windows.Forms.Button
    Friend WithEvents ClicToSellSomethingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JukeBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox16 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox17 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox18 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox19 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox20 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox21 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox22 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox23 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox24 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox25 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox26 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox27 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox28 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox29 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox30 As System.Windows.Forms.ListBox
    Friend WithEvents LoadCategory2 As System.Windows.Forms.Button
    Friend WithEvents MenuOptions As System.Windows.Forms.Button
    Friend WithEvents MyPicturesDisplay As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents NextCat2 As System.Windows.Forms.Button
    Friend WithEvents NextCat3 As System.Windows.Forms.Button
    Friend WithEvents NextCat4 As System.Windows.Forms.Button
    Friend WithEvents NextPic As System.Windows.Forms.Button
    Friend WithEvents NextSelectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenTools As System.Windows.Forms.Button
    Friend WithEvents PDFdocumentViewer As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PdfFileOpen As System.Windows.Forms.Button
    Friend WithEvents PictureSlides As System.Windows.Forms.Label
    Friend WithEvents PreviousCat As System.Windows.Forms.Button
    Friend WithEvents PreviousCat2 As System.Windows.Forms.Button
    Friend WithEvents PreviousCat3 As System.Windows.Forms.Button
    Friend WithEvents PreviousPic As System.Windows.Forms.Button
    Friend WithEvents RadioButton61 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton62 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton63 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton64 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton65 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton66 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton67 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton68 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton69 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton70 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton71 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton72 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton73 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton74 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton75 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton78 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton79 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton80 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton81 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton82 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton83 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton84 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton85 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton86 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton87 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton88 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton89 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton90 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton91 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton92 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton93 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton94 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton95 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton96 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton97 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton98 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton99 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton100 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton101 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton102 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton103 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton104 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton105 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton106 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton107 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton108 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton109 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton110 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton111 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton112 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton113 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton114 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton115 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton116 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton117 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton118 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton119 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton120 As System.Windows.Forms.RadioButton
    Friend WithEvents RemoveAllPics As System.Windows.Forms.Button
    Friend WithEvents RemoveOnePic As System.Windows.Forms.Button
    Friend WithEvents RotateSlideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SiteRefreshCat2 As System.Windows.Forms.Button
    Friend WithEvents SiteTextsPanel As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents StopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Timer25 As System.Windows.Forms.Timer
    Friend WithEvents Timer33 As System.Windows.Forms.Timer
    Friend WithEvents Timer249 As System.Windows.Forms.Timer
    Friend WithEvents Timer250 As System.Windows.Forms.Timer
    Friend WithEvents Timer251 As System.Windows.Forms.Timer
    Friend WithEvents Timer253 As System.Windows.Forms.Timer
    Friend WithEvents timerShot As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TransparencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebJukeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WithVideoBackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnC As System.Windows.Forms.Button
    Friend WithEvents btnClipboard As System.Windows.Forms.Button
    Friend WithEvents btnCrop As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnScreen As System.Windows.Forms.Button
    Friend WithEvents lblPos As System.Windows.Forms.Label
    Friend WithEvents lblPreview As System.Windows.Forms.Label
    Friend WithEvents pdfCurrentfile As System.Windows.Forms.Label
    Friend WithEvents picPreview As System.Windows.Forms.PictureBox
    Friend WithEvents rbDesktop As System.Windows.Forms.RadioButton
    Friend WithEvents rbWindow As System.Windows.Forms.RadioButton
    Friend WithEvents scScrollPic As System.Windows.Forms.Panel
End Class
