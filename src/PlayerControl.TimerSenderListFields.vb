' Declares, as part of the PlayerControl form class, the fields that hold its timers, check boxes,
' list boxes, text boxes, buttons, picture boxes, labels, group boxes and file dialogs. Each field
' is declared WithEvents, so any method of this class whose Handles clause names one of them
' receives that object's events, and assigning a new object to the field moves those handlers to
' it. The fields start as Nothing and get no setup here, so they must be assigned before any
' member reads them or the access throws a NullReferenceException. Being Friend, they are
' reachable from any code in the same assembly.
Imports Microsoft.VisualBasic
Imports System

Partial Public Class PlayerControl
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Windows Forms timers raise Tick on the thread that runs the form's message loop, so their
    ''' handlers may touch these controls directly, but a Tick handler that runs long stalls the
    ''' whole form until it returns.
    ''' </summary>
    Friend WithEvents Timer367 As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents ExtendToControllerTxts As System.Windows.Forms.CheckBox
    Friend WithEvents CompactSender As System.Windows.Forms.PictureBox
    Friend WithEvents ExtendToTPopOuts As System.Windows.Forms.CheckBox
    Friend WithEvents Timer368 As System.Windows.Forms.Timer
    Friend WithEvents AddMovToTxtPopOuts As System.Windows.Forms.CheckBox
    Friend WithEvents PlayRandomly As System.Windows.Forms.CheckBox
    Friend WithEvents AutoAddSelec As System.Windows.Forms.CheckBox
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A ListBox keeps its entries in Items, and SelectedIndex is -1 when nothing is selected, so
    ''' code that reads the current entry has to check for that case first.
    ''' </summary>
    Friend WithEvents SenderListBox As System.Windows.Forms.ListBox
    ''' <summary>
    ''' This TextBox hands its value over as a String, so any count it holds must be parsed, and
    ''' whoever reads it has to deal with empty or non-numeric text.
    ''' </summary>
    Friend WithEvents MaxSelecs As System.Windows.Forms.TextBox
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The file dialogs are components rather than controls: they are not placed in the form's
    ''' Controls collection, appear only when ShowDialog is called, and return DialogResult.OK only
    ''' when the user confirms a file.
    ''' </summary>
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents theprocessor As System.Windows.Forms.CheckBox
    Friend WithEvents SendZoom As System.Windows.Forms.PictureBox
    Friend WithEvents Label1062 As System.Windows.Forms.Label
    Friend WithEvents saveTxtList As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LoadSelecFiles As System.Windows.Forms.Button
    Friend WithEvents ClearSelecFiles As System.Windows.Forms.Button
    Friend WithEvents SetTextFrames As System.Windows.Forms.Button
    Friend WithEvents PageEditor As System.Windows.Forms.Button
    Friend WithEvents LoadPage As System.Windows.Forms.TextBox
    Friend WithEvents addtoSenderList As System.Windows.Forms.Button
    ''' <summary>
    ''' A GroupBox is a container, so controls added to its Controls collection move, hide and
    ''' disable together with it.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ExtendToPicPopOuts As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxj As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxk As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxl As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxm As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxn As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxo As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxp As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxq As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxr As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Labels only display text and raise no value-change events, so the code that changes what a
    ''' label describes must also update its Text.
    ''' </summary>
    Friend WithEvents PiclistboxLbQtyn As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQtym As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQtyq As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQtyl As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQtyp As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQtyk As System.Windows.Forms.Label

#End Region

End Class
