' Stand-in for the Windows Media Player control, which these machines lack. It plays no sound:
' setting URL starts a clock; a PCM .wav file's header gives the duration, any other file plays
' with an unknown length (0) until it is stopped. PlayStateChange tells when it starts and stops.
Namespace Global.WMPLib
    ''' <summary>
    ''' Only three states exist here; the real WMPLib enumeration also has others, such as
    ''' wmppsPaused = 2, wmppsTransitioning and wmppsReady, which this stub never reports.
    ''' </summary>
    Public Enum WMPPlayState
        wmppsUndefined = 0
        wmppsStopped = 1
        wmppsPlaying = 3
    End Enum

    Public Class WMPMedia
        Public Sub New(ByVal fileName As String)
            duration = ReadWavDuration(fileName)
        End Sub

        ' Seconds, 0 when the length is unknown.
        Public ReadOnly duration As Double

        Private Shared Function ReadWavDuration(ByVal fileName As String) As Double
            Try
                Using r As New System.IO.BinaryReader(System.IO.File.OpenRead(fileName))
                    If New String(r.ReadChars(4)) <> "RIFF" Then Return 0
                    r.ReadInt32()
                    If New String(r.ReadChars(4)) <> "WAVE" Then Return 0
                    Dim byteRate As Integer = 0
                    Do While r.BaseStream.Position + 8 <= r.BaseStream.Length
                        Dim id As String = New String(r.ReadChars(4))
                        Dim size As Integer = r.ReadInt32()
                        Dim start As Long = r.BaseStream.Position
                        If id = "fmt " Then
                            If r.ReadInt16() <> 1 Then Return 0 ' not PCM
                            r.ReadInt16()
                            r.ReadInt32()
                            byteRate = r.ReadInt32()
                        ElseIf id = "data" Then
                            If byteRate = 0 Then Return 0
                            Return size / byteRate
                        End If
                        r.BaseStream.Position = start + size + (size And 1)
                    Loop
                End Using
            Catch ex As System.IO.IOException
            End Try
            Return 0
        End Function
    End Class

    Public Class WMPControls
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer

        Friend Sub New(ByVal player As AxWMPLib.AxWindowsMediaPlayer)
            Me.player = player
        End Sub

        ' Seconds played of the current media.
        Public ReadOnly Property currentPosition As Double
            Get
                If player.playState <> WMPPlayState.wmppsPlaying Then Return 0
                Return player.clock.Elapsed.TotalSeconds
            End Get
        End Property

        Public Sub [stop]()
            player.StopClock()
        End Sub
    End Class
End Namespace

Namespace Global.AxWMPLib
    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control

        Friend ReadOnly clock As New System.Diagnostics.Stopwatch()
        Private mediaUrl As String = ""

        Public Sub New()
            Ctlcontrols = New WMPLib.WMPControls(Me)
        End Sub

        Public ReadOnly Property Ctlcontrols As WMPLib.WMPControls

        Public ReadOnly Property currentMedia As WMPLib.WMPMedia

        ' Setting a file starts playing it from the beginning.
        Public Property URL As String
            Get
                Return mediaUrl
            End Get
            Set(ByVal value As String)
                mediaUrl = value
                _currentMedia = New WMPLib.WMPMedia(value)
                clock.Restart()
                ' Raised with playing at once, whereas the real control usually passes through
                ' states such as transitioning before it reports playing.
                RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(WMPLib.WMPPlayState.wmppsPlaying))
            End Set
        End Property

        Public Event PlayStateChange(ByVal sender As Object, ByVal e As _WMPOCXEvents_PlayStateChangeEvent)

        Friend Sub StopClock()
            clock.Reset()
            RaiseEvent PlayStateChange(Me, New _WMPOCXEvents_PlayStateChangeEvent(WMPLib.WMPPlayState.wmppsStopped))
        End Sub

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                If clock.IsRunning AndAlso currentMedia.duration > 0 AndAlso
                        clock.Elapsed.TotalSeconds >= currentMedia.duration Then StopClock()
                If clock.IsRunning Then Return WMPLib.WMPPlayState.wmppsPlaying
                If currentMedia Is Nothing Then Return WMPLib.WMPPlayState.wmppsUndefined
                Return WMPLib.WMPPlayState.wmppsStopped
            End Get
        End Property
    End Class

    Public Class _WMPOCXEvents_PlayStateChangeEvent
        Public ReadOnly newState As Integer

        Public Sub New(ByVal newState As Integer)
            Me.newState = newState
        End Sub
    End Class
End Namespace
