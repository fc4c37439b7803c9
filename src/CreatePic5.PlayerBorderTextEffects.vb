' Plays randomized window animations on this form's player panels, border picture boxes, web
' preview, text labels and one picture box on another form, and points up to four player controls
' at the selected media. Each effect method builds its own Random, draws a small integer and maps
' it to a direction flag ORed with the shared win* flags, then calls AnimateWindow on one control
' handle. The duration comes from txtSpeed each call. EffectSelect instead rerolls the direction
' and style option controls, and SceneNextSelection loads URLs into the players on CreateText13,
' gated by frmMain checkboxes. Every method catches any exception and returns, so a failure
' partway through leaves earlier steps applied.
Imports System.Windows.Forms
Imports System.Int32
Imports System.Random

Partial Public Class CreatePic5
    Inherits System.Windows.Forms.Form

    'Effect variables

    'Animate code
    Private Declare Function AnimateWindow Lib "user32" (
            ByVal hwnd As Int32,
            ByVal dwTime As Int32,
            ByVal dwFlags As Int32) As Boolean

    ''' <summary>
    ''' Animates one of the four player controls on this form, chosen at random. Pick 1 goes to
    ''' cmplayer1, 2 to cmplayer2, 3 to cmplayer3 and 4 to cmplayer4, each with its own direction
    ''' flag.
    ''' </summary>
    Public Sub EffectPlayers()
        Try
            Dim ranEffectwinPos1 As Integer
            Dim rndFx = New Random()
            ' Random.Next excludes its upper bound, so Next(1, 5) returns 1, 2, 3 or 4.
            ranEffectwinPos1 = rndFx.Next(1, 5)
            If ranEffectwinPos1 = 1 Then
                ' &H4 is the Win32 top-to-bottom direction flag. The speed text is converted with
                ' CInt on every call: "250" gives a 250 ms duration, while text such as "abc"
                ' throws InvalidCastException and the Catch returns with nothing animated.
                AnimateWindow(cmplayer1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
            ElseIf ranEffectwinPos1 = 2 Then
                ' &H8 is the bottom-to-top direction flag.
                AnimateWindow(cmplayer2.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
            ElseIf ranEffectwinPos1 = 3 Then
                ' &H1 is the left-to-right direction flag.
                AnimateWindow(cmplayer3.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            ElseIf ranEffectwinPos1 = 4 Then
                ' &H2 is the right-to-left direction flag.
                AnimateWindow(cmplayer4.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
            ElseIf ranEffectwinPos1 = 5 Then
                AnimateWindow(cmplayer1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            End If
        Catch
            ' AnimateWindow reports failure through its Boolean return, which every call here
            ' discards. Only exceptions, such as unconvertible speed text, end up in this Catch.
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Loads the current selections into the players on CreateText13 and mutes each one. A player
    ''' is touched only when its matching Video checkbox on frmMain is checked, so unchecked players
    ''' keep their current URL and volume.
    ''' </summary>
    Public Sub SceneNextSelection()
        Try
            ' Only player 1's source depends on this test. When the web list is empty it reads
            ' ChordsDJList1; otherwise it reads the web list's selection. Players 2 to 4 read
            ' their own lists in both branches.
            If PlayerControl.ChordsDJWeb.Items.Count <= 0 Then
                If frmMain.Video1.Checked = True Then
                    ' CType needs the selected item to be a String. Any other item type throws
                    ' here, and the Catch then skips every later player.
                    CreateText13.cmplayer1.URL = CType(ChordsDJList1.SelectedItem, String)
                    CreateText13.cmplayer1.Update()
                    ' Volume is set after the URL is assigned, so each loaded player is left at
                    ' volume 0.
                    CreateText13.cmplayer1.settings.volume = 0
                End If
                If frmMain.Video2.Checked = True Then
                    CreateText13.cmplayer2.URL = CType(ChordsDJList2.SelectedItem, String)
                    CreateText13.cmplayer2.Update()
                    CreateText13.cmplayer2.settings.volume = 0
                End If
                If frmMain.Video3.Checked = True Then
                    CreateText13.cmplayer3.URL = CType(ChordsDJList3.SelectedItem, String)
                    CreateText13.cmplayer3.Update()
                    CreateText13.cmplayer3.settings.volume = 0
                End If
                If frmMain.Video4.Checked = True Then
                    CreateText13.cmplayer4.URL = CType(ChordsDJList4.SelectedItem, String)
                    CreateText13.cmplayer4.Update()
                    CreateText13.cmplayer4.settings.volume = 0
                End If
            Else
                If frmMain.Video1.Checked = True Then
                    ' The web list's selected item feeds player 1 whenever that list has at least
                    ' one entry, even if ChordsDJList1 also has a selection.
                    CreateText13.cmplayer1.URL = CType(PlayerControl.ChordsDJWeb.SelectedItem, String)
                    CreateText13.cmplayer1.Update()
                    CreateText13.cmplayer1.settings.volume = 0
                End If
                If frmMain.Video2.Checked = True Then
                    CreateText13.cmplayer2.URL = CType(ChordsDJList2.SelectedItem, String)
                    CreateText13.cmplayer2.Update()
                    CreateText13.cmplayer2.settings.volume = 0
                End If
                If frmMain.Video3.Checked = True Then
                    CreateText13.cmplayer3.URL = CType(ChordsDJList3.SelectedItem, String)
                    CreateText13.cmplayer3.Update()
                    CreateText13.cmplayer3.settings.volume = 0
                End If
                If frmMain.Video4.Checked = True Then
                    CreateText13.cmplayer4.URL = CType(ChordsDJList4.SelectedItem, String)
                    CreateText13.cmplayer4.Update()
                    CreateText13.cmplayer4.settings.volume = 0
                End If
            End If
        Catch
            ' The players run in order 1 to 4, so an exception on player 3 leaves players 1 and 2
            ' already loaded and muted, and players 3 and 4 unchanged.
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Animates BorderPictureBox1 with a random direction. The draw of 1 to 4 maps to
    ''' top-to-bottom, bottom-to-top, left-to-right and right-to-left, in the same order as
    ''' EffectPlayers.
    ''' </summary>
    Public Sub EffectBorderPic1()
        Try
            Dim ranEffectPic1 As Integer
            Dim rndFx1 = New Random()
            ranEffectPic1 = rndFx1.Next(1, 5)
            If ranEffectPic1 = 1 Then
                AnimateWindow(BorderPictureBox1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
            ElseIf ranEffectPic1 = 2 Then
                AnimateWindow(BorderPictureBox1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
            ElseIf ranEffectPic1 = 3 Then
                AnimateWindow(BorderPictureBox1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            ElseIf ranEffectPic1 = 4 Then
                AnimateWindow(BorderPictureBox1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
            ElseIf ranEffectPic1 = 5 Then
                AnimateWindow(BorderPictureBox1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            End If
        Catch
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Same random-direction animation as EffectBorderPic1, applied to BorderPictureBox2.
    ''' </summary>
    Public Sub EffectBorderPic2()
        Try
            Dim ranEffectPic2 = 0
            Dim rndFx2 = New Random()
            ranEffectPic2 = rndFx2.Next(1, 5)
            If ranEffectPic2 = 1 Then
                AnimateWindow(BorderPictureBox2.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
            ElseIf ranEffectPic2 = 2 Then
                AnimateWindow(BorderPictureBox2.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
            ElseIf ranEffectPic2 = 3 Then
                AnimateWindow(BorderPictureBox2.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            ElseIf ranEffectPic2 = 4 Then
                AnimateWindow(BorderPictureBox2.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
            ElseIf ranEffectPic2 = 5 Then
                AnimateWindow(BorderPictureBox2.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            End If
        Catch
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Same random-direction animation as EffectBorderPic1, applied to BorderPictureBox3.
    ''' </summary>
    Public Sub EffectBorderPic3()
        Try
            Dim ranEffectPic3 = 0
            Dim rndFx3 = New Random()
            ranEffectPic3 = rndFx3.Next(1, 5)
            If ranEffectPic3 = 1 Then
                AnimateWindow(BorderPictureBox3.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
            ElseIf ranEffectPic3 = 2 Then
                AnimateWindow(BorderPictureBox3.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
            ElseIf ranEffectPic3 = 3 Then
                AnimateWindow(BorderPictureBox3.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            ElseIf ranEffectPic3 = 4 Then
                AnimateWindow(BorderPictureBox3.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
            ElseIf ranEffectPic3 = 5 Then
                AnimateWindow(BorderPictureBox3.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            End If
        Catch
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Same random-direction animation as EffectBorderPic1, applied to BorderPictureBox4.
    ''' </summary>
    Public Sub EffectBorderPic4()
        Try
            Dim ranEffectPic4 = 0
            Dim rndFx4 = New Random()
            ranEffectPic4 = rndFx4.Next(1, 5)
            If ranEffectPic4 = 1 Then
                AnimateWindow(BorderPictureBox4.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
            ElseIf ranEffectPic4 = 2 Then
                AnimateWindow(BorderPictureBox4.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
            ElseIf ranEffectPic4 = 3 Then
                AnimateWindow(BorderPictureBox4.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            ElseIf ranEffectPic4 = 4 Then
                AnimateWindow(BorderPictureBox4.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
            ElseIf ranEffectPic4 = 5 Then
                AnimateWindow(BorderPictureBox4.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            End If
        Catch
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Same random-direction animation as the border methods, applied to WebPreviewDisplay.
    ''' </summary>
    Public Sub EffectWebDisplayer()
        Try
            Dim ranEffectPicWL = 0
            Dim rndFxPicWL = New Random()
            ranEffectPicWL = rndFxPicWL.Next(1, 5)
            If ranEffectPicWL = 1 Then
                AnimateWindow(WebPreviewDisplay.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
            ElseIf ranEffectPicWL = 2 Then
                AnimateWindow(WebPreviewDisplay.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
            ElseIf ranEffectPicWL = 3 Then
                AnimateWindow(WebPreviewDisplay.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            ElseIf ranEffectPicWL = 4 Then
                AnimateWindow(WebPreviewDisplay.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
            ElseIf ranEffectPicWL = 5 Then
                AnimateWindow(WebPreviewDisplay.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            End If
        Catch
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Chooses among several text and menu controls at random and animates one of them. For most
    ''' outcomes it then calls ReRunTxt. The outer draw picks a group, and for some groups a second
    ''' draw from the same generator picks which RollingText label moves.
    ''' </summary>
    Sub EffectTexts()
        Try
            Dim ranEffectwinPos1 = 0
            Dim rndFx = New Random()
            ' Next(1, 8) returns 1 to 7. Draws 1, 3 and 5 each lead to a second draw that picks a
            ' RollingText label. Draws 2 and 4 animate MainMenuLayout, bottom-to-top or
            ' right-to-left. Draws 6 and 7 animate a single named control and then call ReRunTxt.
            ranEffectwinPos1 = rndFx.Next(1, 8)
            If ranEffectwinPos1 = 1 Then
                'RollingText1
                Try
                    Dim ranEffectwinPos5 = 0
                    ' On .NET Framework a parameterless Random is seeded from the tick count. The
                    ' outer generator is reused here, so this draw continues its sequence instead
                    ' of repeating the outer pick.
                    Dim rndFx2 = rndFx
                    ' The inner draw is also 1 to 7 and picks the label. For example, an outer 1
                    ' followed by an inner 3 animates RollingText3 left-to-right.
                    ranEffectwinPos5 = rndFx2.Next(1, 8)

                    If ranEffectwinPos5 = 1 Then
                        AnimateWindow(RollingText1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
                    ElseIf ranEffectwinPos5 = 2 Then
                        AnimateWindow(RollingText2.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
                    ElseIf ranEffectwinPos5 = 3 Then
                        AnimateWindow(RollingText3.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
                    ElseIf ranEffectwinPos5 = 4 Then
                        AnimateWindow(RollingText4.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
                    ElseIf ranEffectwinPos5 = 5 Then
                        ' &H10 is the Win32 center flag, which collapses the window inward when
                        ' hiding or expands it outward when showing, instead of sliding in one
                        ' direction.
                        AnimateWindow(RollingText5.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H10))
                    ElseIf ranEffectwinPos5 = 6 Then
                        AnimateWindow(RollingText6.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
                    ElseIf ranEffectwinPos5 = 7 Then
                        AnimateWindow(RollingText7.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H10))
                    ElseIf ranEffectwinPos5 = 8 Then
                        AnimateWindow(RollingText8.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
                    End If
                    ' ReRunTxt runs after whichever label was animated. If CInt on the speed text
                    ' throws first, ReRunTxt is skipped.
                    ReRunTxt()
                Catch
                    ' This Exit Sub leaves the whole method, not just this nested block, so the
                    ' outer Catch never sees the exception.
                    Exit Sub
                End Try
            ElseIf ranEffectwinPos1 = 2 Then
                ' The MainMenuLayout branches call AnimateWindow only; ReRunTxt is not called for
                ' draws 2 and 4.
                AnimateWindow(MainMenuLayout.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
            ElseIf ranEffectwinPos1 = 3 Then
                'RollingText7
                Try
                    Dim ranEffectwinPos5 = 0
                    Dim rndFx7 = rndFx
                    ' Same shared generator, but with a different label order: inner 1 moves
                    ' RollingText7, inner 2 RollingText5, and so on down to inner 7 moving
                    ' RollingText4.
                    ranEffectwinPos5 = rndFx7.Next(1, 8)

                    If ranEffectwinPos5 = 1 Then
                        AnimateWindow(RollingText7.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
                    ElseIf ranEffectwinPos5 = 2 Then
                        AnimateWindow(RollingText5.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
                    ElseIf ranEffectwinPos5 = 3 Then
                        AnimateWindow(RollingText3.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
                    ElseIf ranEffectwinPos5 = 4 Then
                        AnimateWindow(RollingText1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
                    ElseIf ranEffectwinPos5 = 5 Then
                        AnimateWindow(RollingText8.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H10))
                    ElseIf ranEffectwinPos5 = 6 Then
                        AnimateWindow(RollingText6.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
                    ElseIf ranEffectwinPos5 = 7 Then
                        AnimateWindow(RollingText4.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H10))
                    ElseIf ranEffectwinPos5 = 8 Then
                        AnimateWindow(RollingText2.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
                    End If
                    ReRunTxt()
                Catch
                    Exit Sub
                End Try
            ElseIf ranEffectwinPos1 = 4 Then
                AnimateWindow(MainMenuLayout.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
            ElseIf ranEffectwinPos1 = 5 Then
                'RollingText2
                Try
                    Dim ranEffectwinPos5 = 0
                    Dim rndFx5 = rndFx
                    ' A third label order: inner 1 moves RollingText2, inner 4 moves RollingText8,
                    ' and inner 7 moves RollingText7.
                    ranEffectwinPos5 = rndFx5.Next(1, 8)

                    If ranEffectwinPos5 = 1 Then
                        AnimateWindow(RollingText2.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
                    ElseIf ranEffectwinPos5 = 2 Then
                        AnimateWindow(RollingText4.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
                    ElseIf ranEffectwinPos5 = 3 Then
                        AnimateWindow(RollingText6.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
                    ElseIf ranEffectwinPos5 = 4 Then
                        AnimateWindow(RollingText8.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
                    ElseIf ranEffectwinPos5 = 5 Then
                        AnimateWindow(RollingText3.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H10))
                    ElseIf ranEffectwinPos5 = 6 Then
                        AnimateWindow(RollingText5.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
                    ElseIf ranEffectwinPos5 = 7 Then
                        AnimateWindow(RollingText7.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H10))
                    ElseIf ranEffectwinPos5 = 8 Then
                        AnimateWindow(RollingText1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
                    End If
                    ReRunTxt()
                Catch
                    Exit Sub
                End Try

            ElseIf ranEffectwinPos1 = 6 Then
                AnimateWindow(CreatePictureBox4.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
                ' Draws 6 and 7 follow the single control animation with ReRunTxt, as the label
                ' groups do.
                ReRunTxt()
            ElseIf ranEffectwinPos1 = 7 Then
                AnimateWindow(ActivateCurrentVideo.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
                ReRunTxt()
            ElseIf ranEffectwinPos1 = 8 Then
                AnimateWindow(ActivateMultipleVideos.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H10))
                ReRunTxt()
            End If
        Catch
            ' Catches exceptions from the outer draw and from the draw 2, 4, 6 and 7 branches,
            ' which have no nested Try.
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Rerolls the animation option controls rather than animating anything itself. Each pick sets
    ''' one direction radio button, leaves chkBlend unchecked and checks exactly one of chkCenter or
    ''' chkSlide.
    ''' </summary>
    Public Sub EffectSelect()
        Try
            Dim ranEffectPos = 0
            Dim rndFx1 = New Random()
            ' The draw is 1 to 4. Picks 1 and 3 pair a left-to-right or top-to-bottom radio with
            ' Slide. Picks 2 and 4 pair a right-to-left or bottom-to-top radio with Center.
            ranEffectPos = rndFx1.Next(1, 5)
            If ranEffectPos = 1 Then
                ' Checking one radio button in a group unchecks the others in that group, so only
                ' one direction stays selected.
                rbLR.Checked = True
                chkBlend.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSlide.CheckState = System.Windows.Forms.CheckState.Checked
            ElseIf ranEffectPos = 2 Then
                rbRL.Checked = True
                chkBlend.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCenter.CheckState = System.Windows.Forms.CheckState.Checked
                chkSlide.CheckState = System.Windows.Forms.CheckState.Unchecked
            ElseIf ranEffectPos = 3 Then
                rbTB.Checked = True
                chkBlend.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCenter.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkSlide.CheckState = System.Windows.Forms.CheckState.Checked
            ElseIf ranEffectPos = 4 Then
                rbBT.Checked = True
                chkBlend.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCenter.CheckState = System.Windows.Forms.CheckState.Checked
                chkSlide.CheckState = System.Windows.Forms.CheckState.Unchecked
            ElseIf ranEffectPos = 5 Then
                rbRL.Checked = True
                chkBlend.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkCenter.CheckState = System.Windows.Forms.CheckState.Checked
                chkSlide.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
        Catch
            ' Setting these properties can raise the controls' change events, and an exception
            ' from those handlers also ends here and leaves the remaining controls unchanged.
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Animates CreatePictureBox1 on the UserMessage2 form with a random direction. The duration is
    ''' still read from this form's txtSpeed, so the other form's control uses this form's speed
    ''' setting.
    ''' </summary>
    Public Sub UserMessageEffect()
        Try
            Dim ranEffectPos As Integer = 0
            Dim rndFx1 = New Random()
            ranEffectPos = rndFx1.Next(1, 5)
            If ranEffectPos = 1 Then
                ' The handle is reached through UserMessage2, so the call targets whichever
                ' UserMessage2 instance that name resolves to. The draws of 1 to 4 use the same
                ' four direction flags as the border methods.
                AnimateWindow(UserMessage2.CreatePictureBox1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H4))
            ElseIf ranEffectPos = 2 Then
                AnimateWindow(UserMessage2.CreatePictureBox1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H8))
            ElseIf ranEffectPos = 3 Then
                AnimateWindow(UserMessage2.CreatePictureBox1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            ElseIf ranEffectPos = 4 Then
                AnimateWindow(UserMessage2.CreatePictureBox1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H2))
            ElseIf ranEffectPos = 5 Then
                AnimateWindow(UserMessage2.CreatePictureBox1.Handle.ToInt32(), CInt(txtSpeed.Text), (winHide Or winCenter Or winActivate Or winSlide Or winBlend Or &H1))
            End If
        Catch
            ' As in the other effect methods, any exception, including a bad speed value, returns
            ' without animating.
            Exit Sub
        End Try
    End Sub

End Class
