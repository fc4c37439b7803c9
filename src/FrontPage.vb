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
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Help As System.Windows.Forms.PictureBox
    Friend WithEvents ToViewWebPreviewScrn As System.Windows.Forms.Button
    Friend WithEvents ToOpenPDF As System.Windows.Forms.Button
    Friend WithEvents ToOpenVideoScreen As System.Windows.Forms.Button
    Friend WithEvents WinFileExlporer As System.Windows.Forms.Button
    Friend WithEvents ActvtSpeech As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RollingText As System.Windows.Forms.Label
    Friend WithEvents PauseMsg As System.Windows.Forms.PictureBox
    Friend WithEvents StartMsg As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents FrontLeftPic As System.Windows.Forms.PictureBox
    Friend WithEvents FrontRightPic As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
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
    Dim _mouseDown As Boolean = False
    Dim alx As Integer
    Dim clx As Integer
    Dim alxH As Integer
    Dim clxh As Integer
    Dim down As Boolean = False

    ''' <summary>
    ''' Creates every control of the form, runs the designer parts that set them up, and places
    ''' the controls that no part places on the form itself.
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
        Me.SuspendLayout()
        '
        'FrontPage
        '
        Me.Controls.Add(Me.CreatePictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Help)
        Me.Controls.Add(Me.ToViewWebPreviewScrn)
        Me.Controls.Add(Me.ToOpenPDF)
        Me.Controls.Add(Me.ToOpenVideoScreen)
        Me.Controls.Add(Me.WinFileExlporer)
        Me.Controls.Add(Me.ActvtSpeech)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.RollingText)
        Me.Controls.Add(Me.PauseMsg)
        Me.Controls.Add(Me.StartMsg)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.FrontLeftPic)
        Me.Controls.Add(Me.FrontRightPic)
        Me.Controls.Add(Me.TranspOff)
        Me.Controls.Add(Me.WebPageNav)
        Me.Controls.Add(Me.TranspOn)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.CategorySelector)
        Me.Controls.Add(Me.Pics)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.AxAcroPDF1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.Controls.Add(Me.AxAcroPDF2)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.WebPageNav2)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.FrontPageTxt1)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.FrontPageTxt2)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
