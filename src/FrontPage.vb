<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrontPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before anything else uses the form, because until it does every
    ''' WithEvents field below is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then. components stays Nothing if the designer created nothing
            ' that needs it, hence the null check.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposes everything built with Me.components as owner: ToolTip1, Timer1 to
                ' Timer6 and the three ContextMenuStrips. Disposing the timers stops them.
                ' Controls placed in a Controls collection are released by MyBase.Dispose instead.
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base Form still releases its window and child controls even
            ' if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, these fields can carry Handles clauses. Assigning a new object to one
    ''' moves those handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CreatePictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' InitializeComponent gives Timer1 to Timer4 no Interval or Enabled setting, so they stay
    ''' stopped at the 100 ms default until other code starts them. Timer5 starts enabled at 50 ms,
    ''' and Timer6 at 1800000 ms, which is 30 minutes.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Docking runs from the last control added to Me.Controls back to the first. Panel1 therefore
    ''' takes the top 24 px across the full width and Panel2 the bottom 32 px. Panel3 and Panel4
    ''' then take 24 px on each side, and SplitContainer1, added first, fills the 976 by 712 that
    ''' remains (1024 - 24 - 24, 768 - 24 - 32).
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Text1 As System.Windows.Forms.Label
    ''' <summary>
    ''' TableLayoutPanel1 splits its 120 px into five 20% columns of 24 px, one per zero-margin
    ''' button. It starts hidden, so none of the five buttons shows until it is made visible.
    ''' </summary>
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Help As System.Windows.Forms.PictureBox
    Friend WithEvents ToViewWebPreviewScrn As System.Windows.Forms.Button
    Friend WithEvents ToOpenPDF As System.Windows.Forms.Button
    Friend WithEvents ToOpenVideoScreen As System.Windows.Forms.Button
    Friend WithEvents WinFileExlporer As System.Windows.Forms.Button
    Friend WithEvents ActvtSpeech As System.Windows.Forms.Button
    ''' <summary>
    ''' TableLayoutPanel2 gives StartMsg, PauseMsg and Help a third each of its 96 px, 32 px per
    ''' cell. The 3 px margins shrink each cell to the 26 by 26 that its control fills.
    ''' </summary>
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RollingText As System.Windows.Forms.Label
    Friend WithEvents PauseMsg As System.Windows.Forms.PictureBox
    Friend WithEvents StartMsg As System.Windows.Forms.Button
    ''' <summary>
    ''' With SplitterDistance 486 and the default 4 px splitter, the 976 px width leaves 486 px for
    ''' each pane. Each pane stacks six controls at (0, 0), and only the fill-docked picture box
    ''' starts out showing; the rest are hidden or sized zero.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents FrontLeftPic As System.Windows.Forms.PictureBox
    Friend WithEvents FrontRightPic As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' TranspOff and TranspOn sit directly on the form, so they form one radio group and checking
    ''' one clears the other. Both, like Panel5, CategorySelector and Pics, are 16 by 16 at (0, 0)
    ''' and hidden.
    ''' </summary>
    Friend WithEvents TranspOff As System.Windows.Forms.RadioButton
    Friend WithEvents WebPageNav As System.Windows.Forms.Label
    Friend WithEvents TranspOn As System.Windows.Forms.RadioButton
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents CategorySelector As System.Windows.Forms.Button
    Friend WithEvents Pics As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxAcroPDF1 As AxAcroPDFLib.AxAcroPDF
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents AxWindowsMediaPlayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents AxAcroPDF2 As AxAcroPDFLib.AxAcroPDF
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebPageNav2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FrontPageTxt1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FrontPageTxt2 As System.Windows.Forms.Label
    ''' <summary>
    ''' InitializeComponent fills the three context menus but assigns none of them to any control's
    ''' ContextMenuStrip property.
    ''' </summary>
    Friend WithEvents RightSearchitStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LeftSearchitStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnterMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Starts at (0, 0). It is Public, so code outside this class can read or change it.
    ''' </summary>
    Public mPrevPos As New Point()
    ''' <summary>
    ''' _mouseDown and down start False, and alx, clx, alxH and clxh start at 0. InitializeComponent
    ''' sets none of them.
    ''' </summary>
    Dim _mouseDown As Boolean = False
    Dim alx As Integer
    Dim clx As Integer
    Dim alxH As Integer
    Dim clxh As Integer
    Dim down As Boolean = False

    ''' <summary>
    ''' Creates every control of the form, sets it up and places it in its container: the two
    ''' cover panes of SplitContainer1 framed by Panel1-4, the scroller in the bottom panel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Text1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Help = New System.Windows.Forms.PictureBox()
        Me.ToViewWebPreviewScrn = New System.Windows.Forms.Button()
        Me.ToOpenPDF = New System.Windows.Forms.Button()
        Me.ToOpenVideoScreen = New System.Windows.Forms.Button()
        Me.WinFileExlporer = New System.Windows.Forms.Button()
        Me.ActvtSpeech = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RollingText = New System.Windows.Forms.Label()
        Me.PauseMsg = New System.Windows.Forms.PictureBox()
        Me.StartMsg = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.FrontLeftPic = New System.Windows.Forms.PictureBox()
        Me.FrontRightPic = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TranspOff = New System.Windows.Forms.RadioButton()
        Me.WebPageNav = New System.Windows.Forms.Label()
        Me.TranspOn = New System.Windows.Forms.RadioButton()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.CategorySelector = New System.Windows.Forms.Button()
        Me.Pics = New System.Windows.Forms.Button()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxAcroPDF1 = New AxAcroPDFLib.AxAcroPDF()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxAcroPDF2 = New AxAcroPDFLib.AxAcroPDF()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.WebPageNav2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.FrontPageTxt1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.FrontPageTxt2 = New System.Windows.Forms.Label()
        Me.RightSearchitStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LeftSearchitStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnterMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.RightSearchitStrip.SuspendLayout()
        Me.LeftSearchitStrip.SuspendLayout()
        Me.EnterMenuStrip.SuspendLayout()
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Help, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PauseMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrontLeftPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrontRightPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxAcroPDF2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CreatePictureBox1
        '
        Me.CreatePictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CreatePictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.CreatePictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.CreatePictureBox1.Name = "CreatePictureBox1"
        Me.CreatePictureBox1.Size = New System.Drawing.Size(40, 24)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 0
        Me.CreatePictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox1, "www.photoboard.example")
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Controls.Add(Me.Text1)
        Me.Panel1.Controls.Add(Me.CreatePictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 24)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel2.Controls.Add(Me.RollingText)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 736)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1024, 32)
        Me.Panel2.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 24)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(24, 712)
        Me.Panel3.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(1000, 24)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(24, 712)
        Me.Panel4.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Panel4, "Double click to change the colour." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Doble clic para cambiar el color.")
        '
        'Timer5
        '
        Me.Timer5.Enabled = True
        Me.Timer5.Interval = 50
        '
        'Timer6
        '
        Me.Timer6.Enabled = True
        Me.Timer6.Interval = 1800000
        '
        'Text1
        '
        Me.Text1.AutoSize = True
        Me.Text1.ForeColor = System.Drawing.Color.White
        Me.Text1.Location = New System.Drawing.Point(48, 4)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(0, 13)
        Me.Text1.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ToViewWebPreviewScrn, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToOpenPDF, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToOpenVideoScreen, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.WinFileExlporer, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ActvtSpeech, 4, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(904, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(120, 24)
        Me.TableLayoutPanel1.TabIndex = 2
        Me.TableLayoutPanel1.Visible = False
        '
        'ToViewWebPreviewScrn
        '
        Me.ToViewWebPreviewScrn.Location = New System.Drawing.Point(0, 0)
        Me.ToViewWebPreviewScrn.Margin = New System.Windows.Forms.Padding(0)
        Me.ToViewWebPreviewScrn.Name = "ToViewWebPreviewScrn"
        Me.ToViewWebPreviewScrn.Size = New System.Drawing.Size(24, 24)
        Me.ToViewWebPreviewScrn.TabIndex = 0
        '
        'ToOpenPDF
        '
        Me.ToOpenPDF.Location = New System.Drawing.Point(24, 0)
        Me.ToOpenPDF.Margin = New System.Windows.Forms.Padding(0)
        Me.ToOpenPDF.Name = "ToOpenPDF"
        Me.ToOpenPDF.Size = New System.Drawing.Size(24, 24)
        Me.ToOpenPDF.TabIndex = 1
        '
        'ToOpenVideoScreen
        '
        Me.ToOpenVideoScreen.Location = New System.Drawing.Point(48, 0)
        Me.ToOpenVideoScreen.Margin = New System.Windows.Forms.Padding(0)
        Me.ToOpenVideoScreen.Name = "ToOpenVideoScreen"
        Me.ToOpenVideoScreen.Size = New System.Drawing.Size(24, 24)
        Me.ToOpenVideoScreen.TabIndex = 2
        '
        'WinFileExlporer
        '
        Me.WinFileExlporer.Location = New System.Drawing.Point(72, 0)
        Me.WinFileExlporer.Margin = New System.Windows.Forms.Padding(0)
        Me.WinFileExlporer.Name = "WinFileExlporer"
        Me.WinFileExlporer.Size = New System.Drawing.Size(24, 24)
        Me.WinFileExlporer.TabIndex = 3
        '
        'ActvtSpeech
        '
        Me.ActvtSpeech.Location = New System.Drawing.Point(96, 0)
        Me.ActvtSpeech.Margin = New System.Windows.Forms.Padding(0)
        Me.ActvtSpeech.Name = "ActvtSpeech"
        Me.ActvtSpeech.Size = New System.Drawing.Size(24, 24)
        Me.ActvtSpeech.TabIndex = 4
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.StartMsg, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.PauseMsg, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Help, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(928, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(96, 32)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'StartMsg
        '
        Me.StartMsg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StartMsg.FlatAppearance.BorderSize = 0
        Me.StartMsg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartMsg.Image = My.Resources.Resources.control_play
        Me.StartMsg.Location = New System.Drawing.Point(3, 3)
        Me.StartMsg.Name = "StartMsg"
        Me.StartMsg.Size = New System.Drawing.Size(26, 26)
        Me.StartMsg.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.StartMsg, "Start Messages." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Iniciar Mensajes.")
        '
        'PauseMsg
        '
        Me.PauseMsg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PauseMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PauseMsg.Image = My.Resources.Resources.control_pause
        Me.PauseMsg.Location = New System.Drawing.Point(35, 3)
        Me.PauseMsg.Name = "PauseMsg"
        Me.PauseMsg.Size = New System.Drawing.Size(26, 26)
        Me.PauseMsg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PauseMsg.TabIndex = 1
        Me.PauseMsg.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PauseMsg, "Pause Messages." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pausar Mensajes.")
        '
        'Help
        '
        Me.Help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Help.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Help.Image = My.Resources.Resources.lightbulb
        Me.Help.Location = New System.Drawing.Point(67, 3)
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(26, 26)
        Me.Help.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Help.TabIndex = 2
        Me.Help.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Help, "User's Guide." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guía del Usuario.")
        '
        'RollingText
        '
        Me.RollingText.AutoSize = True
        Me.RollingText.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollingText.ForeColor = System.Drawing.Color.White
        Me.RollingText.Location = New System.Drawing.Point(0, 4)
        Me.RollingText.Name = "RollingText"
        Me.RollingText.Size = New System.Drawing.Size(90, 23)
        Me.RollingText.TabIndex = 0
        Me.RollingText.Text = "u C l i c"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(24, 24)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.WebBrowser1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.AxAcroPDF1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.WebPageNav)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FrontLeftPic)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.WebBrowser2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.AxAcroPDF2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.WebPageNav2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.FrontRightPic)
        Me.SplitContainer1.Size = New System.Drawing.Size(976, 712)
        Me.SplitContainer1.SplitterDistance = 486
        Me.SplitContainer1.TabIndex = 0
        '
        'FrontLeftPic
        '
        Me.FrontLeftPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrontLeftPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontLeftPic.Location = New System.Drawing.Point(0, 0)
        Me.FrontLeftPic.Name = "FrontLeftPic"
        Me.FrontLeftPic.Size = New System.Drawing.Size(486, 712)
        Me.FrontLeftPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FrontLeftPic.TabIndex = 0
        Me.FrontLeftPic.TabStop = False
        '
        'FrontRightPic
        '
        Me.FrontRightPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrontRightPic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontRightPic.Location = New System.Drawing.Point(0, 0)
        Me.FrontRightPic.Name = "FrontRightPic"
        Me.FrontRightPic.Size = New System.Drawing.Size(486, 712)
        Me.FrontRightPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FrontRightPic.TabIndex = 0
        Me.FrontRightPic.TabStop = False
        '
        'WebPageNav
        '
        Me.WebPageNav.AutoSize = True
        Me.WebPageNav.Location = New System.Drawing.Point(0, 0)
        Me.WebPageNav.Name = "WebPageNav"
        Me.WebPageNav.Size = New System.Drawing.Size(0, 13)
        Me.WebPageNav.TabIndex = 1
        Me.WebPageNav.Visible = False
        '
        'WebPageNav2
        '
        Me.WebPageNav2.AutoSize = True
        Me.WebPageNav2.Location = New System.Drawing.Point(0, 0)
        Me.WebPageNav2.Name = "WebPageNav2"
        Me.WebPageNav2.Size = New System.Drawing.Size(0, 13)
        Me.WebPageNav2.TabIndex = 1
        Me.WebPageNav2.Visible = False
        '
        'TranspOff
        '
        Me.TranspOff.Location = New System.Drawing.Point(0, 0)
        Me.TranspOff.Name = "TranspOff"
        Me.TranspOff.Size = New System.Drawing.Size(16, 16)
        Me.TranspOff.TabIndex = 5
        Me.TranspOff.Visible = False
        '
        'TranspOn
        '
        Me.TranspOn.Location = New System.Drawing.Point(0, 0)
        Me.TranspOn.Name = "TranspOn"
        Me.TranspOn.Size = New System.Drawing.Size(16, 16)
        Me.TranspOn.TabIndex = 6
        Me.TranspOn.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(16, 16)
        Me.Panel5.TabIndex = 7
        Me.Panel5.Visible = False
        '
        'CategorySelector
        '
        Me.CategorySelector.Location = New System.Drawing.Point(0, 0)
        Me.CategorySelector.Name = "CategorySelector"
        Me.CategorySelector.Size = New System.Drawing.Size(16, 16)
        Me.CategorySelector.TabIndex = 8
        Me.CategorySelector.Visible = False
        '
        'Pics
        '
        Me.Pics.Location = New System.Drawing.Point(0, 0)
        Me.Pics.Name = "Pics"
        Me.Pics.Size = New System.Drawing.Size(16, 16)
        Me.Pics.TabIndex = 9
        Me.Pics.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(486, 712)
        Me.AxWindowsMediaPlayer1.TabIndex = 2
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'AxAcroPDF1
        '
        Me.AxAcroPDF1.Location = New System.Drawing.Point(0, 0)
        Me.AxAcroPDF1.Name = "AxAcroPDF1"
        Me.AxAcroPDF1.Size = New System.Drawing.Size(486, 712)
        Me.AxAcroPDF1.TabIndex = 3
        Me.AxAcroPDF1.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(486, 712)
        Me.WebBrowser1.TabIndex = 4
        Me.WebBrowser1.Visible = False
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(486, 712)
        Me.AxWindowsMediaPlayer2.TabIndex = 2
        Me.AxWindowsMediaPlayer2.Visible = False
        '
        'AxAcroPDF2
        '
        Me.AxAcroPDF2.Location = New System.Drawing.Point(0, 0)
        Me.AxAcroPDF2.Name = "AxAcroPDF2"
        Me.AxAcroPDF2.Size = New System.Drawing.Size(486, 712)
        Me.AxAcroPDF2.TabIndex = 3
        Me.AxAcroPDF2.Visible = False
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(486, 712)
        Me.WebBrowser2.TabIndex = 4
        Me.WebBrowser2.Visible = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.FrontPageTxt1, 0, 0)
        Me.TableLayoutPanel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(0, 0)
        Me.TableLayoutPanel3.TabIndex = 5
        '
        'FrontPageTxt1
        '
        Me.FrontPageTxt1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrontPageTxt1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontPageTxt1.Font = New System.Drawing.Font("Calibri", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPageTxt1.ForeColor = System.Drawing.Color.White
        Me.FrontPageTxt1.Location = New System.Drawing.Point(3, 0)
        Me.FrontPageTxt1.Name = "FrontPageTxt1"
        Me.FrontPageTxt1.Size = New System.Drawing.Size(1, 1)
        Me.FrontPageTxt1.TabIndex = 0
        Me.FrontPageTxt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontPageTxt1.Visible = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.Black
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.FrontPageTxt2, 0, 0)
        Me.TableLayoutPanel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(0, 0)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'FrontPageTxt2
        '
        Me.FrontPageTxt2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FrontPageTxt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrontPageTxt2.Font = New System.Drawing.Font("Calibri", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrontPageTxt2.ForeColor = System.Drawing.Color.White
        Me.FrontPageTxt2.Location = New System.Drawing.Point(3, 0)
        Me.FrontPageTxt2.Name = "FrontPageTxt2"
        Me.FrontPageTxt2.Size = New System.Drawing.Size(1, 1)
        Me.FrontPageTxt2.TabIndex = 0
        Me.FrontPageTxt2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FrontPageTxt2.Visible = False
        '
        'RightSearchitStrip
        '
        Me.RightSearchitStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SearchToolStripMenuItem})
        Me.RightSearchitStrip.Name = "RightSearchitStrip"
        Me.RightSearchitStrip.Size = New System.Drawing.Size(110, 26)
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.SearchToolStripMenuItem.Text = "Search"
        '
        'LeftSearchitStrip
        '
        Me.LeftSearchitStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.LeftSearchitStrip.Name = "LeftSearchitStrip"
        Me.LeftSearchitStrip.Size = New System.Drawing.Size(110, 26)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripMenuItem1.Text = "Search"
        '
        'EnterMenuStrip
        '
        Me.EnterMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.EntrarToolStripMenuItem})
        Me.EnterMenuStrip.Name = "EnterMenuStrip"
        Me.EnterMenuStrip.Size = New System.Drawing.Size(110, 48)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripMenuItem2.Text = "Enter"
        '
        'EntrarToolStripMenuItem
        '
        Me.EntrarToolStripMenuItem.Name = "EntrarToolStripMenuItem"
        Me.EntrarToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.EntrarToolStripMenuItem.Text = "Entrar"
        '
        'FrontPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TranspOff)
        Me.Controls.Add(Me.TranspOn)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.CategorySelector)
        Me.Controls.Add(Me.Pics)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrontPage"
        Me.Text = "FrontPage"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Help, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PauseMsg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrontLeftPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrontRightPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxAcroPDF2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EnterMenuStrip.ResumeLayout(False)
        Me.LeftSearchitStrip.ResumeLayout(False)
        Me.RightSearchitStrip.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
