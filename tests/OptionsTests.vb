''' <summary>
''' The Options dialog, opened as the main window opens it: its default instance.
''' </summary>
Public Class OptionsTests
    Inherits ProgramTest

    ''' <summary>
    ''' Starts the main window so the options are loaded, then shows the default instance without
    ''' ShowDialog so the test can drive its controls.
    ''' </summary>
    Private Function Open() As Global.Kids.Options
        Start()
        Dim dlg = Global.Kids.My.MyProject.Forms.Options
        dlg.Show()
        Return dlg
    End Function

    <Fact>
    Public Sub Shows_the_saved_settings_and_saves_the_changed_ones()
        ' These settings are set before the dialog opens, so the check states and the hidden code
        ' box below show the dialog reading Options_User.
        Global.Kids.Options_User.View_Bible = False
        Global.Kids.Options_User.ExitCodeWork = False
        Global.Kids.Options_User.View_Calc = False
        Dim dlg = Open()
        Assert.False(dlg.StoriesList.GetItemChecked(2))
        Assert.True(dlg.StoriesList.GetItemChecked(1))
        Assert.True(dlg.LearningList.GetItemChecked(1))
        Assert.False(dlg.LearningList.GetItemChecked(2))
        Assert.False(dlg.ExitCodeW.Checked)
        Assert.False(dlg.TPassWord.Visible)

        dlg.Voice.Checked = False
        dlg.GamesList.SetItemChecked(3, False)
        dlg.StoriesList.SetItemChecked(2, True)
        dlg.LearningList.SetItemChecked(1, False)
        dlg.LearningList.SetItemChecked(2, True)
        ' Turning the exit code on shows the code box at once.
        dlg.ExitCodeW.Checked = True
        Assert.True(dlg.TPassWord.Visible)
        dlg.TPassWord.Text = "8642"
        ' Save closes and disposes the dialog. The Learning screen opened afterwards hides
        ' CalcSimple and shows Calc, so the saved list choices took effect.
        dlg.BtnSave.PerformClick()
        Assert.True(dlg.IsDisposed)
        Dim main = Global.Kids.My.MyProject.Forms.iKid
        Dim screen = ProgramTest.Open(Of Global.Kids.Learning)(main, main.BtnLearning)
        Assert.False(screen.Btn_CalcSimple.Visible)
        Assert.True(screen.Btn_Calc.Visible)

        ' Memory is then set against the saved values and reloaded from the file, so every assert
        ' shows a value that was read back from the profile.
        Global.Kids.Options_User.Guide_Voice = True
        Global.Kids.Options_User.View_Thinking = True
        Global.Kids.Options_User.View_Bible = False
        Global.Kids.Options_User.ExitCode = ""
        Global.Kids.Options_User.Load_Options()
        Assert.False(Global.Kids.Options_User.Guide_Voice)
        Assert.False(Global.Kids.Options_User.View_Thinking)
        Assert.True(Global.Kids.Options_User.View_Bible)
        Assert.True(Global.Kids.Options_User.ExitCodeWork)
        Assert.Equal("8642", Global.Kids.Options_User.ExitCode)
    End Sub

    <Fact>
    Public Sub Cancel_leaves_without_saving()
        Dim dlg = Open()
        ' The profile text is kept before any change, so the last assert can show that cancelling
        ' rewrote nothing.
        Dim saved = File.ReadAllText(Path.Combine("UserProfile", "Profile.Upi"))

        dlg.Animation.Checked = False
        dlg.LearningList.SetItemChecked(0, False)
        ' BtnExit leaves without saving, so the settings in memory stay true as well.
        dlg.BtnExit.PerformClick()

        Assert.True(Global.Kids.Options_User.Main_Animation)
        Assert.True(Global.Kids.Options_User.View_AlefBet)
        Assert.Equal(saved, File.ReadAllText(Path.Combine("UserProfile", "Profile.Upi")))
    End Sub
End Class
