' Stand-in for the Adobe Acrobat PDF ActiveX control (AxAcroPDFLib), which Mono cannot host.
' A plain control that shows nothing; the code only places it and hands it its designer state.
Namespace Global.AxAcroPDFLib
    Public Class AxAcroPDF
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
