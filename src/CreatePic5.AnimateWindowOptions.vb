' Animates panels of this form with the window-animation API, building each call's option word
' from flag fields that the option checkboxes set. Each checkbox handler stores either its flag or
' 0, so OR-ing every field always yields the current set of checked options, whatever order the
' boxes were toggled in. The button and the two Effect methods combine that word with one
' direction bit and pass the speed box text as the duration. ReRun and ReRunTxt then make the menu
' controls visible again.
Imports System
Imports System.Array
Imports System.Xml.Serialization
Imports WMPLib
Imports System.Security.Permissions

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flag values OR-ed into the animation option word, one bit each, so they never overlap.
    ''' </summary>
    Private Const AW_ACTIVATE = &H20000
    Private Const AW_SLIDE = &H40000
    Private Const AW_BLEND = &H80000
    ''' <summary>
    ''' Each field holds either its flag or 0, so OR-ing an unchecked option adds nothing.
    ''' </summary>
    Private winCenter As Integer
    Private winActivate As Integer
    Private winSlide As Integer
    Private winBlend As Integer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MainMenuLayout As System.Windows.Forms.TableLayoutPanel

    ''' <summary>
    ''' Picks the direction bit from the checked radio button and animates the spare panel. The
    ''' Catch has no body, so any failure is dropped, for example speed text that cannot be
    ''' converted to a number. ReRun is then skipped.
    ''' </summary>
    Private Sub btnAnimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnimate.Click
        Try
            ' Only the first checked button in this chain is used. If none is checked, nothing is
            ' animated but ReRun still runs.
            If rbTB.Checked = True Then
                AnimateWindow(SpareTableLayout.Handle.ToInt32, txtSpeed.Text, &H4 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf rbBT.Checked = True Then
                AnimateWindow(SpareTableLayout.Handle.ToInt32, txtSpeed.Text, &H8 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf rbLR.Checked = True Then
                AnimateWindow(SpareTableLayout.Handle.ToInt32, txtSpeed.Text, &H1 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf rbRL.Checked = True Then
                AnimateWindow(SpareTableLayout.Handle.ToInt32, txtSpeed.Text, &H2 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf rbRL.Checked = True Then
                AnimateWindow(SpareTableLayout.Handle.ToInt32, txtSpeed.Text, &H1 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            End If
            ' Shows the main controls again and hides the spare panel after the animation call
            ' returns.
            ReRun()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Like the blend, slide, centre and hide handlers below, this only records a flag. Nothing is
    ''' animated until the next button click or Effect call.
    ''' </summary>
    Private Sub chkActivate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkActivate.CheckedChanged
        If chkActivate.Checked = True Then
            winActivate = AW_ACTIVATE
        Else
            winActivate = 0
        End If
    End Sub

    Private Sub chkBlend_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBlend.CheckedChanged
        If chkBlend.Checked = True Then
            winBlend = AW_BLEND
        Else
            winBlend = 0
        End If
    End Sub
    Private Sub chkSlide_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSlide.CheckedChanged
        If chkSlide.Checked = True Then
            winSlide = AW_SLIDE
        Else
            winSlide = 0
        End If
    End Sub
    ''' <summary>
    ''' The centre flag is written as a literal, unlike the named constants above.
    ''' </summary>
    Private Sub chkCenter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCenter.CheckedChanged
        If chkCenter.Checked = True Then
            winCenter = &H10
        Else
            winCenter = 0
        End If
    End Sub
    Private Sub chkHide_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHide.CheckedChanged
        If chkHide.Checked = True Then
            winHide = AW_HIDE
        Else
            winHide = 0
        End If
    End Sub


    ''' <summary>
    ''' Opacity is set to 100, which the Opacity property treats as fully opaque.
    ''' </summary>
    Public Sub ReRun()
        Visible = True
        Opacity = 100
        Label1.Visible = True
        rbDirection.Visible = True
        cmplayer1.Visible = True
        SpareTableLayout.Visible = False
        CreatePictureBox1.Visible = True
    End Sub
    ''' <summary>
    ''' Each channel comes from Next(0, 256), so it is 0 to 255. FromArgb with three values gives a
    ''' fully opaque colour, for example (12, 200, 255).
    ''' </summary>
    Public Function GetRandomColor() As Color
        Dim y As New Random
        ' A new Random is made on each call, so its seed depends on when the call happens.
        GetRandomColor = (Color.FromArgb(y.Next(0, 256), y.Next(0, 256), y.Next(0, 256)))
    End Function
    ''' <summary>
    ''' Makes all eight rolling text controls, the fourth picture box and both video buttons
    ''' visible.
    ''' </summary>
    Public Sub ReRunTxt()
        RollingText1.Visible = True
        RollingText2.Visible = True
        RollingText3.Visible = True
        RollingText4.Visible = True
        RollingText5.Visible = True
        RollingText6.Visible = True
        RollingText7.Visible = True
        RollingText8.Visible = True
        CreatePictureBox4.Visible = True
        ActivateCurrentVideo.Visible = True
        ActivateMultipleVideos.Visible = True
    End Sub

    ''' <summary>
    ''' Animates the main menu panel in a randomly chosen direction, using the same option fields as
    ''' the button. Errors are dropped silently.
    ''' </summary>
    Public Sub EffectPicture()
        Try
            Dim y As New Random
            Dim randNum As Integer
            ' Next(1, 5) excludes its upper bound, so randNum is 1 to 4 and each of the first four
            ' branches is equally likely.
            randNum = y.Next(1, 5)

            If randNum = 1 Then
                AnimateWindow(MainMenuLayout.Handle.ToInt32, txtSpeed.Text, &H4 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf randNum = 2 Then
                AnimateWindow(MainMenuLayout.Handle.ToInt32, txtSpeed.Text, &H8 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf randNum = 3 Then
                AnimateWindow(MainMenuLayout.Handle.ToInt32, txtSpeed.Text, &H1 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf randNum = 4 Then
                AnimateWindow(MainMenuLayout.Handle.ToInt32, txtSpeed.Text, &H2 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf randNum = 5 Then
                AnimateWindow(MainMenuLayout.Handle.ToInt32, txtSpeed.Text, &H1 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same random-direction logic as EffectPicture, but it targets the spare panel, as the button
    ''' does.
    ''' </summary>
    Public Sub EffectTable()
        Try
            Dim y As New Random
            Dim randNum As Integer
            randNum = y.Next(1, 5)

            If randNum = 1 Then
                AnimateWindow(SpareTableLayout.Handle.ToInt32, txtSpeed.Text, &H4 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf randNum = 2 Then
                AnimateWindow(SpareTableLayout.Handle.ToInt32, txtSpeed.Text, &H8 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf randNum = 3 Then
                AnimateWindow(SpareTableLayout.Handle.ToInt32, txtSpeed.Text, &H1 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf randNum = 4 Then
                AnimateWindow(SpareTableLayout.Handle.ToInt32, txtSpeed.Text, &H2 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            ElseIf randNum = 5 Then
                AnimateWindow(SpareTableLayout.Handle.ToInt32, txtSpeed.Text, &H1 Or winHide Or winCenter Or winActivate Or winSlide Or winBlend)
            End If
        Catch
        End Try
    End Sub
End Class
