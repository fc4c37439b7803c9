' Borderless window that fades in when shown, fades out when closing, can be dragged with the left
' mouse button on the form or on Text1, and runs a repeating countdown in Text1. Load sets opacity
' to zero so nothing shows before Shown raises it step by step and then starts Timer3. Timer3 and
' Timer4 share timercount and hand over to each other, counting 35 down and then 30 down, over and
' over. Both mouse handlers share mPrevPos as the grab point. SaveResources writes a byte array to
' disk and passes any failure back to its caller.
Partial Public Class CreateText16
    Public Overloads Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            ' The argument must already be a Byte array; any other type makes the cast fail, and
            ' the Catch rethrows that to the caller. False overwrites an existing file instead of
            ' appending.
            Dim DATA() As Byte = CType(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, DATA, False)
        Catch
            Throw
        End Try
    End Sub

    Private Sub CreateText16_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            Dim intOpacity As Integer
            Dim intCounter As Integer
            ' Opacity goes 0.9, 0.8 … 0.1 with 50 ms pauses, so closing holds the UI thread about
            ' 450 ms. Refresh repaints each step because the sleeping thread doesn't handle paint
            ' messages.
            For intCounter = 9 To 1 Step -1
                intOpacity = intCounter * 10
                Me.Opacity = intOpacity / 100

                Me.Refresh()
                System.Threading.Thread.Sleep(50)

            Next intCounter

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateText16_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            Me.Opacity = 0

            Try
                Me.FormBorderStyle = FormBorderStyle.None ' hides the form border
                Me.AllowTransparency = True ' set to true to see transparent background 
            Catch
            End Try

        Catch
        End Try
    End Sub

    Private Sub CreateText16_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try

            Dim dblOpacity As Double
            Dim dblCounter As Double
            ' Adding 0.1 as a Double builds up rounding error, so whether a pass near 1.1 runs
            ' depends on that rounding. Each pass sleeps 100 ms, about 1.1 to 1.2 s in total.
            For dblCounter = 0 To 1.1 Step 0.1
                dblOpacity = dblCounter
                Me.Opacity = dblOpacity

                Me.Refresh()
                System.Threading.Thread.Sleep(100)

            Next dblCounter
            ' The countdown starts as the frame opens; Timer3 and Timer4 then hand over to each other.
            Timer3.Enabled = True

        Catch
        End Try
    End Sub

    Public mPrevPos As Point = New Point()
    Private Sub CreateText16_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' d is the pointer's offset from the grab point. Example: mPrevPos (10,10), pointer at
            ' (15,12) gives d (5,2), so the form moves 5 right and 2 down, and e.Location - d puts
            ' mPrevPos back at (10,10).
            Dim d = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + d
                mPrevPos = e.Location - d
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Public timercount As Integer = 35
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try

            ' The value is shown before it is checked, so 35 through 0 all appear. On the tick
            ' that shows 0, control passes to Timer4 with 30 as the next value.
            Text1.Text = timercount.ToString
            If timercount = 0 Then
                Timer3.Enabled = False
                Timer4.Enabled = True
                timercount = 30
            Else
                timercount -= 1
            End If


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of Timer3_Tick. It shows 30 down to 0 and then restarts Timer3 at 35.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try

            Text1.Text = timercount.ToString
            If timercount = 0 Then
                Timer4.Enabled = False
                Timer3.Enabled = True
                timercount = 35
            Else
                timercount -= 1
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            Dim d = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + d
                mPrevPos = e.Location - d
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Public timercount2 As Integer = 35
    ''' <summary>
    ''' Counts timercount2 from 35 to 0 without showing it, so it runs 36 ticks. Then it stops
    ''' itself and resets to 35, ready for the next time it is enabled.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            If timercount2 = 0 Then
                Timer5.Enabled = False
                timercount2 = 35
            Else
                timercount2 -= 1
            End If

        Catch ex As Exception
        End Try
    End Sub

End Class
