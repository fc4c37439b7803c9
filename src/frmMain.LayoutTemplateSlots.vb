' Saves and restores collage layout templates, and runs a clock-driven auto-close. Each
' SaveCreationRbtnN handler records the positions and sizes of the preview control and four player
' controls into its own group of My.Settings keys, persists them, then offers to name the
' template. The CreationRbtn1–3 handlers read the matching key groups back onto the controls.
' Timer98 keeps the time and date labels current. The putter buttons copy those labels into target
' boxes, and Timer99, switched on by a checkbox, closes CreatePic5 when the labels match the
' boxes. Option Compare Text makes the string comparisons here case-insensitive.
Option Compare Text

Imports System
Imports System.IO.Path
Imports System.IO.File
Imports System.IO.Directory
Imports System.Windows.Forms
Imports Microsoft.VisualBasic


Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging


Imports System.Threading


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Saves slot 1 into the unsuffixed preview keys (CollageCP, CollageCSP) plus suffixes 1–4.
    ''' Slot n uses a letter key for the preview and the numbered keys 4n-3 to 4n, so slot 3 uses
    ''' CollageCPc and CollageCP9 to CollageCP12.
    ''' </summary>
    Private Sub SaveCreationRbtn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn1.Click
        Try

            ' Locations are relative to each control's parent, so a restore only matches the saved
            ' layout when the same parent containers are used. cmplayer12 is read from
            ' CreatePic12, not from CreatePic5.
            Dim CollageP As Point = CreatePic5.WebPreviewDisplay.Location
            Dim CollageP1 As Point = CreatePic12.cmplayer12.Location
            Dim CollageP2 As Point = CreatePic5.cmplayer2.Location
            Dim CollageP3 As Point = CreatePic5.cmplayer3.Location
            Dim CollageP4 As Point = CreatePic5.cmplayer4.Location

            My.Settings.CollageCP = CollageP
            My.Settings.CollageCP1 = CollageP1
            My.Settings.CollageCP2 = CollageP2
            My.Settings.CollageCP3 = CollageP3
            My.Settings.CollageCP4 = CollageP4

            Dim CollageS As Size = CreatePic5.WebPreviewDisplay.Size
            Dim CollageS1 As Size = CreatePic12.cmplayer12.Size
            Dim CollageS2 As Size = CreatePic5.cmplayer2.Size
            Dim CollageS3 As Size = CreatePic5.cmplayer3.Size
            Dim CollageS4 As Size = CreatePic5.cmplayer4.Size

            My.Settings.CollageCSP = CollageS
            My.Settings.CollageCSP1 = CollageS1
            My.Settings.CollageCSP2 = CollageS2
            My.Settings.CollageCSP3 = CollageS3
            My.Settings.CollageCSP4 = CollageS4

            ' Writes the user settings to disk; without it the captured layout would last only
            ' until the program exits.
            My.Settings.Save()


            ' The naming prompt comes after the save, so answering No or cancelling still keeps
            ' the layout.
            If MessageBox.Show("Would you like to name this Template?." & vbCr & vbCr & "Desea darle un nombre a esta Plantilla?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                ' InputBox returns an empty string on Cancel, so choosing Yes and then cancelling
                ' clears the label instead of showing the placeholder.
                Dim NameTemplate As String = InputBox("Write a name for this Template." & vbCr & "Escribir un Nombre para esta Plantilla.", "dordaRix Templates", "")

                ' The name is only shown in the label and is not written to My.Settings here, so
                ' it is not persisted with the layout.
                TemplateName.Text = NameTemplate.ToString

            Else

                ' "[.]" marks a slot that was saved without a name.
                TemplateName.Text = "[.]"

            End If

            ' Any exception above skips this confirmation and ends the handler silently. If it
            ' happens before Save, nothing is persisted.
            MsgBox("Saved!" & vbCr & "Guardado!")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Slot 2 uses the same capture, stored under CollageCPb/CollageCSPb and suffixes 5–8.
    ''' CreationRbtn2 reads these same keys back.
    ''' </summary>
    Private Sub SaveCreationRbtn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn2.Click
        Try
            Dim CollageP As Point = CreatePic5.WebPreviewDisplay.Location
            Dim CollageP1 As Point = CreatePic12.cmplayer12.Location
            Dim CollageP2 As Point = CreatePic5.cmplayer2.Location
            Dim CollageP3 As Point = CreatePic5.cmplayer3.Location
            Dim CollageP4 As Point = CreatePic5.cmplayer4.Location

            My.Settings.CollageCPb = CollageP
            My.Settings.CollageCP5 = CollageP1
            My.Settings.CollageCP6 = CollageP2
            My.Settings.CollageCP7 = CollageP3
            My.Settings.CollageCP8 = CollageP4

            Dim CollageS As Size = CreatePic5.WebPreviewDisplay.Size
            Dim CollageS1 As Size = CreatePic12.cmplayer12.Size
            Dim CollageS2 As Size = CreatePic5.cmplayer2.Size
            Dim CollageS3 As Size = CreatePic5.cmplayer3.Size
            Dim CollageS4 As Size = CreatePic5.cmplayer4.Size

            My.Settings.CollageCSPb = CollageS
            My.Settings.CollageCSP5 = CollageS1
            My.Settings.CollageCSP6 = CollageS2
            My.Settings.CollageCSP7 = CollageS3
            My.Settings.CollageCSP8 = CollageS4

            My.Settings.Save()

            If MessageBox.Show("Would you like to name this Template?." & vbCr & vbCr & "Desea darle un nombre a esta Plantilla?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                Dim NameTemplate As String = InputBox("Write a name for this Template." & vbCr & "Escribir un Nombre para esta Plantilla.", "dordaRix Templates", "")

                TemplateName2.Text = NameTemplate.ToString

            Else

                TemplateName2.Text = "[.]"

            End If

            MsgBox("Saved!" & vbCr & "Guardado!")

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Slot 3 uses CollageCPc/CollageCSPc and suffixes 9–12, which CreationRbtn3 reads back.
    ''' </summary>
    Private Sub SaveCreationRbtn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn3.Click
        Try
            Dim CollageP As Point = CreatePic5.WebPreviewDisplay.Location
            Dim CollageP1 As Point = CreatePic12.cmplayer12.Location
            Dim CollageP2 As Point = CreatePic5.cmplayer2.Location
            Dim CollageP3 As Point = CreatePic5.cmplayer3.Location
            Dim CollageP4 As Point = CreatePic5.cmplayer4.Location

            My.Settings.CollageCPc = CollageP
            My.Settings.CollageCP9 = CollageP1
            My.Settings.CollageCP10 = CollageP2
            My.Settings.CollageCP11 = CollageP3
            My.Settings.CollageCP12 = CollageP4

            Dim CollageS As Size = CreatePic5.WebPreviewDisplay.Size
            Dim CollageS1 As Size = CreatePic12.cmplayer12.Size
            Dim CollageS2 As Size = CreatePic5.cmplayer2.Size
            Dim CollageS3 As Size = CreatePic5.cmplayer3.Size
            Dim CollageS4 As Size = CreatePic5.cmplayer4.Size

            My.Settings.CollageCSPc = CollageS
            My.Settings.CollageCSP9 = CollageS1
            My.Settings.CollageCSP10 = CollageS2
            My.Settings.CollageCSP11 = CollageS3
            My.Settings.CollageCSP12 = CollageS4

            My.Settings.Save()

            If MessageBox.Show("Would you like to name this Template?." & vbCr & vbCr & "Desea darle un nombre a esta Plantilla?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                Dim NameTemplate As String = InputBox("Write a name for this Template." & vbCr & "Escribir un Nombre para esta Plantilla.", "dordaRix Templates", "")

                TemplateName3.Text = NameTemplate.ToString

            Else

                TemplateName3.Text = "[.]"

            End If

            MsgBox("Saved!" & vbCr & "Guardado!")

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Slot 4 uses CollageCPd/CollageCSPd and suffixes 13–16.
    ''' </summary>
    Private Sub SaveCreationRbtn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCreationRbtn4.Click
        Try


            Dim CollageP As Point = CreatePic5.WebPreviewDisplay.Location
            Dim CollageP1 As Point = CreatePic12.cmplayer12.Location
            Dim CollageP2 As Point = CreatePic5.cmplayer2.Location
            Dim CollageP3 As Point = CreatePic5.cmplayer3.Location
            Dim CollageP4 As Point = CreatePic5.cmplayer4.Location

            My.Settings.CollageCPd = CollageP
            My.Settings.CollageCP13 = CollageP1
            My.Settings.CollageCP14 = CollageP2
            My.Settings.CollageCP15 = CollageP3
            My.Settings.CollageCP16 = CollageP4

            Dim CollageS As Size = CreatePic5.WebPreviewDisplay.Size
            Dim CollageS1 As Size = CreatePic12.cmplayer12.Size
            Dim CollageS2 As Size = CreatePic5.cmplayer2.Size
            Dim CollageS3 As Size = CreatePic5.cmplayer3.Size
            Dim CollageS4 As Size = CreatePic5.cmplayer4.Size

            My.Settings.CollageCSPd = CollageS
            My.Settings.CollageCSP13 = CollageS1
            My.Settings.CollageCSP14 = CollageS2
            My.Settings.CollageCSP15 = CollageS3
            My.Settings.CollageCSP16 = CollageS4

            My.Settings.Save()

            If MessageBox.Show("Would you like to name this Template?." & vbCr & vbCr & "Desea darle un nombre a esta Plantilla?", "dordaRix", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                Dim NameTemplate As String = InputBox("Write a name for this Template." & vbCr & "Escribir un Nombre para esta Plantilla.", "dordaRix Templates", "")

                TemplateName4.Text = NameTemplate.ToString

            Else

                TemplateName4.Text = "[.]"

            End If

            MsgBox("Saved!" & vbCr & "Guardado!")

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' TimeOfDay and Today return Date values, which are converted to text with the current
    ''' culture's format. Timer99 compares these exact strings, so a change to this formatting
    ''' changes what the target boxes must contain.
    ''' </summary>
    Private Sub Timer98_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer98.Tick
        Try
            STimeLabel.Text = TimeOfDay()
            DaTeLabel.Text = Today()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Copies the label text, not a freshly formatted date, so the target box matches the label's
    ''' format exactly.
    ''' </summary>
    Private Sub TAinstdatePutter1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAinstdatePutter1.Click
        Try
            TAdateBox1.Text = DaTeLabel.Text
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Fills the target time with the current label text, which includes seconds. The trigger
    ''' therefore matches only during that one displayed second unless the user edits the box.
    ''' </summary>
    Private Sub TAinstTimePutter1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAinstTimePutter1.Click
        Try
            TAtimeBox1.Text = STimeLabel.Text
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Timer99 runs only while the box is checked; unchecking stops the comparison but does not
    ''' clear the targets.
    ''' </summary>
    Private Sub TaTmeChckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaTmeChckBox1.CheckedChanged
        Try
            If TaTmeChckBox1.CheckState = CheckState.Checked Then
                Timer99.Enabled = True
            Else
                Timer99.Enabled = False


            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fires the auto-close once the displayed date and time both equal their target boxes.
    ''' </summary>
    Private Sub Timer99_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer99.Tick

        Try

            ' Both sides are exact string comparisons, evaluated with the non-short-circuit And. A
            ' target like "10:05:00" can only match while STimeLabel shows that text, so Timer99
            ' has to tick inside that window.
            If DaTeLabel.Text.ToLower = TAdateBox1.Text.ToLower And STimeLabel.Text.ToLower = TAtimeBox1.Text.ToLower Then
                ' Timer99 stays enabled after this, so Close is called again on every tick while
                ' the strings still match.
                CreatePic5.Close()
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Restores slot 1 by undoing any docking and visibility changes, then applying the saved
    ''' positions and sizes.
    ''' </summary>
    Private Sub CreationRbtn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreationRbtn1.Click
        'RESETLAYOUT
        Try

            ' Dock is cleared first because a docked control's bounds are set by its parent, and
            ' the Location and Size assignments below would not hold.
            CreatePic5.cmplayer1.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = True
            CreatePic5.cmplayer2.Dock = DockStyle.None
            CreatePic5.cmplayer2.Visible = True
            CreatePic5.cmplayer3.Dock = DockStyle.None
            CreatePic5.cmplayer3.Visible = True
            CreatePic5.cmplayer4.Dock = DockStyle.None
            CreatePic5.cmplayer4.Visible = True
            CreatePic5.cmplayer5.Dock = DockStyle.None
            ' cmplayer5 is hidden because no template slot stores bounds for it.
            CreatePic5.cmplayer5.Visible = False

            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.WebPreviewDisplay.Visible = True
            CreatePic5.cmplayer2.Dock = DockStyle.None
            CreatePic5.cmplayer2.Visible = True

            ' If slot 1 was never saved, these keys hold whatever defaults the settings define.
            ' cmplayer12 on CreatePic12 gets its bounds without the Dock reset the CreatePic5
            ' controls receive.
            CreatePic5.WebPreviewDisplay.Location = My.Settings.CollageCP
            CreatePic5.WebPreviewDisplay.Size = My.Settings.CollageCSP
            CreatePic12.cmplayer12.Location = My.Settings.CollageCP1
            CreatePic12.cmplayer12.Size = My.Settings.CollageCSP1
            CreatePic5.cmplayer2.Location = My.Settings.CollageCP2
            CreatePic5.cmplayer2.Size = My.Settings.CollageCSP2
            CreatePic5.cmplayer3.Location = My.Settings.CollageCP3
            CreatePic5.cmplayer3.Size = My.Settings.CollageCSP3
            CreatePic5.cmplayer4.Location = My.Settings.CollageCP4
            CreatePic5.cmplayer4.Size = My.Settings.CollageCSP4

            ' Unchecks the button so none of the restore buttons stays selected after the layout
            ' is applied.
            CreationRbtn1.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Restores slot 2 from CollageCPb/CollageCSPb and suffixes 5–8, following the same steps as
    ''' the slot 1 restore.
    ''' </summary>
    Private Sub CreationRbtn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreationRbtn2.Click
        Try
            CreatePic5.cmplayer1.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = True
            CreatePic5.cmplayer2.Dock = DockStyle.None
            CreatePic5.cmplayer2.Visible = True
            CreatePic5.cmplayer3.Dock = DockStyle.None
            CreatePic5.cmplayer3.Visible = True
            CreatePic5.cmplayer4.Dock = DockStyle.None
            CreatePic5.cmplayer4.Visible = True
            CreatePic5.cmplayer5.Dock = DockStyle.None
            CreatePic5.cmplayer5.Visible = False

            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.WebPreviewDisplay.Visible = True
            CreatePic5.cmplayer2.Dock = DockStyle.None
            CreatePic5.cmplayer2.Visible = True

            ' These keys are written only by SaveCreationRbtn2, so the preview and each player get
            ' back the bounds they had in that save.
            CreatePic5.WebPreviewDisplay.Location = My.Settings.CollageCPb
            CreatePic5.WebPreviewDisplay.Size = My.Settings.CollageCSPb
            CreatePic12.cmplayer12.Location = My.Settings.CollageCP5
            CreatePic12.cmplayer12.Size = My.Settings.CollageCSP5
            CreatePic5.cmplayer2.Location = My.Settings.CollageCP6
            CreatePic5.cmplayer2.Size = My.Settings.CollageCSP6
            CreatePic5.cmplayer3.Location = My.Settings.CollageCP7
            CreatePic5.cmplayer3.Size = My.Settings.CollageCSP7
            CreatePic5.cmplayer4.Location = My.Settings.CollageCP8
            CreatePic5.cmplayer4.Size = My.Settings.CollageCSP8

            CreationRbtn2.Checked = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Restores slot 3 from CollageCPc/CollageCSPc and suffixes 9–12, following the same steps as
    ''' the slot 1 restore.
    ''' </summary>
    Private Sub CreationRbtn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreationRbtn3.Click
        Try
            CreatePic5.cmplayer1.Dock = DockStyle.None
            CreatePic5.cmplayer1.Visible = True
            CreatePic5.cmplayer2.Dock = DockStyle.None
            CreatePic5.cmplayer2.Visible = True
            CreatePic5.cmplayer3.Dock = DockStyle.None
            CreatePic5.cmplayer3.Visible = True
            CreatePic5.cmplayer4.Dock = DockStyle.None
            CreatePic5.cmplayer4.Visible = True
            CreatePic5.cmplayer5.Dock = DockStyle.None
            CreatePic5.cmplayer5.Visible = False

            CreatePic5.WebPreviewDisplay.Dock = DockStyle.None
            CreatePic5.WebPreviewDisplay.Visible = True
            CreatePic5.cmplayer2.Dock = DockStyle.None
            CreatePic5.cmplayer2.Visible = True

            ' The order of assignments matches SaveCreationRbtn3: the preview first, then
            ' cmplayer12, then cmplayer2 to cmplayer4.
            CreatePic5.WebPreviewDisplay.Location = My.Settings.CollageCPc
            CreatePic5.WebPreviewDisplay.Size = My.Settings.CollageCSPc
            CreatePic12.cmplayer12.Location = My.Settings.CollageCP9
            CreatePic12.cmplayer12.Size = My.Settings.CollageCSP9
            CreatePic5.cmplayer2.Location = My.Settings.CollageCP10
            CreatePic5.cmplayer2.Size = My.Settings.CollageCSP10
            CreatePic5.cmplayer3.Location = My.Settings.CollageCP11
            CreatePic5.cmplayer3.Size = My.Settings.CollageCSP11
            CreatePic5.cmplayer4.Location = My.Settings.CollageCP12
            CreatePic5.cmplayer4.Size = My.Settings.CollageCSP12

            ' Clears the check the same way as the other restore buttons, so repeated clicks
            ' behave the same.
            CreationRbtn3.Checked = False
        Catch ex As Exception

        End Try
    End Sub

End Class
