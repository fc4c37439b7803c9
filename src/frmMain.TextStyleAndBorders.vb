' Menu handlers that drive a set of child windows from the main form. Text items numbered n
' (AddText, ColorText, FontSize, StyleText, TextNone) act on window CreateText(8+n), so AddText3
' works on CreateText11. Each text handler shows its window if it is hidden, edits that window's
' ScenarioText1 through the shared ColorDialog1 or FontDialog1 or an InputBox, and then clears its
' own Checked mark. Border items work on the panels and picture boxes of CreateText13. Three tab
' controls let the user drag the form using the shared mPrevPos field, and every handler discards
' any exception in an empty Catch.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "ColorFont"

#Region "FontSize"

    ''' <summary>
    ''' Recolors the text in CreateText9, showing that window first if it is hidden so the change
    ''' can be seen. ColorDialog1 is shared by all four ColorText handlers. After OK it keeps the
    ''' picked color, so the next handler's dialog opens on that color. Cancel calls Reset instead,
    ''' which returns the dialog to its defaults and leaves the text color as it was.
    ''' </summary>
    Private Sub ColorText1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorText1.Click
        Try
            If Not CreateText9.Visible Then
                CreateText9.Show()
            End If

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                CreateText9.ScenarioText1.ForeColor = ColorDialog1.Color
            End If
            ' Clearing Checked here stops the item from staying marked after the one-shot action,
            ' so the same item can be clicked again.
            ColorText1.Checked = False
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "ColorText"

    ''' <summary>
    ''' Same pattern as the ColorText handlers, but for the font of CreateText10. FontDialog1 is
    ''' shared with FontSize3 and FontSize4. A font picked with OK becomes the starting font the
    ''' next time any of them opens the dialog, while Cancel resets the dialog and leaves the
    ''' current font unchanged.
    ''' </summary>
    Private Sub FontSize2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontSize2.Click
        Try
            If Not CreateText10.Visible Then
                CreateText10.Show()
            End If

            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                CreateText10.ScenarioText1.Font = FontDialog1.Font
            End If
            FontSize2.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' FontSize handler for CreateText11; it uses the shared FontDialog1 in the same way as
    ''' FontSize2.
    ''' </summary>
    Private Sub FontSize3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontSize3.Click
        Try
            If Not CreateText11.Visible Then
                CreateText11.Show()
            End If

            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                CreateText11.ScenarioText1.Font = FontDialog1.Font
            End If
            FontSize3.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' FontSize handler for CreateText12; it follows the same show, pick, reset-on-Cancel and
    ''' uncheck sequence.
    ''' </summary>
    Private Sub FontSize4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontSize4.Click
        Try
            If Not CreateText12.Visible Then
                CreateText12.Show()
            End If

            If FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                CreateText12.ScenarioText1.Font = FontDialog1.Font
            End If
            FontSize4.Checked = False
        Catch ex As Exception

        End Try
    End Sub

#End Region

#End Region

#Region "Text"

#Region "AddText"

    ''' <summary>
    ''' Asks a bilingual Yes/No question before touching CreateText9. On Yes the window is shown if
    ''' needed and its text is replaced by whatever the user types. On No the window is closed, so
    ''' this same item is also a way to remove the text window.
    ''' </summary>
    Private Sub AddText1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddText1.Click
        Try
            Dim TextDescription As String
            If MessageBox.Show("Would you like to add a Text to the Scenario?" _
                               & vbCr _
                               & vbCr & "Desea añadir un Texto al Escenario?" _
                               & vbCr _
                               & vbCr, "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                If Not CreateText9.Visible Then
                    CreateText9.Show()
                    ' Location and TopMost are set only when the window was hidden. A window that
                    ' is already visible keeps the position the user gave it and is not raised
                    ' again.
                    CreateText9.Location = New Point(10, 10)
                    CreateText9.TopMost = True
                End If

                ' InputBox always returns a String, even when cancelled. Whatever it returns
                ' replaces the whole current text, so cancelling at this step still overwrites the
                ' existing text.
                TextDescription = InputBox("Enter Text Description." _
                                      & vbCr _
                                      & vbCr & "Entrar la Descripción del Texto.", "dordaRix")

                CreateText9.ScenarioText1.Text = TextDescription.ToString
            Else
                CreateText9.Close()
            End If
            ' The Checked mark is cleared on both the Yes and No paths, but not if an exception
            ' skipped this line.
            AddText1.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same prompt-then-edit flow as AddText1, applied to CreateText10. On Yes the window is shown
    ''' at (10, 10) and kept on top if it was hidden, and then given the typed text. On No it is
    ''' closed.
    ''' </summary>
    Private Sub AddText2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddText2.Click
        Try
            Dim TextDescription As String
            If MessageBox.Show("Would you like to add a Text to the Scenario?" _
                               & vbCr _
                               & vbCr & "Desea añadir un Texto al Escenario?" _
                               & vbCr _
                               & vbCr, "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                If Not CreateText10.Visible Then
                    CreateText10.Show()
                    CreateText10.Location = New Point(10, 10)
                    CreateText10.TopMost = True
                End If

                TextDescription = InputBox("Enter Text Description." _
                                      & vbCr _
                                      & vbCr & "Entrar la Descripción del Texto.", "dordaRix")

                CreateText10.ScenarioText1.Text = TextDescription.ToString
            Else
                CreateText10.Close()
            End If
            AddText2.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same flow for CreateText11: Yes shows the window if needed and sets its text, and No closes
    ''' it.
    ''' </summary>
    Private Sub AddText3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddText3.Click
        Try
            Dim TextDescription As String
            If MessageBox.Show("Would you like to add a Text to the Scenario?" _
                               & vbCr _
                               & vbCr & "Desea añadir un Texto al Escenario?" _
                               & vbCr _
                               & vbCr, "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                If Not CreateText11.Visible Then
                    CreateText11.Show()
                    CreateText11.Location = New Point(10, 10)
                    CreateText11.TopMost = True
                End If

                TextDescription = InputBox("Enter Text Description." _
                                      & vbCr _
                                      & vbCr & "Entrar la Descripción del Texto.", "dordaRix")

                CreateText11.ScenarioText1.Text = TextDescription.ToString
            Else
                CreateText11.Close()
            End If
            AddText3.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same flow for CreateText12: Yes shows the window if needed and sets its text, and No closes
    ''' it.
    ''' </summary>
    Private Sub AddText4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddText4.Click
        Try
            Dim TextDescription As String
            If MessageBox.Show("Would you like to add a Text to the Scenario?" _
                               & vbCr _
                               & vbCr & "Desea añadir un Texto al Escenario?" _
                               & vbCr _
                               & vbCr, "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                If Not CreateText12.Visible Then
                    CreateText12.Show()
                    CreateText12.Location = New Point(10, 10)
                    CreateText12.TopMost = True
                End If

                TextDescription = InputBox("Enter Text Description." _
                                      & vbCr _
                                      & vbCr & "Entrar la Descripción del Texto.", "dordaRix")

                CreateText12.ScenarioText1.Text = TextDescription.ToString
            Else
                CreateText12.Close()
            End If
            AddText4.Checked = False
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "ColorText"

    ''' <summary>
    ''' Recolors the text in CreateText10. Unlike AddText, showing the window here does not set its
    ''' Location or TopMost.
    ''' </summary>
    Private Sub ColorText2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorText2.Click
        Try
            If Not CreateText10.Visible Then
                CreateText10.Show()
            End If

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                CreateText10.ScenarioText1.ForeColor = ColorDialog1.Color
            End If
            ColorText2.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Recolors the text in CreateText11 using the shared ColorDialog1.
    ''' </summary>
    Private Sub ColorText3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorText3.Click
        Try
            If Not CreateText11.Visible Then
                CreateText11.Show()
            End If

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                CreateText11.ScenarioText1.ForeColor = ColorDialog1.Color
            End If
            ColorText3.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Recolors the text in CreateText12 using the shared ColorDialog1.
    ''' </summary>
    Private Sub ColorText4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorText4.Click
        Try
            If Not CreateText12.Visible Then
                CreateText12.Show()
            End If

            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                CreateText12.ScenarioText1.ForeColor = ColorDialog1.Color
            End If
            ColorText4.Checked = False
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "StyleText"

    ''' <summary>
    ''' Gives CreateText9's text control a single-line border, first showing the window if it is
    ''' hidden. No handler in this file sets any other BorderStyle, so repeated clicks leave the
    ''' same border in place.
    ''' </summary>
    Private Sub StyleText1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StyleText1.Click
        Try
            If Not CreateText9.Visible Then
                CreateText9.Show()
            End If

            CreateText9.ScenarioText1.BorderStyle = BorderStyle.FixedSingle
            StyleText1.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Single-line border for CreateText10's text control.
    ''' </summary>
    Private Sub StyleText2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StyleText2.Click
        Try
            If Not CreateText10.Visible Then
                CreateText10.Show()
            End If

            CreateText10.ScenarioText1.BorderStyle = BorderStyle.FixedSingle
            StyleText2.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Single-line border for CreateText11's text control.
    ''' </summary>
    Private Sub StyleText3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StyleText3.Click
        Try
            If Not CreateText11.Visible Then
                CreateText11.Show()
            End If

            CreateText11.ScenarioText1.BorderStyle = BorderStyle.FixedSingle
            StyleText3.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Single-line border for CreateText12's text control.
    ''' </summary>
    Private Sub StyleText4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StyleText4.Click
        Try
            If Not CreateText12.Visible Then
                CreateText12.Show()
            End If

            CreateText12.ScenarioText1.BorderStyle = BorderStyle.FixedSingle
            StyleText4.Checked = False
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "TextNone"

    ''' <summary>
    ''' The TextNone handlers close their window at once with no prompt. They leave their own item's
    ''' Checked state unchanged.
    ''' </summary>
    Private Sub TextNone3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextNone3.Click
        Try
            CreateText11.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closes CreateText9 with no prompt.
    ''' </summary>
    Private Sub TextNone1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextNone1.Click
        Try
            CreateText9.Close()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Closes CreateText10 with no prompt.
    ''' </summary>
    Private Sub TextNone2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextNone2.Click
        Try
            CreateText10.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closes CreateText12 with no prompt.
    ''' </summary>
    Private Sub TextNone4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextNone4.Click
        Try
            CreateText12.Close()
        Catch ex As Exception

        End Try
    End Sub

#End Region

#End Region

#Region "BorderChange"

#Region "BorderTrans"

    ''' <summary>
    ''' BorderTransOn handlers set a border picture box of CreateText13 to black. The matching Off
    ''' handlers each set a different color: Olive for box 1, White for box 2, DarkRed for box 3 and
    ''' MidnightBlue for box 4. None of these handlers shows CreateText13 or changes any Checked
    ''' state.
    ''' </summary>
    Private Sub BorderTransOn1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BorderTransOn1.Click
        Try
            CreateText13.BorderPictureBox1.BackColor = Color.Black
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets picture box 2 to black.
    ''' </summary>
    Private Sub BorderTransOn2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BorderTransOn2.Click
        Try
            CreateText13.BorderPictureBox2.BackColor = Color.Black
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets picture box 3 to black.
    ''' </summary>
    Private Sub BorderTransOn3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BorderTransOn3.Click
        Try
            CreateText13.BorderPictureBox3.BackColor = Color.Black
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets picture box 4 to black.
    ''' </summary>
    Private Sub BorderTransOn4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BorderTransOn4.Click
        Try
            CreateText13.BorderPictureBox4.BackColor = Color.Black
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets box 1 to Olive, which replaces the black set by BorderTransOn1.
    ''' </summary>
    Private Sub BorderTransOff1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BorderTransOff1.Click
        Try
            CreateText13.BorderPictureBox1.BackColor = Color.Olive
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets box 2 to White.
    ''' </summary>
    Private Sub BorderTransOff2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BorderTransOff2.Click
        Try
            CreateText13.BorderPictureBox2.BackColor = Color.White
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets box 3 to DarkRed.
    ''' </summary>
    Private Sub BorderTransOff3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BorderTransOff3.Click
        Try
            CreateText13.BorderPictureBox3.BackColor = Color.DarkRed
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets box 4 to MidnightBlue.
    ''' </summary>
    Private Sub BorderTransOff4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BorderTransOff4.Click
        Try
            CreateText13.BorderPictureBox4.BackColor = Color.MidnightBlue
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "BorderPanel1"

    ''' <summary>
    ''' Docks Panel1 to the right edge of CreateText13. DockBorder2, 3 and 4 dock Panel2, Panel3 and
    ''' Panel4 to the bottom, left and top, so docking all four lines every edge of the window. Each
    ''' dock handler also clears BorderCreateOn as well as its own item.
    ''' </summary>
    Private Sub DockBorder1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DockBorder1.Click
        Try
            BorderCreateOn.Checked = False
            CreateText13.Panel1.Dock = DockStyle.Right
            DockBorder1.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Panel2 goes to the bottom edge.
    ''' </summary>
    Private Sub DockBorder2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DockBorder2.Click
        Try
            BorderCreateOn.Checked = False
            CreateText13.Panel2.Dock = DockStyle.Bottom
            DockBorder2.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Panel3 goes to the left edge.
    ''' </summary>
    Private Sub DockBorder3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DockBorder3.Click
        Try
            BorderCreateOn.Checked = False
            CreateText13.Panel3.Dock = DockStyle.Left
            DockBorder3.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Panel4 goes to the top edge.
    ''' </summary>
    Private Sub DockBorder4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DockBorder4.Click
        Try
            BorderCreateOn.Checked = False
            CreateText13.Panel4.Dock = DockStyle.Top
            DockBorder4.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' DockStyle.None releases Panel1 from its edge, so its own Location and Size place it again.
    ''' Unlike the dock handlers, the undock handlers do not touch BorderCreateOn.
    ''' </summary>
    Private Sub UnDockBorder1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnDockBorder1.Click
        Try
            CreateText13.Panel1.Dock = DockStyle.None
            UnDockBorder1.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Releases Panel2 from its edge.
    ''' </summary>
    Private Sub UnDockBorder2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnDockBorder2.Click
        Try
            CreateText13.Panel2.Dock = DockStyle.None
            UnDockBorder2.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Releases Panel3 from its edge.
    ''' </summary>
    Private Sub UnDockBorder3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnDockBorder3.Click
        Try
            CreateText13.Panel3.Dock = DockStyle.None
            UnDockBorder3.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Releases Panel4 from its edge.
    ''' </summary>
    Private Sub UnDockBorder4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnDockBorder4.Click
        Try
            CreateText13.Panel4.Dock = DockStyle.None
            UnDockBorder4.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BorderCreateOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorderCreateOn.Click
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BorderCreateOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorderCreateOff.Click
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pins CreateText13 above other windows with TopMost, and BordersLockedOff releases it.
    ''' Neither handler shows the window, so it has effect only once the window exists on screen.
    ''' </summary>
    Private Sub BordersLockedOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BordersLockedOn.Click
        Try
            CreateText13.TopMost = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BordersLockedOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BordersLockedOff.Click
        Try
            CreateText13.TopMost = False
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "BorderPanelI"

    ''' <summary>
    ''' Shows CreateText13 if it is hidden, then reveals Panel1 and clears TurnBordersOff. The
    ''' handler names do not match the borderI to borderIV items they handle, so the Handles clause
    ''' is the reliable link.
    ''' </summary>
    Private Sub RadioButton9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borderI.Click
        Try
            If Not CreateText13.Visible Then
                CreateText13.Show()
            End If

            CreateText13.Panel1.Visible = True
            TurnBordersOff.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reveals Panel2 of CreateText13, showing the window first if needed.
    ''' </summary>
    Private Sub RadioButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borderII.Click
        Try
            If Not CreateText13.Visible Then
                CreateText13.Show()
            End If

            CreateText13.Panel2.Visible = True
            TurnBordersOff.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reveals Panel3 of CreateText13, showing the window first if needed.
    ''' </summary>
    Private Sub RadioButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borderIII.Click
        Try
            If Not CreateText13.Visible Then
                CreateText13.Show()
            End If

            CreateText13.Panel3.Visible = True
            TurnBordersOff.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reveals Panel4 of CreateText13, showing the window first if needed.
    ''' </summary>
    Private Sub RadioButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borderIV.Click
        Try
            If Not CreateText13.Visible Then
                CreateText13.Show()
            End If

            CreateText13.Panel4.Visible = True
            TurnBordersOff.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides only Panel1 and clears TurnBordersOn. CreateText13 stays open even after all four
    ''' panels have been hidden.
    ''' </summary>
    Private Sub borderIOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borderIOff.Click
        Try
            CreateText13.Panel1.Visible = False
            TurnBordersOn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides only Panel2.
    ''' </summary>
    Private Sub borderIIOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borderIIOff.Click
        Try
            CreateText13.Panel2.Visible = False
            TurnBordersOn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides only Panel3.
    ''' </summary>
    Private Sub borderIIIOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borderIIIOff.Click
        Try
            CreateText13.Panel3.Visible = False
            TurnBordersOn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Hides only Panel4.
    ''' </summary>
    Private Sub borderIVOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borderIVOff.Click
        Try
            CreateText13.Panel4.Visible = False
            TurnBordersOn.Checked = False
        Catch ex As Exception

        End Try
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Lets the user drag the whole form by this tab control. While no left button is held, every
    ''' move stores the pointer position in mPrevPos. While the left button is held, the form moves
    ''' by the offset from that stored point. For example, with mPrevPos at (100, 50) and the
    ''' pointer reported at (110, 45), mDiff is (10, -5), so the form shifts 10 right and 5 up. The
    ''' control moves with the form, so the pointer is back near (100, 50) relative to it. That is
    ''' why mPrevPos is not updated during a drag.
    ''' </summary>
    Private Sub TabControl5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl5.MouseMove
        Try
            Dim mDiff As New Size(e.X() - mPrevPos.X, e.Y() - mPrevPos.Y)

            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location = Me.Location + mDiff
            Else
                ' The stored point is relative to this control, because MouseEventArgs coordinates
                ' are relative to the control that raised the event.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic for TabControl4. All three handlers share the one mPrevPos field, and the
    ''' last move made with no button down sets the anchor in that control's coordinates.
    ''' </summary>
    Private Sub TabControl4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl4.MouseMove
        Try
            Dim mDiff As New Size(e.X() - mPrevPos.X, e.Y() - mPrevPos.Y)

            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location = Me.Location + mDiff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same drag logic for TabControl3. mDiff is computed on every move but is used only while the
    ''' left button is down.
    ''' </summary>
    Private Sub TabControl3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabControl3.MouseMove
        Try
            Dim mDiff As New Size(e.X() - mPrevPos.X, e.Y() - mPrevPos.Y)

            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location = Me.Location + mDiff
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
