' Stand-in for the media player's type library (WMPLib): the play states, transport, settings and
' media that AxWindowsMediaPlayer hands out. Nothing is sounded.
Namespace WMPLib

    Public Enum WMPPlayState
        wmppsStopped = 1
        wmppsPaused = 2
        wmppsPlaying = 3
        wmppsMediaEnded = 8
    End Enum

    Public Class WMPControls
        Private ReadOnly player As AxWMPLib.AxWindowsMediaPlayer

        Friend Sub New(ByVal owner As AxWMPLib.AxWindowsMediaPlayer)
            player = owner
        End Sub

        ''' <summary>Seconds from the start of the media.</summary>
        Public Property currentPosition As Double
            Get
                Return player.position
            End Get
            Set(ByVal value As Double)
                player.position = value
            End Set
        End Property

        Public Sub play()
            player.playmedia()
        End Sub

        Public Sub pause()
            player.pausemedia()
        End Sub

        Public Sub [stop]()
            player.stopmedia()
        End Sub
    End Class

    Public Class WMPSettings
        ''' <summary>0 to 100.</summary>
        Public Property volume As Integer = 50
        Public Property mute As Boolean
    End Class

    Public Class WMPMedia
        ''' <summary>Seconds.</summary>
        Public Property duration As Double
    End Class

End Namespace
