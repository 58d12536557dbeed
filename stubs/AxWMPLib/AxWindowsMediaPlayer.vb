' Stand-in for the Windows media player's ActiveX control (AxWMPLib.AxWindowsMediaPlayer).
' Nothing is decoded, drawn or sounded: the state, the position and the end of the media follow
' from the file given in URL, its length taken at a nominal 128 kbit/s (16,000 bytes a second).
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event ClickEvent(ByVal sender As Object, ByVal e As _WMPOCXEvents_ClickEvent)

        Private url_ As String = ""
        Private state_ As WMPLib.WMPPlayState = WMPLib.WMPPlayState.wmppsStopped
        Private position_ As Double
        Private ReadOnly clock As New Diagnostics.Stopwatch
        Public ReadOnly Property Ctlcontrols As New WMPLib.WMPControls(Me)
        Public ReadOnly Property settings As New WMPLib.WMPSettings
        Public ReadOnly Property currentMedia As New WMPLib.WMPMedia
        Public Property OcxState As AxHost.State

        Public Property URL As String
            Get
                Return url_
            End Get
            Set(ByVal value As String)
                url_ = If(value, "")
                Dim file As New IO.FileInfo(If(url_ = "", ".", url_))
                currentMedia.duration = If(file.Exists, file.Length / 16000.0, 0)
                ' Setting URL here only stops and rewinds, whereas the real control, with
                ' autoStart on by default, starts the new media at once.
                stopmedia()
            End Set
        End Property

        Public ReadOnly Property playState As WMPLib.WMPPlayState
            Get
                ' The end is found only when playState is read, and no PlayStateChange event is
                ' raised, which the real control raises on each change.
                If state_ = WMPLib.WMPPlayState.wmppsPlaying AndAlso position >= currentMedia.duration Then
                    clock.Reset()
                    position_ = currentMedia.duration
                    state_ = WMPLib.WMPPlayState.wmppsMediaEnded
                End If
                Return state_
            End Get
        End Property

        Friend Property position As Double
            Get
                Return Math.Min(position_ + clock.Elapsed.TotalSeconds, currentMedia.duration)
            End Get
            Set(ByVal value As Double)
                position_ = value
                If clock.IsRunning Then clock.Restart()
            End Set
        End Property

        Friend Sub playmedia()
            If url_ = "" Then Exit Sub
            If playState = WMPLib.WMPPlayState.wmppsMediaEnded Then position_ = 0
            state_ = WMPLib.WMPPlayState.wmppsPlaying
            clock.Start()
        End Sub

        Friend Sub pausemedia()
            If playState <> WMPLib.WMPPlayState.wmppsPlaying Then Exit Sub
            position_ = position
            clock.Reset()
            state_ = WMPLib.WMPPlayState.wmppsPaused
        End Sub

        Friend Sub stopmedia()
            clock.Reset()
            position_ = 0
            state_ = WMPLib.WMPPlayState.wmppsStopped
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, New _WMPOCXEvents_ClickEvent)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class _WMPOCXEvents_ClickEvent
    End Class

End Namespace
