''' <summary>
''' The voice guide on the screens as the main window opens them: My.Computer.Audio is the
''' project's Audio, so the clips reach the shared player.
''' </summary>
Public Class VoiceTests
    Inherits ProgramTest

    Private ReadOnly player As WMPLib.WindowsMediaPlayer = GetType(Global.Kids.Audio).GetField("WMP", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)

    Private Function Open(Of T As UserControl)(ByVal menuButton As Func(Of Global.Kids.iKid, Button)) As T
        Dim main = Start()
        Global.Kids.My.MyProject.Computer.Audio.Stop()
        menuButton(main).PerformClick()
        Return main.Controls.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub Hover_plays_the_buttons_clip_and_leaving_stops_it()
        Dim games = Open(Of Global.Kids.Games)(Function(main) main.BtnGames)

        Raise(games.BTN_Cars, "OnMouseHover", EventArgs.Empty)
        Assert.EndsWith("Voice\Racing.mp3", player.URL)
        Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, player.playState)

        Raise(games.BTN_Cars, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
    End Sub

    <Fact>
    Public Sub Nothing_plays_while_the_guide_is_off()
        Global.Kids.Options_User.Guide_Voice = False
        Dim games = Open(Of Global.Kids.Games)(Function(main) main.BtnGames)

        Raise(games.BTN_Puzzle, "OnMouseHover", EventArgs.Empty)

        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
    End Sub

    <Fact>
    Public Sub Learning_Calc_stops_its_clip_when_it_loses_focus()
        Dim learning = Open(Of Global.Kids.Learning)(Function(main) main.BtnLearning)

        Raise(learning.Btn_Calc, "OnMouseHover", EventArgs.Empty)
        Assert.EndsWith("Voice\Calc_Advance.mp3", player.URL)
        Raise(learning.Btn_Calc, "OnLeave", EventArgs.Empty)
        Assert.Equal(WMPLib.WMPPlayState.wmppsStopped, player.playState)
    End Sub
End Class
