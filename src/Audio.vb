' Routes playback either to a Windows Media Player instance for media files or to the base audio
' class for system sounds, byte arrays and streams. A shared SoundType records which engine last
' started playing, so Stop and Pause reach that engine. Both SoundType and the player are shared,
' so every instance of this class sees the same state. Each Play overload stops the current sound
' before starting a new one.
Imports System.Media
Imports System.IO
Imports System.Math
Imports Microsoft.VisualBasic.Devices

Public Class Audio
    Inherits Microsoft.VisualBasic.Devices.Audio

    Private Enum SoundTypes
        NoSoundLoaded
        WmpSound
        WavAudioSound
    End Enum

    Private Shared SoundType As SoundTypes = SoundTypes.NoSoundLoaded
    Shared WMP As New WMPLib.WindowsMediaPlayer

    Public Overloads Sub Play()
        ' Resumes a paused media-player sound only; in any other state this call does nothing.
        If SoundType = SoundTypes.WmpSound AndAlso WMP.playState = WMPLib.WMPPlayState.wmppsPaused Then WMP.controls.play()
    End Sub

    Public Overloads Sub Play(ByVal fileLocation As String)
        Play(fileLocation, AudioPlayMode.Background)
    End Sub

    Public Overloads Sub Play(ByVal fileLocation As String, ByVal playmode As AudioPlayMode)
        ' Stopping first resets SoundType, so a rejected file type below leaves the state at no
        ' sound loaded.
        If Not SoundType = SoundTypes.NoSoundLoaded Then [Stop]()

        ' The extension is lowercased, so "Song.MP3" yields ".mp3" and is accepted.
        Dim extension = New FileInfo(fileLocation).Extension.ToLower

        If extension = ".wma" OrElse extension = ".mp3" OrElse extension = ".mid" OrElse extension = ".wav" OrElse extension = ".ivc" Then
            WMP.URL = fileLocation

            Select Case playmode
                Case AudioPlayMode.BackgroundLoop
                    ' The loop mode is set on every call because the shared player keeps its
                    ' previous setting.
                    WMP.settings.setMode("loop", True)
                    WMP.controls.play()
                Case Else
                    WMP.settings.setMode("loop", False)
                    WMP.controls.play()
            End Select

            SoundType = SoundTypes.WmpSound
        Else
            Throw New Exception("Invalid File Type")
        End If
    End Sub

    Public Overloads Sub Play(ByVal systemSound As System.Media.SystemSound)
        If Not SoundType = SoundTypes.NoSoundLoaded Then [Stop]()

        MyBase.PlaySystemSound(systemSound)
        ' Tagging this as a base-class sound makes Stop route to MyBase.Stop.
        SoundType = SoundTypes.WavAudioSound
    End Sub

    Public Overloads Sub PlaySystemSound(ByVal systemSound As System.Media.SystemSound)
        If Not SoundType = SoundTypes.NoSoundLoaded Then [Stop]()

        MyBase.PlaySystemSound(systemSound)
        SoundType = SoundTypes.WavAudioSound
    End Sub

    Public Overloads Sub Play(ByVal mediaData() As Byte, ByVal playMode As Microsoft.VisualBasic.AudioPlayMode)
        If Not SoundType = SoundTypes.NoSoundLoaded Then [Stop]()

        MyBase.Play(mediaData, playMode)
        SoundType = SoundTypes.WavAudioSound
    End Sub

    Public Overloads Sub Play(ByVal mediaStream As System.IO.Stream, ByVal playMode As Microsoft.VisualBasic.AudioPlayMode)
        If Not SoundType = SoundTypes.NoSoundLoaded Then [Stop]()

        MyBase.Play(mediaStream, playMode)
        SoundType = SoundTypes.WavAudioSound
    End Sub

    Public Overloads Sub [Stop]()
        Select Case SoundType
            Case SoundTypes.WmpSound
                WMP.controls.stop()
            Case SoundTypes.WavAudioSound
                MyBase.Stop()
        End Select
        ' Resetting the state here lets the next Play skip its Stop call.
        SoundType = SoundTypes.NoSoundLoaded
    End Sub

    Public Overloads Sub Pause()
        Select Case SoundType
            Case SoundTypes.WmpSound
                ' Pause affects only media-player sounds.
                WMP.controls.pause()
        End Select
    End Sub
End Class
