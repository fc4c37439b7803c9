<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateText13
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreateText13))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.WebPage = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToLookFor = New System.Windows.Forms.TextBox()
        Me.GenerateSearch = New System.Windows.Forms.PictureBox()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Timer19 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.CreateVideoPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.BorderPictureBox4 = New System.Windows.Forms.PictureBox()
        Me.cmplayer4 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BorderPictureBox3 = New System.Windows.Forms.PictureBox()
        Me.cmplayer3 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.BorderPictureBox2 = New System.Windows.Forms.PictureBox()
        Me.cmplayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BorderPictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmplayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer20 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer26 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GenerateSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreateVideoPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.BorderPictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.BorderPictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.BorderPictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.BorderPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.AllowDrop = True
        Me.Text1.AutoSize = True
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Text1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Text1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Text1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.White
        Me.Text1.Location = New System.Drawing.Point(0, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(77, 26)
        Me.Text1.TabIndex = 1
        Me.Text1.Text = "CLIC 13"
        Me.ToolTip1.SetToolTip(Me.Text1, "Pop Out Text 13." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Texto Saltante 13." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Text1.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(-49, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1, 8)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = ".com"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(-10, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1, 8)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "www."
        '
        'CreatePictureBox1
        '
        Me.CreatePictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreatePictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreatePictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.Location = New System.Drawing.Point(15, 15)
        Me.CreatePictureBox1.Name = "CreatePictureBox1"
        Me.CreatePictureBox1.Size = New System.Drawing.Size(545, 168)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 1596
        Me.CreatePictureBox1.TabStop = False
        Me.CreatePictureBox1.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.06533!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.04101!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.44795!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.41009!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.618238!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.29653!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.08202!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 118.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.WebPage, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToLookFor, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GenerateSearch, 8, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(21, 21)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(10, 10)
        Me.TableLayoutPanel1.TabIndex = 1602
        Me.TableLayoutPanel1.Visible = False
        '
        'WebPage
        '
        Me.WebPage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebPage.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebPage.Location = New System.Drawing.Point(-22, 4)
        Me.WebPage.Name = "WebPage"
        Me.WebPage.Size = New System.Drawing.Size(1, 23)
        Me.WebPage.TabIndex = 8
        Me.ToolTip2.SetToolTip(Me.WebPage, "Enter here the Page you want to Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entre aquí l" & _
        "a Página que deseas Rebuscar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Exa" & _
        "mples / Ejemplos : Facebook, Twitter, Etc.")
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(-59, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1, 8)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Search For"
        '
        'ToLookFor
        '
        Me.ToLookFor.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ToLookFor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToLookFor.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToLookFor.Location = New System.Drawing.Point(-79, 4)
        Me.ToLookFor.Name = "ToLookFor"
        Me.ToLookFor.Size = New System.Drawing.Size(1, 23)
        Me.ToLookFor.TabIndex = 12
        Me.ToolTip2.SetToolTip(Me.ToLookFor, "Enter here what you want to find." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entre aquí lo que deseas encont" & _
        "rar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Examples / Ejempl" & _
        "os : news, music, videos," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@Selvedor, Selvedor, @Alronex, Etc.")
        '
        'GenerateSearch
        '
        Me.GenerateSearch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GenerateSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GenerateSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GenerateSearch.Location = New System.Drawing.Point(-55, 4)
        Me.GenerateSearch.Name = "GenerateSearch"
        Me.GenerateSearch.Size = New System.Drawing.Size(16, 2)
        Me.GenerateSearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GenerateSearch.TabIndex = 13
        Me.GenerateSearch.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GenerateSearch, "Click to begin the Page Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Clic para comenzar l" & _
        "a búsqueda en la Página.")
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(0, 0)
        Me.WebBrowser1.TabIndex = 1603
        Me.WebBrowser1.Visible = False
        '
        'Timer19
        '
        Me.Timer19.Interval = 1000
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "All Files |*.*| Bitmap |*.bmp| JPG|*.jpg| JPEG|*.jpeg| GIF|*.gif| PNG|*.png| TIFF|*.ti" & _
            "ff| Tif|*.tif| DIB|*.dib"
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'CreateVideoPlayer1
        '
        Me.CreateVideoPlayer1.Enabled = True
        Me.CreateVideoPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.CreateVideoPlayer1.Name = "CreateVideoPlayer1"
        Me.CreateVideoPlayer1.OcxState = CType(resources.GetObject("CreateVideoPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CreateVideoPlayer1.Size = New System.Drawing.Size(1, 1)
        Me.CreateVideoPlayer1.TabIndex = 1604
        Me.CreateVideoPlayer1.Visible = False
        '
        'Panel4
        '
        Me.Panel4.AllowDrop = True
        Me.Panel4.BackColor = System.Drawing.Color.MidnightBlue
        Me.Panel4.Controls.Add(Me.BorderPictureBox4)
        Me.Panel4.Controls.Add(Me.cmplayer4)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(15, 0)
        Me.Panel4.MinimumSize = New System.Drawing.Size(256, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(545, 15)
        Me.Panel4.TabIndex = 1600
        Me.ToolTip2.SetToolTip(Me.Panel4, "Press and Hold to Change Border Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Presione y Aguante para C" & _
        "ambiar el Tamaño de los Bordes.")
        Me.Panel4.Visible = False
        '
        'BorderPictureBox4
        '
        Me.BorderPictureBox4.BackColor = System.Drawing.Color.Black
        Me.BorderPictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderPictureBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox4.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox4.Name = "BorderPictureBox4"
        Me.BorderPictureBox4.Size = New System.Drawing.Size(545, 15)
        Me.BorderPictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox4.TabIndex = 1676
        Me.BorderPictureBox4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.BorderPictureBox4, "Border 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borde 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press a" & _
        "nd Hold to Change Border Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Presione y Aguante para Cambiar el Tamaño de" & _
        " los Bordes.")
        Me.BorderPictureBox4.Visible = False
        '
        'cmplayer4
        '
        Me.cmplayer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmplayer4.Enabled = True
        Me.cmplayer4.Location = New System.Drawing.Point(0, 0)
        Me.cmplayer4.Name = "cmplayer4"
        Me.cmplayer4.OcxState = CType(resources.GetObject("cmplayer4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer4.Size = New System.Drawing.Size(545, 15)
        Me.cmplayer4.TabIndex = 1677
        Me.cmplayer4.Visible = False
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.Color.DarkRed
        Me.Panel3.Controls.Add(Me.BorderPictureBox3)
        Me.Panel3.Controls.Add(Me.cmplayer3)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.MinimumSize = New System.Drawing.Size(5, 183)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(15, 183)
        Me.Panel3.TabIndex = 1599
        Me.ToolTip2.SetToolTip(Me.Panel3, "Press and Hold to Change Border Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Presione y Aguante para C" & _
        "ambiar el Tamaño de los Bordes.")
        Me.Panel3.Visible = False
        '
        'BorderPictureBox3
        '
        Me.BorderPictureBox3.BackColor = System.Drawing.Color.Black
        Me.BorderPictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderPictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox3.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox3.Name = "BorderPictureBox3"
        Me.BorderPictureBox3.Size = New System.Drawing.Size(15, 183)
        Me.BorderPictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox3.TabIndex = 1676
        Me.BorderPictureBox3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.BorderPictureBox3, "Border 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borde 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press a" & _
        "nd Hold to Change Border Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Presione y Aguante para Cambiar el Tamaño de" & _
        " los Bordes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BorderPictureBox3.Visible = False
        '
        'cmplayer3
        '
        Me.cmplayer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmplayer3.Enabled = True
        Me.cmplayer3.Location = New System.Drawing.Point(0, 0)
        Me.cmplayer3.Name = "cmplayer3"
        Me.cmplayer3.OcxState = CType(resources.GetObject("cmplayer3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer3.Size = New System.Drawing.Size(15, 183)
        Me.cmplayer3.TabIndex = 1678
        Me.cmplayer3.Visible = False
        '
        'Panel2
        '
        Me.Panel2.AllowDrop = True
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.BorderPictureBox2)
        Me.Panel2.Controls.Add(Me.cmplayer2)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 183)
        Me.Panel2.MinimumSize = New System.Drawing.Size(263, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(560, 15)
        Me.Panel2.TabIndex = 1598
        Me.ToolTip2.SetToolTip(Me.Panel2, "Press and Hold to Change Border Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Presione y Aguante para C" & _
        "ambiar el Tamaño de los Bordes.")
        Me.Panel2.Visible = False
        '
        'BorderPictureBox2
        '
        Me.BorderPictureBox2.BackColor = System.Drawing.Color.Black
        Me.BorderPictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderPictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox2.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox2.Name = "BorderPictureBox2"
        Me.BorderPictureBox2.Size = New System.Drawing.Size(560, 15)
        Me.BorderPictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox2.TabIndex = 1676
        Me.BorderPictureBox2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.BorderPictureBox2, "Border 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borde 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press a" & _
        "nd Hold to Change Border Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Presione y Aguante para Cambiar el Tamaño de" & _
        " los Bordes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BorderPictureBox2.Visible = False
        '
        'cmplayer2
        '
        Me.cmplayer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmplayer2.Enabled = True
        Me.cmplayer2.Location = New System.Drawing.Point(0, 0)
        Me.cmplayer2.Name = "cmplayer2"
        Me.cmplayer2.OcxState = CType(resources.GetObject("cmplayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer2.Size = New System.Drawing.Size(560, 15)
        Me.cmplayer2.TabIndex = 1678
        Me.cmplayer2.Visible = False
        '
        'ToolTip2
        '
        Me.ToolTip2.AutomaticDelay = 0
        Me.ToolTip2.AutoPopDelay = 5000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.ReshowDelay = 100
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.Color.Olive
        Me.Panel1.Controls.Add(Me.BorderPictureBox1)
        Me.Panel1.Controls.Add(Me.cmplayer1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(560, 0)
        Me.Panel1.MinimumSize = New System.Drawing.Size(5, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(15, 198)
        Me.Panel1.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.Panel1, "Press and Hold to Change Border Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Presione y Aguante para C" & _
        "ambiar el Tamaño de los Bordes.")
        Me.Panel1.Visible = False
        '
        'BorderPictureBox1
        '
        Me.BorderPictureBox1.BackColor = System.Drawing.Color.Black
        Me.BorderPictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderPictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderPictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BorderPictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.BorderPictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.BorderPictureBox1.Name = "BorderPictureBox1"
        Me.BorderPictureBox1.Size = New System.Drawing.Size(15, 198)
        Me.BorderPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderPictureBox1.TabIndex = 1
        Me.BorderPictureBox1.TabStop = False
        Me.ToolTip2.SetToolTip(Me.BorderPictureBox1, "Border 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borde 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Press a" & _
        "nd Hold to Change Border Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Presione y Aguante para Cambiar el Tamaño de" & _
        " los Bordes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.BorderPictureBox1.Visible = False
        '
        'cmplayer1
        '
        Me.cmplayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmplayer1.Enabled = True
        Me.cmplayer1.Location = New System.Drawing.Point(0, 0)
        Me.cmplayer1.Name = "cmplayer1"
        Me.cmplayer1.OcxState = CType(resources.GetObject("cmplayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer1.Size = New System.Drawing.Size(15, 198)
        Me.cmplayer1.TabIndex = 1678
        Me.cmplayer1.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(575, 198)
        Me.AxWindowsMediaPlayer1.TabIndex = 1601
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer20
        '
        Me.Timer20.Interval = 1000
        '
        'Timer26
        '
        Me.Timer26.Interval = 90000
        '
        'CreateText13
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(575, 198)
        Me.Controls.Add(Me.CreatePictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.CreateVideoPlayer1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.Text1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "CreateText13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Borders"
        Me.ToolTip1.SetToolTip(Me, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.GenerateSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreateVideoPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        CType(Me.BorderPictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.BorderPictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.BorderPictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.BorderPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CreatePictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents WebPage As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToLookFor As System.Windows.Forms.TextBox
    Friend WithEvents GenerateSearch As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Public WithEvents Timer19 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents CreateVideoPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents Timer20 As System.Windows.Forms.Timer
    Friend WithEvents Timer26 As System.Windows.Forms.Timer
    Friend WithEvents BorderPictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents BorderPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BorderPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents BorderPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents cmplayer4 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents cmplayer3 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents cmplayer2 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents cmplayer1 As AxWMPLib.AxWindowsMediaPlayer
End Class
