' Shows a splash form that fades in, counts down, and then hands off to the progressload form.
' After Shown fades the form in, it starts Timer3. Timer3 counts the shared timercount down to
' zero in Text1, then minimizes the form and enables Timer5. Timer5 shows and raises progressload,
' updates two other forms, moves the cursor and closes this form, which fades it out. Timer4 uses
' the same counter and enables Timer3 when it reaches zero. Dragging the picture box or the
' message label moves the form, and _dragged lets a click on the picture box open a web page only
' when there was no drag.
Imports System.Threading

Public Class Personal
    Public mPrevPos As New Point
    Dim _mouseDown As Boolean = False ' to track the mouse movement
    Dim _dragged As Boolean = False ' set once the picture box has moved the form since the press
    Dim alx As Integer
    Dim clx As Integer
    Dim alxH As Integer
    Dim clxh As Integer

    Private Sub CurrentPage_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CurrentPage.MouseClick
        Try
            System.Diagnostics.Process.Start("www." & CurrentPage.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The Timer3 and Timer4 countdowns share this counter, so each shows 10 down to 0 over eleven
    ''' ticks before handing off.
    ''' </summary>
    Dim timercount As Integer = 10

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Text1.Text = timercount.ToString
            If timercount = 0 Then
                Timer3.Enabled = False
                Timer5.Enabled = True

                ' Reset so a later countdown starts from 10 again.
                timercount = 10
                Me.WindowState = FormWindowState.Minimized

            Else
                timercount -= 1
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            Text1.Text = timercount.ToString
            If timercount = 0 Then
                Timer4.Enabled = False
                Timer3.Enabled = True

                timercount = 10
            Else
                timercount -= 1
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Personal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Steps opacity through 0.9, 0.8 … 0.1 with 50 ms pauses, blocking the UI thread for
            ' about 450 ms before the close completes.
            For f As Integer = 90 To 10 Step -10
                Me.Opacity = f / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Personal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The fade-in runs in Shown, once the window is visible.
            Me.Opacity = 0

            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            Me.Size = New Size(488, 182)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Personal_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Blocks the UI thread for roughly a second while the opacity rises in tenths.
            For f As Double = 0 To 1.1 Step 0.1
                Me.Opacity = f
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next

            ' Because the fade loop blocks, the countdown only begins once the form is fully
            ' shown.
            Timer3.Start()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub MsgLabel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MsgLabel.MouseMove
        Try
            Dim change As Size = New Size(e.X - Me.mPrevPos.X, e.Y - Me.mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The form moves under the cursor, so subtracting change keeps mPrevPos at the
                ' grab point. For example, grabbing at (5,5) and moving to (8,5) gives change
                ' (3,0), and mPrevPos stays (5,5).
                Me.Location += change
                Me.mPrevPos = e.Location - change
            Else
                ' Tracking the position while no button is held makes a drag start from the press
                ' point.
                Me.mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' The first click of the pair has already opened the page unless it was a drag.
            If Not _dragged Then Exit Sub
            System.Diagnostics.Process.Start("http://www.selvedor.example")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            Dim change As Size = New Size(e.X - Me.mPrevPos.X, e.Y - Me.mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Any nonzero left-button movement marks the press as a drag, which suppresses
                ' Click.
                If change <> Size.Empty Then _dragged = True
                Me.Location += change
                Me.mPrevPos = e.Location - change
            Else
                Me.mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            ' Disabled first so the handoff runs only once.
            Timer5.Enabled = False
            My.Forms.progressload.Show()
            My.Forms.progressload.WindowState = FormWindowState.Normal
            My.Forms.CreateText14.TopMost = False
            My.Forms.progressload.TopMost = True
            My.Forms.CreatePic5.Timer17.Enabled = True
            System.Windows.Forms.Cursor.Position = New Point(10, 10)
            ' Closing triggers the fade-out in FormClosing.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub


    Private Sub CreatePictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            ' Cleared only on the first press of a pair, so a drag during the first click still
            ' counts at the double-click.
            If e.Clicks = 1 Then _dragged = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles CreatePictureBox1.Click
        Try
            If _dragged Then Exit Sub
            System.Diagnostics.Process.Start("http://www.selvedor.example")
        Catch ex As Exception
        End Try
    End Sub
End Class
