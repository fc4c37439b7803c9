' Fades the splash window in on load, first sizing it to 490 by 92 and making black pixels
' see-through.
Option Explicit On

Public NotInheritable Class Splash

    Public Day As String
    Public Month As String
    Public Year As String

    Private Sub Splash_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.Size = New Size(490, 92)

        Try
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black

            Dim i As Double
            ' Each 0.1 step repaints and sleeps 100 ms, blocking the UI thread about a second.
            For i = 0 To 1.1 Step 0.1
                Me.Opacity() = i
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next

        Catch

        End Try

        Try
            
        Catch
            
        End Try

        Try
            
        Catch
            
        End Try

    End Sub

End Class
