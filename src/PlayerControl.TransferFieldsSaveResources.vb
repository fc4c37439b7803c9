' Declares part of the PlayerControl form: labels, list boxes, group boxes and one timer held as
' form fields, plus a routine that writes a byte array to disk. The controls are declared
' WithEvents, so event handlers elsewhere in the class can attach to them with Handles clauses,
' and their construction and layout must happen in other parts of the partial class before these
' fields are used. SaveResources stands apart from the controls and shares no state with them: it
' takes a path and an untyped payload and writes the payload as a file. Any failure there is
' absorbed inside the method.
Imports WMPLib
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports AxWMPLib
Imports System.Net.Mail
Imports System.IO

Partial Public Class PlayerControl
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend access makes these labels reachable from any code in the same assembly, not only from
    ''' this form, so renaming or removing one can break callers outside the class.
    ''' </summary>
    Friend WithEvents PiclistboxLbQtyo As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQtyj As System.Windows.Forms.Label
    Friend WithEvents PiclistboxLbQtyr As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered GroupBox fields alternate with the list boxes and labels declared after them,
    ''' but nothing here ties a given group box to a given control; that parenting is set where the
    ''' controls are built.
    ''' </summary>
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents PiclistboxLbQtys As System.Windows.Forms.Label
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents SenderGroupBoxs As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBLabel5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBLabel4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBLabel3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBLabel2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBLabel1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox53 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox9 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox57 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox10 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox11 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox60 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox12 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox61 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox13 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox62 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox63 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox64 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox14 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox65 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox15 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' These two list boxes and the label after them have no group box declared with them in this
    ''' part of the class.
    ''' </summary>
    Friend WithEvents ChordsDJList1 As System.Windows.Forms.ListBox
    Friend WithEvents ChordsDJWeb As System.Windows.Forms.ListBox
    Friend WithEvents WebJukeRan As System.Windows.Forms.Label
    ''' <summary>
    ''' The Transfer controls are a separate set from the numbered ListBox and Label fields above,
    ''' so code that fills one set does not touch the other.
    ''' </summary>
    Friend WithEvents TransferGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TransferGroupBox As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox66 As System.Windows.Forms.GroupBox
    Friend WithEvents TransferPiclistboxLbQty1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox67 As System.Windows.Forms.GroupBox
    Friend WithEvents TransferGroupBox2 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox68 As System.Windows.Forms.GroupBox
    Friend WithEvents TransferGroupBox3 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox69 As System.Windows.Forms.GroupBox
    Friend WithEvents TransferPiclistboxLbQty2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox70 As System.Windows.Forms.GroupBox
    Friend WithEvents TransferPiclistboxLbQty3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox71 As System.Windows.Forms.GroupBox
    Friend WithEvents ChordsDjListQty As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so a Tick handler can update these
    ''' labels and list boxes directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer11 As System.Windows.Forms.Timer

    ''' <summary>
    ''' The payload is typed as Object, so the compiler cannot check it; the caller has to pass a
    ''' Byte array for anything to be written.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)

        ' One Try wraps both the cast and the write, and the empty Catch swallows every exception
        ' from either step, so the caller gets no result or error back and cannot tell whether the
        ' file was written.
        Try
            ' DirectCast succeeds only when the runtime type is Byte() itself; passing a String or
            ' a List(Of Byte) throws InvalidCastException, the Catch absorbs it, and the write on
            ' the next line is skipped.
            Dim data As Byte() = DirectCast(file, Byte())
            ' The False argument replaces an existing file instead of appending to it, so calling
            ' this twice with the same path leaves only the latest bytes in the file. A missing file is
            ' created.
            My.Computer.FileSystem.WriteAllBytes(filepath, data, False)
        Catch
        End Try

    End Sub

End Class
