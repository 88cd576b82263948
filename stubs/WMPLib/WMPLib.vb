' Stand-in for Windows Media Player's COM library (WMPLib), which can't be had here. It plays no
' sound: it keeps the URL, the loop mode and the play state, and writes a line to standard output
' for each play, pause and stop, so a run shows what would sound. Only the members Kids calls.
Public Enum WMPPlayState
    wmppsStopped
    wmppsPaused
    wmppsPlaying
End Enum

Public Class WindowsMediaPlayer
    Public Property URL As String
    Public Property playState As WMPPlayState = WMPPlayState.wmppsStopped
    Public ReadOnly Property controls As PlayerControls
    Public ReadOnly Property settings As New PlayerSettings

    Public Sub New()
        controls = New PlayerControls(Me)
    End Sub
End Class

Public Class PlayerControls
    Private ReadOnly player As WindowsMediaPlayer

    Friend Sub New(ByVal player As WindowsMediaPlayer)
        Me.player = player
    End Sub

    Public Sub play()
        Move(WMPPlayState.wmppsPlaying, "play")
    End Sub

    Public Sub pause()
        If player.playState = WMPPlayState.wmppsPlaying Then Move(WMPPlayState.wmppsPaused, "pause")
    End Sub

    Public Sub [stop]()
        Move(WMPPlayState.wmppsStopped, "stop")
    End Sub

    Private Sub Move(ByVal state As WMPPlayState, ByVal action As String)
        player.playState = state
        Console.WriteLine("WMP " & action & ": " & player.URL)
    End Sub
End Class

Public Class PlayerSettings
    Public ReadOnly Property looping As Boolean

    Public Sub setMode(ByVal mode As String, ByVal value As Boolean)
        If mode = "loop" Then _looping = value
    End Sub
End Class
