''' <summary>
''' Checks what the main window's Load does with the profile. On a first start in the empty working
''' folder it writes a default UserProfile\Profile.Upi, an XML file with twenty-five settings under
''' category elements. It logs one load line and then one save line, and the log is closed first so
''' Log.Txt can be read. On a later start, values saved beforehand win over those in memory, and
''' Main_Animation and LockSystem hide PicAnimation and the ControlBox.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub First_start_writes_the_default_profile_and_logs_it()
        Dim main = Start()

        Dim profile As New System.Xml.XmlDocument
        profile.Load(Path.Combine("UserProfile", "Profile.Upi"))
        Assert.Equal("True", profile.SelectSingleNode("/User_Profile/General/Main_Animation").InnerText)
        Assert.Equal("True", profile.SelectSingleNode("/User_Profile/Games/View_Races").InnerText)
        Assert.Equal(25, profile.SelectNodes("/User_Profile/*/*").Count)
        Assert.True(main.BtnGames.Visible)

        Global.Kids.Options_User.objWriter.Close()
        Dim log = File.ReadAllLines("Log.Txt")
        Assert.Matches("^\S+ = טעינת פרופיל אישי$", log(0))
        Assert.EndsWith(" = שמירת פרופיל אישי", log(1))
    End Sub

    <Fact>
    Public Sub Next_start_reads_the_saved_profile_and_applies_animation_and_lock()
        Global.Kids.Options_User.View_Races = False
        Global.Kids.Options_User.View_Bible = False
        Global.Kids.Options_User.Main_Animation = False
        Global.Kids.Options_User.LockSystem = True
        Global.Kids.Options_User.Save_Options()
        Global.Kids.Options_User.View_Races = True
        Global.Kids.Options_User.View_Bible = True
        Global.Kids.Options_User.Main_Animation = True

        Dim main = Start()

        Assert.False(Global.Kids.Options_User.View_Races)
        Assert.False(Global.Kids.Options_User.View_Bible)
        Assert.True(Global.Kids.Options_User.View_Puzzles)
        Assert.False(main.PicAnimation.Visible)
        Assert.False(main.ControlBox)
    End Sub
End Class
