Partial Class PlayerControl
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PlayerGroup1 = New System.Windows.Forms.GroupBox()
        Me.mfLabel1 = New System.Windows.Forms.Label()
        Me.faLabel1 = New System.Windows.Forms.Label()
        Me.volumeminzer1 = New System.Windows.Forms.PictureBox()
        Me.volumeminzer1raiser = New System.Windows.Forms.PictureBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.GotoWebPage1 = New System.Windows.Forms.Button()
        Me.HideWebPgBrw1 = New System.Windows.Forms.Button()
        Me.SearchPicfiles1 = New System.Windows.Forms.Button()
        Me.ViewWebBrw1 = New System.Windows.Forms.Button()
        Me.SearchFiles = New System.Windows.Forms.Button()
        Me.playerView1 = New System.Windows.Forms.Button()
        Me.playerhide1 = New System.Windows.Forms.Button()
        Me.webpage1Zoom1 = New System.Windows.Forms.Button()
        Me.songsearch = New System.Windows.Forms.PictureBox()
        Me.Groupdown = New System.Windows.Forms.PictureBox()
        Me.plyerPCbox = New System.Windows.Forms.PictureBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.InfoBox1 = New System.Windows.Forms.Button()
        Me.PlayStime = New System.Windows.Forms.Label()
        Me.fintimetxt = New System.Windows.Forms.Label()
        Me.TCount = New System.Windows.Forms.Label()
        Me.PicQuick1 = New System.Windows.Forms.PictureBox()
        Me.songinMin1 = New System.Windows.Forms.Label()
        Me.songMinleft1 = New System.Windows.Forms.Label()
        Me.GroupUp = New System.Windows.Forms.PictureBox()
        Me.playergrpcontrls = New System.Windows.Forms.GroupBox()
        Me.srchnum = New System.Windows.Forms.TextBox()
        Me.RemoveAllSelec = New System.Windows.Forms.PictureBox()
        Me.search = New System.Windows.Forms.TextBox()
        Me.playselec = New System.Windows.Forms.PictureBox()
        Me.Go = New System.Windows.Forms.Button()
        Me.saveplaylist1 = New System.Windows.Forms.PictureBox()
        Me.openplaylist1 = New System.Windows.Forms.PictureBox()
        Me.backselec1 = New System.Windows.Forms.PictureBox()
        Me.stopselec = New System.Windows.Forms.PictureBox()
        Me.RepeatCB1 = New System.Windows.Forms.CheckBox()
        Me.MuteCB1 = New System.Windows.Forms.CheckBox()
        Me.fowardselec1 = New System.Windows.Forms.PictureBox()
        Me.Seleclist = New System.Windows.Forms.PictureBox()
        Me.removeselec = New System.Windows.Forms.PictureBox()
        Me.Unpause = New System.Windows.Forms.PictureBox()
        Me.CheckBoxPly1AutVol = New System.Windows.Forms.CheckBox()
        Me.Pause = New System.Windows.Forms.PictureBox()
        Me.songsearcherup = New System.Windows.Forms.PictureBox()
        Me.SrchAutoPlay = New System.Windows.Forms.CheckBox()
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer33 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer25 = New System.Windows.Forms.Timer(Me.components)
        Me.ControlsAccessHide = New System.Windows.Forms.Button()
        Me.nowplayingmnu = New System.Windows.Forms.Button()
        Me.ScrnTrkVolOn = New System.Windows.Forms.Button()
        Me.nowplayingmnuhider = New System.Windows.Forms.Button()
        Me.ControlsAccess = New System.Windows.Forms.Button()
        Me.ScrnTrkVolOff = New System.Windows.Forms.Button()
        Me.Timer50 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer81 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer51 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer89 = New System.Windows.Forms.Timer(Me.components)
        Me.TurnRandomOn = New System.Windows.Forms.Button()
        Me.TurnRandomOff = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.MenuShrink = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BorderOff = New System.Windows.Forms.Button()
        Me.BorderOn = New System.Windows.Forms.Button()
        Me.TranspOff = New System.Windows.Forms.Button()
        Me.TranspOn = New System.Windows.Forms.Button()
        Me.CallCollageText = New System.Windows.Forms.PictureBox()
        Me.CallCollageI = New System.Windows.Forms.PictureBox()
        Me.poweroff = New System.Windows.Forms.PictureBox()
        Me.RemoveAllSelecR = New System.Windows.Forms.PictureBox()
        Me.EraseAllSelections = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SelectPlayer1 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer2 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer3 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer4 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer8 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer7 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer6 = New System.Windows.Forms.CheckBox()
        Me.SelectPlayer5 = New System.Windows.Forms.CheckBox()
        Me.SelectMainPlayer = New System.Windows.Forms.CheckBox()
        Me.SelectCVideoPlayer = New System.Windows.Forms.CheckBox()
        Me.MonitorMainPlayer = New System.Windows.Forms.CheckBox()
        Me.CollageSenderClose = New System.Windows.Forms.PictureBox()
        Me.GFDown = New System.Windows.Forms.PictureBox()
        Me.PicSelSubtr1 = New System.Windows.Forms.Button()
        Me.SearchSfiles = New System.Windows.Forms.Button()
        Me.PicSeladd1 = New System.Windows.Forms.Button()
        Me.SavedPicList1 = New System.Windows.Forms.Button()
        Me.savePiclist1 = New System.Windows.Forms.Button()
        Me.ShortenOptions = New System.Windows.Forms.PictureBox()
        Me.MinimizePC = New System.Windows.Forms.PictureBox()
        Me.StartSelectionsRoutine = New System.Windows.Forms.CheckBox()
        Me.MainPicTimmingTxt = New System.Windows.Forms.TextBox()
        Me.SenderListFont = New System.Windows.Forms.Button()
        Me.ExtendToControllerTxts = New System.Windows.Forms.CheckBox()
        Me.CompactSender = New System.Windows.Forms.PictureBox()
        Me.ExtendToTPopOuts = New System.Windows.Forms.CheckBox()
        Me.AddMovToTxtPopOuts = New System.Windows.Forms.CheckBox()
        Me.PlayRandomly = New System.Windows.Forms.CheckBox()
        Me.AutoAddSelec = New System.Windows.Forms.CheckBox()
        Me.MaxSelecs = New System.Windows.Forms.TextBox()
        Me.theprocessor = New System.Windows.Forms.CheckBox()
        Me.SenderGroupBox = New System.Windows.Forms.GroupBox()
        Me.SenderListBox = New System.Windows.Forms.ListBox()
        Me.GroupBoxA = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxA = New System.Windows.Forms.ListBox()
        Me.GroupBoxb = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxb = New System.Windows.Forms.ListBox()
        Me.GroupBoxc = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxc = New System.Windows.Forms.ListBox()
        Me.GroupBoxd = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxd = New System.Windows.Forms.ListBox()
        Me.GroupBoxe = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxE = New System.Windows.Forms.ListBox()
        Me.SenderGroupBoxH = New System.Windows.Forms.ListBox()
        Me.GroupBoxg = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxG = New System.Windows.Forms.ListBox()
        Me.GroupBoxf = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxF = New System.Windows.Forms.ListBox()
        Me.SendZoom = New System.Windows.Forms.PictureBox()
        Me.LoadSelecFiles = New System.Windows.Forms.Button()
        Me.GroupBoxh = New System.Windows.Forms.GroupBox()
        Me.ClearSelecFiles = New System.Windows.Forms.Button()
        Me.SetTextFrames = New System.Windows.Forms.Button()
        Me.PageEditor = New System.Windows.Forms.Button()
        Me.LoadPage = New System.Windows.Forms.TextBox()
        Me.addtoSenderList = New System.Windows.Forms.Button()
        Me.ExtendToPicPopOuts = New System.Windows.Forms.CheckBox()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQty1 = New System.Windows.Forms.Label()
        Me.Label957 = New System.Windows.Forms.Label()
        Me.Label958 = New System.Windows.Forms.Label()
        Me.Label959 = New System.Windows.Forms.Label()
        Me.Label960 = New System.Windows.Forms.Label()
        Me.Label963 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1062 = New System.Windows.Forms.Label()
        Me.saveTxtList = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TimingLabel = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer365 = New System.Windows.Forms.Timer(Me.components)
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxi = New System.Windows.Forms.ListBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyA = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyb = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyc = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyd = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtye = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyi = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyh = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyg = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyf = New System.Windows.Forms.Label()
        Me.Timer367 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer368 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxj = New System.Windows.Forms.ListBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxk = New System.Windows.Forms.ListBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxl = New System.Windows.Forms.ListBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxm = New System.Windows.Forms.ListBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxn = New System.Windows.Forms.ListBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxo = New System.Windows.Forms.ListBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxp = New System.Windows.Forms.ListBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxq = New System.Windows.Forms.ListBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxr = New System.Windows.Forms.ListBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyn = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtym = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyq = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyl = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyp = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyk = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyo = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyj = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtyr = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.PiclistboxLbQtys = New System.Windows.Forms.Label()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.SenderGroupBoxs = New System.Windows.Forms.ListBox()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.ListBLabel5 = New System.Windows.Forms.Label()
        Me.GroupBox42 = New System.Windows.Forms.GroupBox()
        Me.ListBLabel4 = New System.Windows.Forms.Label()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.ListBLabel3 = New System.Windows.Forms.Label()
        Me.GroupBox44 = New System.Windows.Forms.GroupBox()
        Me.ListBLabel2 = New System.Windows.Forms.Label()
        Me.GroupBox45 = New System.Windows.Forms.GroupBox()
        Me.ListBLabel1 = New System.Windows.Forms.Label()
        Me.GroupBox46 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox47 = New System.Windows.Forms.GroupBox()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.GroupBox48 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox49 = New System.Windows.Forms.GroupBox()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.GroupBox50 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox51 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox52 = New System.Windows.Forms.GroupBox()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.GroupBox53 = New System.Windows.Forms.GroupBox()
        Me.ListBox9 = New System.Windows.Forms.ListBox()
        Me.GroupBox54 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox55 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox56 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox57 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox58 = New System.Windows.Forms.GroupBox()
        Me.ListBox10 = New System.Windows.Forms.ListBox()
        Me.GroupBox59 = New System.Windows.Forms.GroupBox()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.GroupBox60 = New System.Windows.Forms.GroupBox()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.GroupBox61 = New System.Windows.Forms.GroupBox()
        Me.ListBox13 = New System.Windows.Forms.ListBox()
        Me.GroupBox62 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox63 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox64 = New System.Windows.Forms.GroupBox()
        Me.ListBox14 = New System.Windows.Forms.ListBox()
        Me.GroupBox65 = New System.Windows.Forms.GroupBox()
        Me.ListBox15 = New System.Windows.Forms.ListBox()
        Me.ChordsDJList1 = New System.Windows.Forms.ListBox()
        Me.ChordsDJWeb = New System.Windows.Forms.ListBox()
        Me.WebJukeRan = New System.Windows.Forms.Label()
        Me.TransferGroup = New System.Windows.Forms.GroupBox()
        Me.GroupBox67 = New System.Windows.Forms.GroupBox()
        Me.TransferGroupBox2 = New System.Windows.Forms.ListBox()
        Me.TransferGroupBox = New System.Windows.Forms.ListBox()
        Me.GroupBox66 = New System.Windows.Forms.GroupBox()
        Me.TransferPiclistboxLbQty1 = New System.Windows.Forms.Label()
        Me.GroupBox68 = New System.Windows.Forms.GroupBox()
        Me.TransferGroupBox3 = New System.Windows.Forms.ListBox()
        Me.GroupBox69 = New System.Windows.Forms.GroupBox()
        Me.TransferPiclistboxLbQty2 = New System.Windows.Forms.Label()
        Me.GroupBox70 = New System.Windows.Forms.GroupBox()
        Me.TransferPiclistboxLbQty3 = New System.Windows.Forms.Label()
        Me.GroupBox71 = New System.Windows.Forms.GroupBox()
        Me.ChordsDjListQty = New System.Windows.Forms.Label()
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.PlayerGroup1.SuspendLayout()
        CType(Me.volumeminzer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumeminzer1raiser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Groupdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.plyerPCbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQuick1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupUp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.playergrpcontrls.SuspendLayout()
        CType(Me.RemoveAllSelec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playselec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.saveplaylist1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.openplaylist1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backselec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopselec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fowardselec1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seleclist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.removeselec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unpause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearcherup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.CallCollageText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CallCollageI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poweroff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemoveAllSelecR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EraseAllSelections, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CollageSenderClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GFDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShortenOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimizePC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompactSender, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SenderGroupBox.SuspendLayout()
        Me.GroupBoxA.SuspendLayout()
        Me.GroupBoxb.SuspendLayout()
        Me.GroupBoxc.SuspendLayout()
        Me.GroupBoxd.SuspendLayout()
        Me.GroupBoxe.SuspendLayout()
        Me.GroupBoxg.SuspendLayout()
        Me.GroupBoxf.SuspendLayout()
        CType(Me.SendZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxh.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        Me.GroupBox65.SuspendLayout()
        Me.TransferGroup.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.GroupBox68.SuspendLayout()
        Me.GroupBox69.SuspendLayout()
        Me.GroupBox70.SuspendLayout()
        Me.GroupBox71.SuspendLayout()
        Me.SuspendLayout()
        '
        'PlayerGroup1
        '
        Me.PlayerGroup1.BackColor = System.Drawing.Color.Transparent
        Me.PlayerGroup1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerGroup1.Controls.Add(Me.mfLabel1)
        Me.PlayerGroup1.Controls.Add(Me.faLabel1)
        Me.PlayerGroup1.Controls.Add(Me.volumeminzer1)
        Me.PlayerGroup1.Controls.Add(Me.volumeminzer1raiser)
        Me.PlayerGroup1.Controls.Add(Me.TrackBar1)
        Me.PlayerGroup1.Controls.Add(Me.GotoWebPage1)
        Me.PlayerGroup1.Controls.Add(Me.HideWebPgBrw1)
        Me.PlayerGroup1.Controls.Add(Me.SearchPicfiles1)
        Me.PlayerGroup1.Controls.Add(Me.ViewWebBrw1)
        Me.PlayerGroup1.Controls.Add(Me.SearchFiles)
        Me.PlayerGroup1.Controls.Add(Me.playerView1)
        Me.PlayerGroup1.Controls.Add(Me.playerhide1)
        Me.PlayerGroup1.Controls.Add(Me.webpage1Zoom1)
        Me.PlayerGroup1.Controls.Add(Me.songsearch)
        Me.PlayerGroup1.Controls.Add(Me.Groupdown)
        Me.PlayerGroup1.Controls.Add(Me.plyerPCbox)
        Me.PlayerGroup1.Controls.Add(Me.ProgressBar1)
        Me.PlayerGroup1.Controls.Add(Me.InfoBox1)
        Me.PlayerGroup1.Controls.Add(Me.PlayStime)
        Me.PlayerGroup1.Controls.Add(Me.fintimetxt)
        Me.PlayerGroup1.Controls.Add(Me.TCount)
        Me.PlayerGroup1.Controls.Add(Me.PicQuick1)
        Me.PlayerGroup1.Controls.Add(Me.songinMin1)
        Me.PlayerGroup1.Controls.Add(Me.songMinleft1)
        Me.PlayerGroup1.Controls.Add(Me.GroupUp)
        Me.PlayerGroup1.ForeColor = System.Drawing.Color.Black
        Me.PlayerGroup1.Location = New System.Drawing.Point(821, 485)
        Me.PlayerGroup1.Name = "PlayerGroup1"
        Me.PlayerGroup1.Size = New System.Drawing.Size(10, 33)
        Me.PlayerGroup1.TabIndex = 1009
        Me.PlayerGroup1.TabStop = False
        Me.PlayerGroup1.Visible = False
        '
        'mfLabel1
        '
        Me.mfLabel1.AutoEllipsis = True
        Me.mfLabel1.AutoSize = True
        Me.mfLabel1.BackColor = System.Drawing.Color.Transparent
        Me.mfLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mfLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mfLabel1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfLabel1.ForeColor = System.Drawing.Color.GreenYellow
        Me.mfLabel1.Location = New System.Drawing.Point(155, 73)
        Me.mfLabel1.Name = "mfLabel1"
        Me.mfLabel1.Size = New System.Drawing.Size(19, 13)
        Me.mfLabel1.TabIndex = 1595
        Me.mfLabel1.Text = "MF"
        Me.mfLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.mfLabel1, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.mfLabel1.Visible = False
        '
        'faLabel1
        '
        Me.faLabel1.AutoEllipsis = True
        Me.faLabel1.AutoSize = True
        Me.faLabel1.BackColor = System.Drawing.Color.Transparent
        Me.faLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.faLabel1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faLabel1.ForeColor = System.Drawing.Color.GreenYellow
        Me.faLabel1.Location = New System.Drawing.Point(45, 73)
        Me.faLabel1.Name = "faLabel1"
        Me.faLabel1.Size = New System.Drawing.Size(15, 13)
        Me.faLabel1.TabIndex = 1594
        Me.faLabel1.Text = "FA"
        Me.faLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.faLabel1, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.faLabel1.Visible = False
        '
        'volumeminzer1
        '
        Me.volumeminzer1.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer1.Image = My.Resources.Resources.minus
        Me.volumeminzer1.Location = New System.Drawing.Point(100, 102)
        Me.volumeminzer1.Name = "volumeminzer1"
        Me.volumeminzer1.Size = New System.Drawing.Size(16, 16)
        Me.volumeminzer1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer1.TabIndex = 1191
        Me.volumeminzer1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.volumeminzer1, "Lower Volume" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Disminuir Volumen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'volumeminzer1raiser
        '
        Me.volumeminzer1raiser.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer1raiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer1raiser.Image = My.Resources.Resources.add
        Me.volumeminzer1raiser.Location = New System.Drawing.Point(101, 48)
        Me.volumeminzer1raiser.Name = "volumeminzer1raiser"
        Me.volumeminzer1raiser.Size = New System.Drawing.Size(16, 16)
        Me.volumeminzer1raiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer1raiser.TabIndex = 1205
        Me.volumeminzer1raiser.TabStop = False
        Me.volumeminzer1raiser.Tag = "Raise Volume"
        Me.ToolTip1.SetToolTip(Me.volumeminzer1raiser, "Raise Volume" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar Volumen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TrackBar1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar1.Location = New System.Drawing.Point(1, 6)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar1.Size = New System.Drawing.Size(45, 45)
        Me.TrackBar1.TabIndex = 1002
        Me.TrackBar1.Tag = ""
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBar1.Value = 100
        '
        'GotoWebPage1
        '
        Me.GotoWebPage1.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage1.FlatAppearance.BorderSize = 0
        Me.GotoWebPage1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage1.Image = My.Resources.Resources.application_home
        Me.GotoWebPage1.Location = New System.Drawing.Point(180, 19)
        Me.GotoWebPage1.Name = "GotoWebPage1"
        Me.GotoWebPage1.Size = New System.Drawing.Size(15, 15)
        Me.GotoWebPage1.TabIndex = 1126
        Me.ToolTip1.SetToolTip(Me.GotoWebPage1, "Load Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Navegador del Internet.")
        Me.GotoWebPage1.UseVisualStyleBackColor = False
        '
        'HideWebPgBrw1
        '
        Me.HideWebPgBrw1.BackColor = System.Drawing.Color.Transparent
        Me.HideWebPgBrw1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideWebPgBrw1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideWebPgBrw1.FlatAppearance.BorderSize = 0
        Me.HideWebPgBrw1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWebPgBrw1.Image = My.Resources.Resources.page_white_delete
        Me.HideWebPgBrw1.Location = New System.Drawing.Point(138, 19)
        Me.HideWebPgBrw1.Name = "HideWebPgBrw1"
        Me.HideWebPgBrw1.Size = New System.Drawing.Size(15, 15)
        Me.HideWebPgBrw1.TabIndex = 1125
        Me.ToolTip1.SetToolTip(Me.HideWebPgBrw1, "Hide Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esconder Navegador del Internet.")
        Me.HideWebPgBrw1.UseVisualStyleBackColor = False
        '
        'SearchPicfiles1
        '
        Me.SearchPicfiles1.BackColor = System.Drawing.Color.Transparent
        Me.SearchPicfiles1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicfiles1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPicfiles1.FlatAppearance.BorderSize = 0
        Me.SearchPicfiles1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchPicfiles1.Image = My.Resources.Resources.magnifier
        Me.SearchPicfiles1.Location = New System.Drawing.Point(22, 19)
        Me.SearchPicfiles1.Name = "SearchPicfiles1"
        Me.SearchPicfiles1.Size = New System.Drawing.Size(15, 15)
        Me.SearchPicfiles1.TabIndex = 1124
        Me.ToolTip1.SetToolTip(Me.SearchPicfiles1, "Search for Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar de Fotos.")
        Me.SearchPicfiles1.UseVisualStyleBackColor = False
        '
        'ViewWebBrw1
        '
        Me.ViewWebBrw1.BackColor = System.Drawing.Color.Transparent
        Me.ViewWebBrw1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewWebBrw1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewWebBrw1.Enabled = False
        Me.ViewWebBrw1.FlatAppearance.BorderSize = 0
        Me.ViewWebBrw1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewWebBrw1.Image = My.Resources.Resources.page_white_world
        Me.ViewWebBrw1.Location = New System.Drawing.Point(121, 19)
        Me.ViewWebBrw1.Name = "ViewWebBrw1"
        Me.ViewWebBrw1.Size = New System.Drawing.Size(15, 15)
        Me.ViewWebBrw1.TabIndex = 1116
        Me.ToolTip1.SetToolTip(Me.ViewWebBrw1, "View Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Navegador del Internet.")
        Me.ViewWebBrw1.UseVisualStyleBackColor = False
        '
        'SearchFiles
        '
        Me.SearchFiles.BackColor = System.Drawing.Color.Transparent
        Me.SearchFiles.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchFiles.FlatAppearance.BorderSize = 0
        Me.SearchFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFiles.Image = My.Resources.Resources.find
        Me.SearchFiles.Location = New System.Drawing.Point(6, 19)
        Me.SearchFiles.Name = "SearchFiles"
        Me.SearchFiles.Size = New System.Drawing.Size(15, 15)
        Me.SearchFiles.TabIndex = 1065
        Me.ToolTip1.SetToolTip(Me.SearchFiles, "Search Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Búsqueda." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SearchFiles.UseVisualStyleBackColor = False
        '
        'playerView1
        '
        Me.playerView1.BackColor = System.Drawing.Color.Transparent
        Me.playerView1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerView1.FlatAppearance.BorderSize = 0
        Me.playerView1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerView1.Image = My.Resources.Resources.lightbulb
        Me.playerView1.Location = New System.Drawing.Point(79, 19)
        Me.playerView1.Name = "playerView1"
        Me.playerView1.Size = New System.Drawing.Size(15, 15)
        Me.playerView1.TabIndex = 876
        Me.ToolTip1.SetToolTip(Me.playerView1, "View Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Visualizador.")
        Me.playerView1.UseVisualStyleBackColor = False
        '
        'playerhide1
        '
        Me.playerhide1.BackColor = System.Drawing.Color.Transparent
        Me.playerhide1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerhide1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerhide1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.playerhide1.FlatAppearance.BorderSize = 0
        Me.playerhide1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerhide1.Image = My.Resources.Resources.lightbulb_off
        Me.playerhide1.Location = New System.Drawing.Point(64, 19)
        Me.playerhide1.Name = "playerhide1"
        Me.playerhide1.Size = New System.Drawing.Size(15, 15)
        Me.playerhide1.TabIndex = 455
        Me.ToolTip1.SetToolTip(Me.playerhide1, "Hide Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esconder el Visualizador.")
        Me.playerhide1.UseVisualStyleBackColor = False
        '
        'webpage1Zoom1
        '
        Me.webpage1Zoom1.BackColor = System.Drawing.Color.Transparent
        Me.webpage1Zoom1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.webpage1Zoom1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webpage1Zoom1.FlatAppearance.BorderSize = 0
        Me.webpage1Zoom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.webpage1Zoom1.Image = My.Resources.Resources.magnifier_zoom_in
        Me.webpage1Zoom1.Location = New System.Drawing.Point(196, 20)
        Me.webpage1Zoom1.Name = "webpage1Zoom1"
        Me.webpage1Zoom1.Size = New System.Drawing.Size(15, 15)
        Me.webpage1Zoom1.TabIndex = 988
        Me.ToolTip1.SetToolTip(Me.webpage1Zoom1, "Zoom Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Engrandar Navegador del Internet.")
        Me.webpage1Zoom1.UseVisualStyleBackColor = False
        '
        'songsearch
        '
        Me.songsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearch.Image = My.Resources.Resources.application_put
        Me.songsearch.Location = New System.Drawing.Point(43, 19)
        Me.songsearch.Name = "songsearch"
        Me.songsearch.Size = New System.Drawing.Size(16, 16)
        Me.songsearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearch.TabIndex = 1237
        Me.songsearch.TabStop = False
        Me.ToolTip1.SetToolTip(Me.songsearch, "Options Menu I." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones I.")
        '
        'Groupdown
        '
        Me.Groupdown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupdown.Image = My.Resources.Resources.application_put
        Me.Groupdown.Location = New System.Drawing.Point(158, 20)
        Me.Groupdown.Name = "Groupdown"
        Me.Groupdown.Size = New System.Drawing.Size(16, 16)
        Me.Groupdown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Groupdown.TabIndex = 1210
        Me.Groupdown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Groupdown, "Access Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Volumen.")
        '
        'plyerPCbox
        '
        Me.plyerPCbox.BackColor = System.Drawing.Color.Transparent
        Me.plyerPCbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plyerPCbox.Image = My.Resources.Resources.user
        Me.plyerPCbox.Location = New System.Drawing.Point(99, 15)
        Me.plyerPCbox.Name = "plyerPCbox"
        Me.plyerPCbox.Size = New System.Drawing.Size(18, 18)
        Me.plyerPCbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.plyerPCbox.TabIndex = 1225
        Me.plyerPCbox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.plyerPCbox, "Hide Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Esconder el Reproductor.")
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProgressBar1.Location = New System.Drawing.Point(2, 169)
        Me.ProgressBar1.MarqueeAnimationSpeed = 1000
        Me.ProgressBar1.Maximum = 100000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(215, 2)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 1019
        '
        'InfoBox1
        '
        Me.InfoBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InfoBox1.BackgroundImage = My.Resources.Resources.Ph7
        Me.InfoBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InfoBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBox1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox1.ForeColor = System.Drawing.Color.Olive
        Me.InfoBox1.Location = New System.Drawing.Point(4, 173)
        Me.InfoBox1.Name = "InfoBox1"
        Me.InfoBox1.Size = New System.Drawing.Size(209, 19)
        Me.InfoBox1.TabIndex = 1591
        Me.InfoBox1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InfoBox1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.InfoBox1.UseVisualStyleBackColor = False
        '
        'PlayStime
        '
        Me.PlayStime.AutoEllipsis = True
        Me.PlayStime.AutoSize = True
        Me.PlayStime.BackColor = System.Drawing.Color.Transparent
        Me.PlayStime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayStime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayStime.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStime.ForeColor = System.Drawing.Color.White
        Me.PlayStime.Location = New System.Drawing.Point(129, 175)
        Me.PlayStime.Name = "PlayStime"
        Me.PlayStime.Size = New System.Drawing.Size(11, 13)
        Me.PlayStime.TabIndex = 1234
        Me.PlayStime.Text = "S"
        Me.PlayStime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'fintimetxt
        '
        Me.fintimetxt.AutoEllipsis = True
        Me.fintimetxt.AutoSize = True
        Me.fintimetxt.BackColor = System.Drawing.Color.Transparent
        Me.fintimetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fintimetxt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fintimetxt.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fintimetxt.ForeColor = System.Drawing.Color.White
        Me.fintimetxt.Location = New System.Drawing.Point(157, 175)
        Me.fintimetxt.Name = "fintimetxt"
        Me.fintimetxt.Size = New System.Drawing.Size(11, 13)
        Me.fintimetxt.TabIndex = 1238
        Me.fintimetxt.Text = "S"
        Me.fintimetxt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TCount
        '
        Me.TCount.AutoEllipsis = True
        Me.TCount.AutoSize = True
        Me.TCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCount.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TCount.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCount.ForeColor = System.Drawing.Color.White
        Me.TCount.Location = New System.Drawing.Point(186, 175)
        Me.TCount.Name = "TCount"
        Me.TCount.Size = New System.Drawing.Size(27, 13)
        Me.TCount.TabIndex = 1236
        Me.TCount.Text = "0000"
        Me.TCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PicQuick1
        '
        Me.PicQuick1.BackgroundImage = My.Resources.Resources.photo
        Me.PicQuick1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQuick1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQuick1.Location = New System.Drawing.Point(11, 174)
        Me.PicQuick1.Name = "PicQuick1"
        Me.PicQuick1.Size = New System.Drawing.Size(15, 15)
        Me.PicQuick1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQuick1.TabIndex = 1247
        Me.PicQuick1.TabStop = False
        '
        'songinMin1
        '
        Me.songinMin1.AutoEllipsis = True
        Me.songinMin1.AutoSize = True
        Me.songinMin1.BackColor = System.Drawing.Color.Transparent
        Me.songinMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songinMin1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songinMin1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songinMin1.ForeColor = System.Drawing.Color.White
        Me.songinMin1.Location = New System.Drawing.Point(36, 175)
        Me.songinMin1.MaximumSize = New System.Drawing.Size(25, 13)
        Me.songinMin1.Name = "songinMin1"
        Me.songinMin1.Size = New System.Drawing.Size(25, 13)
        Me.songinMin1.TabIndex = 1592
        Me.songinMin1.Text = "M.SS"
        Me.songinMin1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'songMinleft1
        '
        Me.songMinleft1.AutoEllipsis = True
        Me.songMinleft1.AutoSize = True
        Me.songMinleft1.BackColor = System.Drawing.Color.Transparent
        Me.songMinleft1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songMinleft1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songMinleft1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songMinleft1.ForeColor = System.Drawing.Color.White
        Me.songMinleft1.Location = New System.Drawing.Point(65, 175)
        Me.songMinleft1.Name = "songMinleft1"
        Me.songMinleft1.Size = New System.Drawing.Size(25, 13)
        Me.songMinleft1.TabIndex = 1593
        Me.songMinleft1.Text = "M.SS"
        Me.songMinleft1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupUp
        '
        Me.GroupUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupUp.Image = My.Resources.Resources.application_get
        Me.GroupUp.Location = New System.Drawing.Point(100, 135)
        Me.GroupUp.Name = "GroupUp"
        Me.GroupUp.Size = New System.Drawing.Size(16, 16)
        Me.GroupUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GroupUp.TabIndex = 1210
        Me.GroupUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupUp, "More Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Más Opciones.")
        '
        'playergrpcontrls
        '
        Me.playergrpcontrls.Controls.Add(Me.srchnum)
        Me.playergrpcontrls.Controls.Add(Me.RemoveAllSelec)
        Me.playergrpcontrls.Controls.Add(Me.search)
        Me.playergrpcontrls.Controls.Add(Me.playselec)
        Me.playergrpcontrls.Controls.Add(Me.Go)
        Me.playergrpcontrls.Controls.Add(Me.saveplaylist1)
        Me.playergrpcontrls.Controls.Add(Me.openplaylist1)
        Me.playergrpcontrls.Controls.Add(Me.backselec1)
        Me.playergrpcontrls.Controls.Add(Me.stopselec)
        Me.playergrpcontrls.Controls.Add(Me.RepeatCB1)
        Me.playergrpcontrls.Controls.Add(Me.MuteCB1)
        Me.playergrpcontrls.Controls.Add(Me.fowardselec1)
        Me.playergrpcontrls.Controls.Add(Me.Seleclist)
        Me.playergrpcontrls.Controls.Add(Me.removeselec)
        Me.playergrpcontrls.Controls.Add(Me.Unpause)
        Me.playergrpcontrls.Controls.Add(Me.CheckBoxPly1AutVol)
        Me.playergrpcontrls.Controls.Add(Me.Pause)
        Me.playergrpcontrls.Controls.Add(Me.songsearcherup)
        Me.playergrpcontrls.Controls.Add(Me.SrchAutoPlay)
        Me.playergrpcontrls.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls.Location = New System.Drawing.Point(835, 485)
        Me.playergrpcontrls.Name = "playergrpcontrls"
        Me.playergrpcontrls.Size = New System.Drawing.Size(10, 33)
        Me.playergrpcontrls.TabIndex = 1206
        Me.playergrpcontrls.TabStop = False
        Me.playergrpcontrls.Visible = False
        '
        'srchnum
        '
        Me.srchnum.BackColor = System.Drawing.Color.Khaki
        Me.srchnum.Location = New System.Drawing.Point(155, 44)
        Me.srchnum.Name = "srchnum"
        Me.srchnum.Size = New System.Drawing.Size(36, 20)
        Me.srchnum.TabIndex = 1246
        '
        'RemoveAllSelec
        '
        Me.RemoveAllSelec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllSelec.Image = My.Resources.Resources.application_put
        Me.RemoveAllSelec.Location = New System.Drawing.Point(191, 14)
        Me.RemoveAllSelec.Name = "RemoveAllSelec"
        Me.RemoveAllSelec.Size = New System.Drawing.Size(16, 16)
        Me.RemoveAllSelec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelec.TabIndex = 1209
        Me.RemoveAllSelec.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RemoveAllSelec, "Options Main Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones Principales.")
        '
        'search
        '
        Me.search.BackColor = System.Drawing.Color.Peru
        Me.search.Location = New System.Drawing.Point(17, 44)
        Me.search.Name = "search"
        Me.search.Size = New System.Drawing.Size(132, 20)
        Me.search.TabIndex = 1246
        '
        'playselec
        '
        Me.playselec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playselec.Image = My.Resources.Resources.control_play
        Me.playselec.Location = New System.Drawing.Point(99, 14)
        Me.playselec.Name = "playselec"
        Me.playselec.Size = New System.Drawing.Size(16, 16)
        Me.playselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playselec.TabIndex = 428
        Me.playselec.TabStop = False
        Me.ToolTip1.SetToolTip(Me.playselec, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha.")
        '
        'Go
        '
        Me.Go.BackColor = System.Drawing.Color.Transparent
        Me.Go.BackgroundImage = My.Resources.Resources.hand_point
        Me.Go.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go.FlatAppearance.BorderSize = 0
        Me.Go.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go.Location = New System.Drawing.Point(4, 49)
        Me.Go.Name = "Go"
        Me.Go.Size = New System.Drawing.Size(10, 11)
        Me.Go.TabIndex = 1237
        Me.Go.UseVisualStyleBackColor = False
        '
        'saveplaylist1
        '
        Me.saveplaylist1.BackColor = System.Drawing.Color.Transparent
        Me.saveplaylist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveplaylist1.Image = My.Resources.Resources.drive_disk
        Me.saveplaylist1.Location = New System.Drawing.Point(144, 14)
        Me.saveplaylist1.Name = "saveplaylist1"
        Me.saveplaylist1.Size = New System.Drawing.Size(16, 16)
        Me.saveplaylist1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.saveplaylist1.TabIndex = 1207
        Me.saveplaylist1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.saveplaylist1, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el Listado Selecciones.")
        '
        'openplaylist1
        '
        Me.openplaylist1.BackColor = System.Drawing.Color.Transparent
        Me.openplaylist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openplaylist1.Image = My.Resources.Resources.folder_open
        Me.openplaylist1.Location = New System.Drawing.Point(30, 14)
        Me.openplaylist1.Name = "openplaylist1"
        Me.openplaylist1.Size = New System.Drawing.Size(16, 16)
        Me.openplaylist1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.openplaylist1.TabIndex = 1208
        Me.openplaylist1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.openplaylist1, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Listados de Selecciones.")
        '
        'backselec1
        '
        Me.backselec1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backselec1.Image = My.Resources.Resources.control_rewind
        Me.backselec1.Location = New System.Drawing.Point(76, 14)
        Me.backselec1.Name = "backselec1"
        Me.backselec1.Size = New System.Drawing.Size(16, 16)
        Me.backselec1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backselec1.TabIndex = 1193
        Me.backselec1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.backselec1, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Previa.")
        '
        'stopselec
        '
        Me.stopselec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopselec.Image = My.Resources.Resources.control_stop
        Me.stopselec.Location = New System.Drawing.Point(53, 14)
        Me.stopselec.Name = "stopselec"
        Me.stopselec.Size = New System.Drawing.Size(16, 16)
        Me.stopselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopselec.TabIndex = 430
        Me.stopselec.TabStop = False
        Me.ToolTip1.SetToolTip(Me.stopselec, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'RepeatCB1
        '
        Me.RepeatCB1.AutoSize = True
        Me.RepeatCB1.BackColor = System.Drawing.Color.Transparent
        Me.RepeatCB1.FlatAppearance.BorderSize = 0
        Me.RepeatCB1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.RepeatCB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatCB1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB1.ForeColor = System.Drawing.Color.White
        Me.RepeatCB1.Location = New System.Drawing.Point(5, 96)
        Me.RepeatCB1.Name = "RepeatCB1"
        Me.RepeatCB1.Size = New System.Drawing.Size(110, 26)
        Me.RepeatCB1.TabIndex = 435
        Me.RepeatCB1.Text = "Repeat All Selections" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir las Selecciones "
        Me.RepeatCB1.UseVisualStyleBackColor = False
        '
        'MuteCB1
        '
        Me.MuteCB1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MuteCB1.AutoSize = True
        Me.MuteCB1.BackColor = System.Drawing.Color.Transparent
        Me.MuteCB1.FlatAppearance.BorderSize = 0
        Me.MuteCB1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB1.ForeColor = System.Drawing.Color.White
        Me.MuteCB1.Location = New System.Drawing.Point(-202, 71)
        Me.MuteCB1.Name = "MuteCB1"
        Me.MuteCB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB1.Size = New System.Drawing.Size(90, 26)
        Me.MuteCB1.TabIndex = 1003
        Me.MuteCB1.Text = "Mute Selection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Silenciar Selección"
        Me.MuteCB1.UseVisualStyleBackColor = False
        '
        'fowardselec1
        '
        Me.fowardselec1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fowardselec1.Image = My.Resources.Resources.control_fastforward
        Me.fowardselec1.Location = New System.Drawing.Point(122, 14)
        Me.fowardselec1.Name = "fowardselec1"
        Me.fowardselec1.Size = New System.Drawing.Size(16, 16)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private components As System.ComponentModel.IContainer
End Class
