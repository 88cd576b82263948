''' <summary>
''' Media files play through the one player that every Audio shares.
''' </summary>
Public Class AudioTests

    ''' <summary>
    ''' Each test class gets its own Audio, but the player is read by reflection from Audio's
    ''' private static field WMP. All Audio instances therefore drive one player, and the asserts
    ''' see the state that Play, Pause and Stop leave on it.
    ''' </summary>
    Private ReadOnly audio As New Global.Kids.Audio
    Private ReadOnly player As WMPLib.WindowsMediaPlayer = GetType(Global.Kids.Audio).GetField("WMP", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)

    <Fact>
    Public Sub An_mp3_plays_and_loops_only_in_loop_mode()
        ' BackgroundLoop turns the loop setting on. The later Play with no mode turns it off
        ' again.
        audio.Play("clips\Song.mp3", AudioPlayMode.BackgroundLoop)
        Assert.Equal("clips\Song.mp3", player.URL)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
        Assert.True(player.settings.looping)

        audio.Play("Hint.MP3")
        Assert.Equal("Hint.MP3", player.URL)
        Assert.False(player.settings.looping)
    End Sub

    <Fact>
    Public Sub Pause_then_Play_resumes_and_Stop_stops()
        audio.Play("Song.wma", AudioPlayMode.Background)
        audio.Pause()
        Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, player.playState)
        ' Play with no path moves the paused player back to Playing.
        audio.Play()
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)
        audio.Stop()
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
    End Sub

    <Fact>
    Public Sub Another_type_throws_after_stopping_the_earlier_sound()
        audio.Play("Song.mid")
        ' The earlier .mid is stopped before the .txt path throws, and the URL still names the
        ' .mid, so the rejected path never reaches the player.
        Dim e = Assert.Throws(Of Exception)(Sub() audio.Play("Song.txt"))
        Assert.Equal("Invalid File Type", e.Message)
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
        Assert.Equal("Song.mid", player.URL)
    End Sub
End Class
