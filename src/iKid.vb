''' <summary>
''' Main window: the menu of Games, Stories, Learning, Options and Exit. A screen opens in place of
''' the menu and calls Show_Buttons before it disposes itself on Back.
''' </summary>
Public Class iKid

    Private Sub iKid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Options_User.Load_Options()
        Apply_Options()
    End Sub

    Public Sub Show_Buttons()
        PanelMenu.Visible = True
    End Sub

    Private Sub Show_Screen(ByVal screen As UserControl)
        PanelMenu.Visible = False
        screen.Dock = DockStyle.Fill
        Me.Controls.Add(screen)
    End Sub

    Private Sub BtnGames_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGames.Click
        Show_Screen(New Games)
    End Sub

    Private Sub BtnStories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStories.Click
        Show_Screen(New Stories)
    End Sub

    Private Sub BtnLearning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLearning.Click
        Show_Screen(New Learning)
    End Sub

    ''' <summary>
    ''' While the exit code is on, a new PassWord dialog must give OK; a reused one would still hold
    ''' the code typed last.
    ''' </summary>
    Private Function PassWord_OK() As Boolean
        If Not Options_User.ExitCodeWork Then Return True
        Using dlgPassWord As New PassWord
            Return dlgPassWord.ShowDialog() = DialogResult.OK
        End Using
    End Function

    Private Sub BtnOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOptions.Click
        If Not PassWord_OK() Then Exit Sub
        ' The default instance, since UpDate_Options reads Options.TPassWord.
        Options.ShowDialog()
        Options.Dispose()
        Apply_Options()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        If PassWord_OK() Then Me.Close()
    End Sub

    ''' <summary>
    ''' The two settings that only the main window can honour.
    ''' </summary>
    Private Sub Apply_Options()
        PicAnimation.Visible = Options_User.Main_Animation
        Me.ControlBox = Not Options_User.LockSystem
    End Sub
End Class
