' Declares part of a Windows Forms form: Friend WithEvents fields for picture boxes, menu items, a
' context menu, a file-open dialog, a button and a timer, plus a handler for the form's own Closed
' event. Because the fields are WithEvents, any Handles clause on them in this class is wired when
' the field is assigned. Because they are Friend, other code in the same assembly can reach them.
Imports System.Xml.Serialization
Imports System.Drawing.Printing
Imports System.Printing
Imports cloanto.currencyserver
Imports System.net.computerinformation
Imports System.Threading
Imports System.Media
Imports System.Net.Mime.MediaTypeNames
Imports System.net.sockets
Imports WMPLib
Imports System.ComponentModel.ComponentResourceManager
Imports System.drawing.imaging
Imports System.security.permissions

Partial Public Class CreatePic5
 Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents fields hold Nothing until assigned. Assigning one attaches its Handles-bound
    ''' methods, and reassigning detaches the old control first, so event wiring follows whatever
    ''' object the field currently holds.
    ''' </summary>
    Friend WithEvents CarPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents CarPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents CarPictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents CarPictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents ClicInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RightClicYourMouseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClicOnWebLinksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClicOnPictureIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckThisOutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DordaRixArtMemesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebDigestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DordaRixGamesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UMixToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The dialog only shows when ShowDialog is called, and its chosen path is read from FileName
    ''' only after that call returns OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BackgroundPictureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundColorToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackroundColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoneToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoneToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip appears on right-click only when it is set as some control's
    ''' ContextMenuStrip property or shown explicitly.
    ''' </summary>
    Friend WithEvents TopTextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ESCKeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TopBackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollageMenuBackgroundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchItToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RollingMainMOptIcon As System.Windows.Forms.Button
    Friend WithEvents HideToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GamePictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents RandomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread and only while Enabled is True, so its
    ''' handlers can touch controls directly.
    ''' </summary>
    Friend WithEvents Timer29 As System.Windows.Forms.Timer

''' <summary>
''' Handles Me.Closed binds to this form instance's event, raised after the form has closed. The
''' body is empty, so closing the form runs no extra work here.
''' </summary>
Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed


End Sub
End Class
