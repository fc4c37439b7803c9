Imports System.Security.AccessControl
Imports System.Threading
Imports WMPLib

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

End Class
