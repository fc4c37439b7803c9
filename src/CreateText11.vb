''' <summary>
''' Shows a borderless form that fades in when shown and fades out when closing. The user can drag
''' the window by holding the left button over the form, Text1 or ScenarioText1. All three drag
''' handlers share the last pointer position in mPrevPos. Escape, Ctrl+E and Ctrl+Q are forwarded to
''' CreatePic5, and clicking Text1 switches the form to an opaque black look. SaveResources writes a
''' byte array to disk and lets any failure reach the caller.
''' </summary>
Public Class CreateText11
    Public mPrevPos As New Drawing.Point

    ''' <summary>
    ''' The argument must really be a Byte array; the bare Catch with Throw rethrows any cast or I/O
    ''' error unchanged to the caller.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try

            Dim bytes() As Byte = DirectCast(file, Byte())
            ' False replaces an existing file instead of appending to it. A non-Byte-array argument
            ' throws here, so nothing is written.
            My.Computer.FileSystem.WriteAllBytes(filepath, bytes, False)

        Catch
            Throw
        End Try
    End Sub

    Private Sub CreateText3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Lowers opacity from 0.9 to 0.1 in nine steps of 50 ms, about 0.45 s, before the
            ' close completes. The loop blocks the UI thread, so Refresh is needed to repaint each
            ' step.
            For I As Integer = 90 To 10 Step -10
                Me.Opacity = I / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateText11_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            ' Ctrl+E and plain Escape both call the same CreatePic5 routine. And evaluates both
            ' operands, which does no harm here.
            If My.Computer.Keyboard.CtrlKeyDown = True And e.KeyCode = Keys.E Then CreatePic5.EscapeRoutine()
            If e.KeyCode = Keys.Escape Then CreatePic5.EscapeRoutine()
            ' Ctrl+Q closes CreatePic5, not this form; any exception from that close is ignored.
            If (My.Computer.Keyboard.CtrlKeyDown = True And e.KeyCode = Keys.Q) Then
                Try
                    CreatePic5.Close()
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreateText3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Starting fully transparent lets the Shown handler fade the window in from invisible.
            Me.Opacity = 0

            Try
                Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                Me.AllowTransparency = True
            Catch
            End Try

        Catch
        End Try
    End Sub

    Private Sub CreateText11_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Raises opacity in 0.1 steps every 100 ms, so the fade-in blocks the UI thread for
            ' roughly a second.
            For I As Double = 0 To 1.1 Step 0.1
                Me.Opacity = I
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next

        Catch
        End Try
    End Sub

    Private Sub CreateText3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' Delta is how far the pointer moved since the last event. For example, with prev
            ' (10,10) and pointer (13,12), Delta is (3,2) and the window moves by 3,2. mPrevPos =
            ' e.Location - Delta leaves prev at (10,10), because after the move the pointer sits
            ' near (10,10) relative to the window again. When no button is held, the position is
            ' only recorded.
            Dim Delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += Delta
                mPrevPos = e.Location - Delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Text1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseClick
        Try
            ' Undoes the transparency set up in Load: the form becomes opaque with a black
            ' background, and Text1 gets a sunken border.
            Me.AllowTransparency = False
            Me.BackColor = Color.Black
            Me.Text1.BorderStyle = BorderStyle.Fixed3D
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same drag arithmetic as the form handler and shares mPrevPos, so dragging over
    ''' Text1 also moves the window.
    ''' </summary>
    Private Sub Text1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Text1.MouseMove
        Try
            Dim Delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += Delta
                mPrevPos = e.Location - Delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same drag logic again, so ScenarioText1 is a drag handle as well.
    ''' </summary>
    Private Sub ScenarioText1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScenarioText1.MouseMove
        Try
            Dim Delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += Delta
                mPrevPos = e.Location - Delta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
End Class
