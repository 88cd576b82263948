''' <summary>
''' Each screen, opened from the menu, shows only the categories the parent left on, and Back
''' brings the menu back and removes the screen.
''' </summary>
Public Class ScreenTests
    Inherits ProgramTest

    ''' <summary>
    ''' Back must restore the menu panel and also leave no UserControl in the main window. This
    ''' undoes what iKid.Show_Screen does when it hides the panel and adds the screen docked to
    ''' fill.
    ''' </summary>
    Private Shared Sub Back(ByVal main As Global.Kids.iKid, ByVal backButton As Button)
        backButton.PerformClick()
        Assert.True(main.PanelMenu.Visible)
        Assert.Empty(main.Controls.OfType(Of UserControl)())
    End Sub

    <Fact>
    Public Sub Games_shows_the_enabled_categories_and_goes_back()
        ' The settings change before the menu button creates the screen. Two categories are off,
        ' and the other two asserts show the rest stay visible.
        Global.Kids.Options_User.View_Races = False
        Global.Kids.Options_User.View_Sports = False
        Dim main = Start()

        Dim screen = Open(Of Global.Kids.Games)(main, main.BtnGames)

        Assert.False(screen.BTN_Cars.Visible)
        Assert.False(screen.BTN_Sports.Visible)
        Assert.True(screen.BTN_Puzzle.Visible)
        Assert.True(screen.BTN_Girls.Visible)
        Back(main, screen.BTN_Back)
    End Sub

    <Fact>
    Public Sub Stories_shows_the_enabled_categories_and_goes_back()
        ' As with Games, two story categories are off, while Legend and English stay on as
        ' controls.
        Global.Kids.Options_User.View_Moral = False
        Global.Kids.Options_User.View_Babies = False
        Dim main = Start()

        Dim screen = Open(Of Global.Kids.Stories)(main, main.BtnStories)

        Assert.False(screen.Btn_Moral.Visible)
        Assert.False(screen.Btn_Babies.Visible)
        Assert.True(screen.Btn_Legend.Visible)
        Assert.True(screen.Btn_English.Visible)
        Back(main, screen.Btn_Back)
    End Sub

    <Fact>
    Public Sub Learning_shows_the_enabled_categories_and_goes_back()
        ' Calc is off but CalcSimple stays, so each calculator button follows its own setting.
        Global.Kids.Options_User.View_AlefBet = False
        Global.Kids.Options_User.View_Calc = False
        Dim main = Start()

        Dim screen = Open(Of Global.Kids.Learning)(main, main.BtnLearning)

        Assert.False(screen.Btn_AlefBet.Visible)
        Assert.False(screen.Btn_Calc.Visible)
        Assert.True(screen.Btn_CalcSimple.Visible)
        Assert.True(screen.Btn_AnimalColor.Visible)
        Back(main, screen.Btn_Back)
    End Sub
End Class
