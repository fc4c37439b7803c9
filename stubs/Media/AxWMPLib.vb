' Stand-in for the Windows Media Player ActiveX control (AxWMPLib / WMPLib), which Mono cannot host.
' It renders nothing. Setting URL to an existing file "plays" it: the state turns to Playing, the
' position runs with the clock, and when the media's length has passed the state turns to Stopped and
' PlayStateChange is raised. The length is read from a WAV header; other files are taken at 128 kbit/s.
Namespace Global.WMPLib
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
        wmppsReady = 10
    End Enum

    ''' <summary>The player object behind the control; the code only imports its name.</summary>
    Public Class WindowsMediaPlayer
    End Class

    Public Class IWMPSettings
        Public Property volume As Integer = 50
    End Class

    Public Class IWMPMedia
        Public Property duration As Double
    End Class

    Public Class IWMPControls
        Friend Owner As AxWMPLib.AxWindowsMediaPlayer
        Public Property currentPosition As Double
            Get
                Return Owner.Position()
            End Get
            Set(value As Double)
                Owner.Seek(value)
            End Set
        End Property
    End Class
End Namespace

Namespace Global.AxWMPLib
    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public newState As Integer
        Public Sub New(newState As Integer)
            Me.newState = newState
        End Sub
    End Class

    Public Delegate Sub _WMPOCXEvents_PlayStateChangeEventHandler(sender As Object, e As _WMPOCXEvents_PlayStateChangeEvent)

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private _url As String = ""
        Private _state As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsUndefined
        Private _started As DateTime
        Private _offset As Double
        Private WithEvents _clock As New Timer With {.Interval = 250}

        Public Event PlayStateChange As _WMPOCXEvents_PlayStateChangeEventHandler
        Public ReadOnly Property settings As New WMPLib.IWMPSettings
        Public ReadOnly Property currentMedia As New WMPLib.IWMPMedia
        Public ReadOnly Property Ctlcontrols As New WMPLib.IWMPControls With {.Owner = Me}
        Public Property OcxState As AxHost.State

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                Return _state
            End Get
        End Property

        Public Property URL As String
            Get
                Return _url
            End Get
            Set(value As String)
                _url = If(value, "")
                _clock.Stop()
                currentMedia.duration = MediaLength(_url)
                If currentMedia.duration > 0 Then
                    _offset = 0
                    _started = DateTime.Now
                    _clock.Start()
                    ChangeState(WMPLib.WMPPlayState.wmppsPlaying)
                Else
                    ChangeState(If(_url = "", WMPLib.WMPPlayState.wmppsUndefined, WMPLib.WMPPlayState.wmppsStopped))
                End If
            End Set
        End Property

        Friend Function Position() As Double
            If _state <> WMPLib.WMPPlayState.wmppsPlaying Then Return _offset
            Return Math.Min(currentMedia.duration, _offset + (DateTime.Now - _started).TotalSeconds)
        End Function

        Friend Sub Seek(seconds As Double)
            _offset = Math.Max(0, seconds)
            _started = DateTime.Now
        End Sub

        Private Sub ChangeState(state As WMPLib.WMPPlayState)
            If state = _state Then Return
            _state = state
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(state))
        End Sub

        Private Sub _clock_Tick(sender As Object, e As EventArgs) Handles _clock.Tick
            If Position() >= currentMedia.duration Then
                _clock.Stop()
                _offset = currentMedia.duration
                ' At the end of the media this stub goes straight from Playing to Stopped and
                ' raises a single PlayStateChange, whereas Windows Media Player reports MediaEnded
                ' and Transitioning before Stopped.
                ChangeState(WMPLib.WMPPlayState.wmppsStopped)
            End If
        End Sub

        ''' <summary>Seconds of media in the file, 0 when there is no such file.</summary>
        Public Shared Function MediaLength(path As String) As Double
            If path = "" OrElse Not IO.File.Exists(path) Then Return 0
            Using f As New IO.BinaryReader(IO.File.OpenRead(path))
                If f.BaseStream.Length > 44 AndAlso New String(f.ReadChars(4)) = "RIFF" Then
                    f.ReadBytes(4)
                    If New String(f.ReadChars(4)) = "WAVE" Then
                        Dim byteRate As Integer = 0
                        Do While f.BaseStream.Position + 8 <= f.BaseStream.Length
                            Dim id As New String(f.ReadChars(4))
                            Dim size As Integer = f.ReadInt32()
                            If id = "fmt " Then
                                f.ReadBytes(8)
                                byteRate = f.ReadInt32()
                                f.ReadBytes(size - 12)
                            ElseIf id = "data" Then
                                If byteRate > 0 Then Return size / byteRate
                                Exit Do
                            Else
                                f.BaseStream.Seek(size, IO.SeekOrigin.Current)
                            End If
                        Loop
                    End If
                End If
                Return f.BaseStream.Length / 16000.0
            End Using
        End Function

        ''' <summary>
        ''' Empty here, unlike AxHost, whose EndInit creates the hosted ActiveX control and applies
        ''' its OcxState.
        ''' </summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
