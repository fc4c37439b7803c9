Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "12.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Year() As String
            Get
                Return CType(Me("Year"),String)
            End Get
            Set
                Me("Year") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Month() As String
            Get
                Return CType(Me("Month"),String)
            End Get
            Set
                Me("Month") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Day() As String
            Get
                Return CType(Me("Day"),String)
            End Get
            Set
                Me("Day") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property [Checked]() As Boolean
            Get
                Return CType(Me("Checked"),Boolean)
            End Get
            Set
                Me("Checked") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Paused() As String
            Get
                Return CType(Me("Paused"),String)
            End Get
            Set
                Me("Paused") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoundOff() As String
            Get
                Return CType(Me("SoundOff"),String)
            End Get
            Set
                Me("SoundOff") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property BorderStatus() As String
            Get
                Return CType(Me("BorderStatus"),String)
            End Get
            Set
                Me("BorderStatus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WebJukeOn() As String
            Get
                Return CType(Me("WebJukeOn"),String)
            End Get
            Set
                Me("WebJukeOn") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PictureWeb() As String
            Get
                Return CType(Me("PictureWeb"),String)
            End Get
            Set
                Me("PictureWeb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SignStatus() As String
            Get
                Return CType(Me("SignStatus"),String)
            End Get
            Set
                Me("SignStatus") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AllVideosActive() As String
            Get
                Return CType(Me("AllVideosActive"),String)
            End Get
            Set
                Me("AllVideosActive") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TempVideos() As String
            Get
                Return CType(Me("TempVideos"),String)
            End Get
            Set
                Me("TempVideos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property uMix() As String
            Get
                Return CType(Me("uMix"),String)
            End Get
            Set
                Me("uMix") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP1() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP1"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP2() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP3() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP3"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP4() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP4"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP1() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP2() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP3() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP4() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP5() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP5"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP6() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP6"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP7() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP7"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP8() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP8"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP9() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP9"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP10() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP10"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP11() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP11"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP12() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP12"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP13() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP13"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP14() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP14"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP15() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP15"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP16() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP16"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP5() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP5"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP6() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP6"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP7() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP7"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP8() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP8"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP9() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP9"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP10() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP10"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP11() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP11"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP12() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP12"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP13() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP13"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP14() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP14"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP15() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP15"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP16() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP16"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP16") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCP() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCP"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSP() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSP"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCPb() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCPb"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCPb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCPc() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCPc"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCPc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCPd() As Global.System.Drawing.Point
            Get
                Return CType(Me("CollageCPd"),Global.System.Drawing.Point)
            End Get
            Set
                Me("CollageCPd") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSPb() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSPb"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSPb") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSPc() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSPc"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSPc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property CollageCSPd() As Global.System.Drawing.Size
            Get
                Return CType(Me("CollageCSPd"),Global.System.Drawing.Size)
            End Get
            Set
                Me("CollageCSPd") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property BorderSize1() As Global.System.Drawing.Size
            Get
                Return CType(Me("BorderSize1"),Global.System.Drawing.Size)
            End Get
            Set
                Me("BorderSize1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property BorderSize2() As Global.System.Drawing.Size
            Get
                Return CType(Me("BorderSize2"),Global.System.Drawing.Size)
            End Get
            Set
                Me("BorderSize2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property BorderSize3() As Global.System.Drawing.Size
            Get
                Return CType(Me("BorderSize3"),Global.System.Drawing.Size)
            End Get
            Set
                Me("BorderSize3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 0")>  _
        Public Property BorderSize4() As Global.System.Drawing.Size
            Get
                Return CType(Me("BorderSize4"),Global.System.Drawing.Size)
            End Get
            Set
                Me("BorderSize4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CollageMenu() As String
            Get
                Return CType(Me("CollageMenu"),String)
            End Get
            Set
                Me("CollageMenu") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As My.MySettings
            Get
                Return My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
