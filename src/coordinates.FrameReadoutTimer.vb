' Shows a small window that reports where several frames are and how big they are. Timer142 is
' switched on and off by two buttons. While it runs, each tick copies CreatePic5's size and
' position, and the positions of CreateText1 to CreateText16, into pairs of labels. On first show
' the window fades in, and it can be minimised, closed, or dragged with the left button from its
' own surface or from any of its group boxes. All drag handlers share one anchor point. Every
' handler wraps its work in an empty Catch, so errors are silently dropped.
Imports System.Windows.Forms.Form
Imports System.Drawing.Bitmap
Imports System.Drawing.Image
Imports System.Drawing.Drawing2D
Imports System.Drawing.Font
Imports System.Drawing.Graphics
Imports System.IO.StreamWriter
Imports System.Threading
Imports System.Resources
Imports System.Windows.Forms.AxHost
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.Devices
Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.Timer
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Windows.Forms.Padding
Imports System.Drawing.Size
Imports System.Math
Imports System.Drawing.Color

Partial Public Class coordinates
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label299 is not written by Timer142_Tick, unlike the label pairs declared after mPrevPos.
    ''' </summary>
    Friend WithEvents Label299 As System.Windows.Forms.Label
    ''' <summary>
    ''' Drag anchor: the cursor point, in the client coordinates of whichever control last raised
    ''' MouseMove, that stays under the cursor while the window is dragged. All six MouseMove
    ''' handlers read and write it.
    ''' </summary>
    Dim mPrevPos As Point
    ''' <summary>
    ''' From here down, the labels come in X/Y or width/height pairs that Timer142_Tick overwrites
    ''' on every tick.
    ''' </summary>
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label

    ''' <summary>
    ''' Starting only sets Enabled, and the tick interval comes from Timer142's own settings.
    ''' Clicking again while the timer already runs changes nothing.
    ''' </summary>
    Private Sub srtMfuncTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles srtMfuncTimer.Click
        Try


            Timer142.Enabled = True


        Catch

        End Try
    End Sub

    ''' <summary>
    ''' One refresh pass over every readout. Any exception skips the remaining assignments for that
    ''' tick only, and the next tick starts again from the top.
    ''' </summary>
    Private Sub Timer142_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer142.Tick
        Try

            ' Runs before the size labels are rewritten, so Test shows the previous tick's text.
            ' The operands are strings, so a width of 200 and height of 150 yield "200150", not
            ' 350. The inner Try keeps a failure here from skipping the rest of the pass.
            Try
                Test.Text = MfuncXLb.Text + MfuncYlb.Text
            Catch ex As Exception

            End Try
            ' Integer to String happens by implicit conversion; each value is written as plain
            ' digits.
            MfuncXLb.Text = CreatePic5.Width
            MfuncYlb.Text = CreatePic5.Height

            Label3.Text = CreatePic5.Width
            Label4.Text = CreatePic5.Height

            ' CreatePic5's position is copied into seven pairs (Label7/8 and Label11/12 through
            ' Label27/28), so all of them always show the same numbers.
            Label7.Text = CreatePic5.Location.X
            Label8.Text = CreatePic5.Location.Y

            Label11.Text = CreatePic5.Location.X
            Label12.Text = CreatePic5.Location.Y

            Label15.Text = CreatePic5.Location.X
            Label16.Text = CreatePic5.Location.Y

            Label19.Text = CreatePic5.Location.X
            Label20.Text = CreatePic5.Location.Y

            Label23.Text = CreatePic5.Location.X
            Label24.Text = CreatePic5.Location.Y

            Label27.Text = CreatePic5.Location.X
            Label28.Text = CreatePic5.Location.Y

            ' The same width and height go into eight more pairs here, Label59/60 down to
            ' Label31/32.
            Label59.Text = CreatePic5.Width
            Label60.Text = CreatePic5.Height

            Label55.Text = CreatePic5.Width
            Label56.Text = CreatePic5.Height

            Label51.Text = CreatePic5.Width
            Label52.Text = CreatePic5.Height

            Label47.Text = CreatePic5.Width
            Label48.Text = CreatePic5.Height

            Label43.Text = CreatePic5.Width
            Label44.Text = CreatePic5.Height

            Label39.Text = CreatePic5.Width
            Label40.Text = CreatePic5.Height

            Label35.Text = CreatePic5.Width
            Label36.Text = CreatePic5.Height

            Label31.Text = CreatePic5.Width
            Label32.Text = CreatePic5.Height

            ' A second group of eight position pairs, Label124/125 down to Label95/96, again all
            ' reading CreatePic5.
            Label124.Text = CreatePic5.Location.X
            Label125.Text = CreatePic5.Location.Y

            Label120.Text = CreatePic5.Location.X
            Label121.Text = CreatePic5.Location.Y

            Label116.Text = CreatePic5.Location.X
            Label117.Text = CreatePic5.Location.Y

            Label112.Text = CreatePic5.Location.X
            Label113.Text = CreatePic5.Location.Y

            Label108.Text = CreatePic5.Location.X
            Label109.Text = CreatePic5.Location.Y

            Label104.Text = CreatePic5.Location.X
            Label105.Text = CreatePic5.Location.Y

            Label100.Text = CreatePic5.Location.X
            Label101.Text = CreatePic5.Location.Y

            Label95.Text = CreatePic5.Location.X
            Label96.Text = CreatePic5.Location.Y

            ' A second group of eight size pairs, Label91/92 down to Label63/64, all reading
            ' CreatePic5.
            Label91.Text = CreatePic5.Width
            Label92.Text = CreatePic5.Height

            Label87.Text = CreatePic5.Width
            Label88.Text = CreatePic5.Height

            Label83.Text = CreatePic5.Width
            Label84.Text = CreatePic5.Height

            Label79.Text = CreatePic5.Width
            Label80.Text = CreatePic5.Height

            Label75.Text = CreatePic5.Width
            Label76.Text = CreatePic5.Height

            Label71.Text = CreatePic5.Width
            Label72.Text = CreatePic5.Height

            Label67.Text = CreatePic5.Width
            Label68.Text = CreatePic5.Height

            Label63.Text = CreatePic5.Width
            Label64.Text = CreatePic5.Height

            ' Each text frame gets its own pair, with label numbers falling by four per frame:
            ' CreateText1 goes to Label188/189 and CreateText16 to Label128/129. Only positions
            ' are shown for these frames, not sizes.
            Label188.Text = CreateText1.Location.X
            Label189.Text = CreateText1.Location.Y

            Label184.Text = CreateText2.Location.X
            Label185.Text = CreateText2.Location.Y

            Label180.Text = CreateText3.Location.X
            Label181.Text = CreateText3.Location.Y

            Label176.Text = CreateText4.Location.X
            Label177.Text = CreateText4.Location.Y

            Label172.Text = CreateText5.Location.X
            Label173.Text = CreateText5.Location.Y

            Label168.Text = CreateText6.Location.X
            Label169.Text = CreateText6.Location.Y

            Label164.Text = CreateText7.Location.X
            Label165.Text = CreateText7.Location.Y

            Label160.Text = CreateText8.Location.X
            Label161.Text = CreateText8.Location.Y

            Label156.Text = CreateText9.Location.X
            Label157.Text = CreateText9.Location.Y

            Label152.Text = CreateText10.Location.X
            Label153.Text = CreateText10.Location.Y

            Label148.Text = CreateText11.Location.X
            Label149.Text = CreateText11.Location.Y

            Label144.Text = CreateText12.Location.X
            Label145.Text = CreateText12.Location.Y

            Label140.Text = CreateText13.Location.X
            Label141.Text = CreateText13.Location.Y

            Label136.Text = CreateText14.Location.X
            Label137.Text = CreateText14.Location.Y

            Label132.Text = CreateText15.Location.X
            Label133.Text = CreateText15.Location.Y

            Label128.Text = CreateText16.Location.X
            Label129.Text = CreateText16.Location.Y
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Stopping leaves the labels holding the values from the last tick. They are not cleared.
    ''' </summary>
    Private Sub stopMfuctimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopMfuctimer.Click
        Try

            Timer142.Enabled = False
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Minimising keeps the timer in its current state, so readouts keep updating while the window
    ''' is minimised.
    ''' </summary>
    Private Sub CoodMinim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoodMinim.Click
        Try
            Me.WindowState = FormWindowState.Minimized

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closing the form also ends its timer's ticks along with the window.
    ''' </summary>
    Private Sub CoordClosing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoordClosing.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opacity starts at 0 so the window is invisible until coordinates_Shown fades it in. With
    ''' TransparencyKey set to Black, any pixel painted pure black is see-through.
    ''' </summary>
    Private Sub coordinates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black
            Me.Opacity = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The fade runs on the UI thread, so Sleep blocks all input for the whole fade. Refresh is
    ''' needed to repaint each step because no paint messages are processed meanwhile.
    ''' </summary>
    Private Sub coordinates_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Trace: repeated additions of 0.1 reach 1.0999999999999999 on the eleventh step,
            ' which still passes <= 1.1. The body therefore runs twelve times, about 1.2 seconds
            ' in all, and exits at roughly 1.2.
            Dim iOpc As Double
            iOpc = 0
            Do
                Me.Opacity = iOpc
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
                iOpc = iOpc + 0.1
            Loop While iOpc <= 1.1
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Worked drag: the button is pressed at client point (10,10), and the next move reports
    ''' (15,12), so dP is (5,2) and the window moves by (5,2). e.Location - dP equals the old
    ''' anchor, so mPrevPos stays (10,10). After the move the cursor is back over that same point.
    ''' </summary>
    Private Sub coordinates_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try

            Dim dP = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += dP
                mPrevPos = e.Location - dP
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic as the form's handler, but e is in GroupBox2's own client coordinates.
    ''' Because mPrevPos is reset on every move with the button up, the anchor is in this box's
    ''' coordinates by the time a drag begins inside it.
    ''' </summary>
    Private Sub GroupBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox2.MouseMove
        Try

            Dim dP = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += dP
                mPrevPos = e.Location - dP
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    
    ''' <summary>
    ''' Same drag logic for GroupBox3, using its own client coordinates.
    ''' </summary>
    Private Sub GroupBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox3.MouseMove
        Try

            Dim dP = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += dP
                mPrevPos = e.Location - dP
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic for GroupBox4, using its own client coordinates.
    ''' </summary>
    Private Sub GroupBox4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox4.MouseMove
        Try

            Dim dP = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += dP
                mPrevPos = e.Location - dP
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

   
    ''' <summary>
    ''' Same drag logic for SearchPGroupbox, letting the window be dragged from the search area as
    ''' well.
    ''' </summary>
    Private Sub SearchPGroupbox_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles SearchPGroupbox.MouseMove
        Try

            Dim dP = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += dP
                mPrevPos = e.Location - dP
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

   
    ''' <summary>
    ''' Same drag logic for GroupBox1, using its own client coordinates.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        Try

            Dim dP = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += dP
                mPrevPos = e.Location - dP
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    
    ''' <summary>
    ''' The "16" row of the text frames shows where CreateText16 stands; a click opens that frame.
    ''' </summary>
    Private Sub Label201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label201.Click
        ' Show does not start Timer142, so Label128/129 update only while the timer has been
        ' started.
        Try
            CreateText16.Show()
        Catch ex As Exception
        End Try
    End Sub
End Class
