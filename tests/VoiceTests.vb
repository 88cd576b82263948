''' <summary>
''' The voice guide on the screens as the main window opens them: My.Computer.Audio is the
''' project's Audio, so the clips reach the shared player.
''' </summary>
Public Class VoiceTests
    Inherits ProgramTest

    ''' <summary>
    ''' This is Audio's private static WMP field. My.Computer.Audio returns the shared Audio
    ''' instance, so clips that the screens play show up on this player.
    ''' </summary>
    Private ReadOnly player As WMPLib.WindowsMediaPlayer = GetType(Global.Kids.Audio).GetField("WMP", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)

    <Fact>
    Public Sub Hover_plays_the_buttons_clip_and_leaving_stops_it()
        Dim main = Start()
        Dim games = Open(Of Global.Kids.Games)(main, main.BtnGames)

        ' Raise calls Control.OnMouseHover by reflection, as a real hover would. The URL ends with
        ' the button's clip under Voice\.
        Raise(games.BTN_Cars, "OnMouseHover", EventArgs.Empty)
        Assert.EndsWith("Voice\Racing.mp3", player.URL)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)

        Raise(games.BTN_Cars, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
    End Sub

    <Fact>
    Public Sub Nothing_plays_while_the_guide_is_off()
        Global.Kids.Options_User.Guide_Voice = False
        Dim main = Start()
        ' Stopping first means a Stopped state at the end comes from the hover alone, not from
        ' anything played earlier.
        Global.Kids.My.MyProject.Computer.Audio.Stop()
        Dim games = Open(Of Global.Kids.Games)(main, main.BtnGames)

        Raise(games.BTN_Puzzle, "OnMouseHover", EventArgs.Empty)

        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
    End Sub

    <Fact>
    Public Sub Learning_Calc_stops_its_clip_when_it_loses_focus()
        Dim main = Start()
        Dim learning = Open(Of Global.Kids.Learning)(main, main.BtnLearning)

        Raise(learning.Btn_Calc, "OnMouseHover", EventArgs.Empty)
        Assert.EndsWith("Voice\Calc_Advance.mp3", player.URL)
        ' OnLeave is focus loss, not OnMouseLeave. Btn_Calc also stops its clip on this event.
        Raise(learning.Btn_Calc, "OnLeave", EventArgs.Empty)
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
    End Sub
End Class
