Option Compare Text
Option Strict Off
Option Explicit On
Imports System
Imports AxWMPLib
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This class is marked as designer generated and the designer maintains these declarations.
    ''' Hand edits here can be lost when the designer writes the file again.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' NextSelection and ScanSelectionsComputer are declared WithEvents, so a method in another
    ''' part of this partial class can attach to their events with a Handles clause; if either field
    ''' is later assigned a different PictureBox, those handlers leave the old control and attach to
    ''' the new one.
    ''' </summary>
    Friend WithEvents NextSelection As System.Windows.Forms.PictureBox
    Friend WithEvents ScanSelectionsComputer As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A TabPage shows its child controls only while it is the selected page of its TabControl, but
    ''' those controls still exist and keep their values while another page is shown.
    ''' </summary>
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A TableLayoutPanel places its children in a grid of rows and columns, and as a container it
    ''' is also a parent for the radio button grouping rule.
    ''' </summary>
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Each On/Off pair works as a toggle only through that same-parent rule. Checking one button
    ''' does not clear a button that sits in another container.
    ''' </summary>
    Friend WithEvents TurnAutoColorOff As System.Windows.Forms.RadioButton
    Friend WithEvents TurnAutoColorOn As System.Windows.Forms.RadioButton
    Friend WithEvents TurnBordersOff As System.Windows.Forms.RadioButton
    Friend WithEvents TurnBordersOn As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' With the default AutoCheck behaviour, ClearAlTexts stays checked when the user clicks it a
    ''' second time. It clears only when another radio button in the same container becomes checked,
    ''' or when code sets Checked to False.
    ''' </summary>
    Friend WithEvents ClearAlTexts As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Timer26 raises Tick on the UI thread and only while Enabled is True. No new Tick runs while
    ''' a handler on that thread is still busy, so ticks can arrive later than Interval.
    ''' </summary>
    Friend WithEvents Timer26 As System.Windows.Forms.Timer
    ''' <summary>
    ''' TabControl2 raises SelectedIndexChanged when the user or code picks another page, and its
    ''' SelectedIndex is -1 while it has no pages.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Radio buttons placed directly on Panel4 form their own group, apart from buttons in any
    ''' other panel or table layout.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' When DisactivateCollager and ActivateCollager share a container, one switch raises
    ''' CheckedChanged on both buttons: the one that becomes checked and the one that clears. A
    ''' handler bound to both therefore runs twice per switch and has to test Checked.
    ''' </summary>
    Friend WithEvents DisactivateCollager As System.Windows.Forms.RadioButton
    Friend WithEvents ActivateCollager As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Stopping Timer9 prevents further ticks but does not interrupt a handler that is already
    ''' running, and starting it again begins a fresh full Interval.
    ''' </summary>
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DisactivateCollaging2 As System.Windows.Forms.RadioButton
    Friend WithEvents ActivateCollaging2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' If BorderStyleNone, BorderStyle3d and BorderStyleSing share one container, at most one of
    ''' the three is checked at a time, because checking any of them clears the other two.
    ''' </summary>
    Friend WithEvents BorderStyleNone As System.Windows.Forms.RadioButton
    Friend WithEvents BorderStyle3d As System.Windows.Forms.RadioButton
    Friend WithEvents BorderStyleSing As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel20 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DeactivateCollaging3 As System.Windows.Forms.RadioButton
    Friend WithEvents ActivateCollaging3 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel22 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DeactivateCollaging4 As System.Windows.Forms.RadioButton
    Friend WithEvents ActivateCollaging4 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The Value of CText13OpaTrackBar stays between Minimum and Maximum, and assigning a value
    ''' outside that range throws ArgumentOutOfRangeException. Scroll fires only for moves the user
    ''' makes, while ValueChanged also fires when code sets Value.
    ''' </summary>
    Friend WithEvents CText13OpaTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents LabelOpacity3 As System.Windows.Forms.Label
    Friend WithEvents PicTransparencyOff As System.Windows.Forms.RadioButton
    Friend WithEvents PicTransparencyOn As System.Windows.Forms.RadioButton
    Friend WithEvents PausePicSlidesOff As System.Windows.Forms.RadioButton
    Friend WithEvents PausePicSlidesOn As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel23 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel24 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BorderCreateOn As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Video1 through Video4 are separate fields, and the numbers in their names do not make an
    ''' array. Code that must treat them alike has to name each one or gather them into a collection
    ''' itself.
    ''' </summary>
    Friend WithEvents Video1 As System.Windows.Forms.RadioButton
    Friend WithEvents Video2 As System.Windows.Forms.RadioButton
    Friend WithEvents Video3 As System.Windows.Forms.RadioButton
    Friend WithEvents Video4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Picture1 through Picture4 follow the same pattern of separate fields, so a loop over them
    ''' needs an explicit list of the four controls.
    ''' </summary>
    Friend WithEvents Picture1 As System.Windows.Forms.RadioButton
    Friend WithEvents Picture2 As System.Windows.Forms.RadioButton
    Friend WithEvents Picture3 As System.Windows.Forms.RadioButton
    Friend WithEvents Picture4 As System.Windows.Forms.RadioButton
    Friend WithEvents FeatureNone2 As System.Windows.Forms.RadioButton
    Friend WithEvents FeatureNone1 As System.Windows.Forms.RadioButton
    Friend WithEvents FeatureNone4 As System.Windows.Forms.RadioButton
    Friend WithEvents FeatureNone3 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel25 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Each of the four video track bars keeps its own Value, and moving one raises events only on
    ''' that control. Any link between the bars must be made in code.
    ''' </summary>
    Friend WithEvents Video4_TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Video3_TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Video2_TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Video1_TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents DockBorder3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents UnDockBorder3 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel41 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DockBorder2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents UnDockBorder2 As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel38 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' DockBorder1 and UnDockBorder1 can be checked or cleared from code as well as by the user,
    ''' and both paths raise the same CheckedChanged events.
    ''' </summary>
    Friend WithEvents DockBorder1 As System.Windows.Forms.RadioButton
    Friend WithEvents UnDockBorder1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel42 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BorderCreateOff As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel43 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BordersLockedOn As System.Windows.Forms.RadioButton
    Friend WithEvents BordersLockedOff As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel47 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    ''' <summary>
    ''' Reading only borderIV tells the state of its pair with borderIVOff just when both sit in one
    ''' container. Otherwise both buttons can be checked at once.
    ''' </summary>
    Friend WithEvents borderIV As System.Windows.Forms.RadioButton
    Friend WithEvents borderIVOff As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel46 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents borderIII As System.Windows.Forms.RadioButton
    Friend WithEvents borderIIIOff As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel45 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents borderII As System.Windows.Forms.RadioButton
    Friend WithEvents borderIIOff As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel44 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' borderI and borderIOff follow the same naming as the other border pairs: the unsuffixed
    ''' button is one side and the Off button is the other.
    ''' </summary>
    Friend WithEvents borderI As System.Windows.Forms.RadioButton
    Friend WithEvents borderIOff As System.Windows.Forms.RadioButton
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the controls above, this is a plain public field of the Point structure, so it raises
    ''' no events. Assigning it to a variable copies the value, and later changes to that copy do
    ''' not reach the field. It holds (0, 0) until something assigns it.
    ''' </summary>
    Public mPrevPos As Point
End Class
