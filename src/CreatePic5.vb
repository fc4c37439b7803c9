' Holds pen, bitmap, mouse-drag and countdown state for a partial class; Option Compare Text makes
' its string comparisons case-insensitive.
Option Compare Text

Partial Public Class CreatePic5
    Private _mouseDown As Boolean = False
    Public mPrevPos As New Point
    Private timercount As Integer = 30
    Private timercount3 As Integer = 10
    Private timercount10 As Integer = 3
    Private Const AW_HIDE As Integer = &H10000 ' /* Hides window */
    Private winHide As Integer = AW_HIDE
    Public doPause As Integer = 0

    Private sWidth As Integer = 1400
    Private sHeight As Integer = 900

    ''' <summary>
    ''' Field initializers run in declaration order, so sWidth and sHeight must stay above this
    ''' line; the buffer starts at 1400 by 900.
    ''' </summary>
    Private bitBuffer As New Bitmap(sWidth, sHeight)

    Public cropPenSize As Integer = 2
    Public cropDashStyle As System.Drawing.Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
    Public cropPenColor As Color = Color.Aquamarine

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
