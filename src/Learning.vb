''' <summary>
''' A topic menu form whose Load handler shows one button per enabled topic in Options_User and
''' opens the first enabled topic in the embedded browser brWeb. Each topic button's Click handler
''' loads LearningList.aspx with a fixed Type number. When Options_User.Guide_Voice is on, hovering
''' a button plays a named clip through iPlay.PlayMp3 and leaving it stops audio. Back calls
''' iKid.Show_Buttons and then disposes the form. Requests to open a new browser window are
''' cancelled.
''' </summary>
Public Class Learning


    ''' <summary>
    ''' Shows only the enabled topic buttons and opens the first enabled topic. whereTo holds that
    ''' topic's Type number, matching the click handlers: 1 AlefBet, 2 CalcSimple, 3 Calc, 4 ABC,
    ''' 5 English, 6 AnimalColor.
    ''' </summary>
    Private Sub Learning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim whereTo As Integer
        whereTo = 1
        If Options_User.View_AlefBet = True Then
            Btn_AlefBet.Visible = True
        Else
            Btn_AlefBet.Visible = False
            ' Each hidden topic advances whereTo only if every earlier topic was hidden too, so
            ' these checks must stay in Type order. For example, AlefBet and CalcSimple off with Calc
            ' on gives whereTo = 3, and later settings leave it at 3.
            whereTo = 2
        End If
        If Options_User.View_SimpleCalc = True Then
            Btn_CalcSimple.Visible = True
        Else
            Btn_CalcSimple.Visible = False
            If whereTo = 2 Then whereTo = 3
        End If
        If Options_User.View_Calc = True Then
            Btn_Calc.Visible = True
        Else
            Btn_Calc.Visible = False
            If (whereTo = 3) Then whereTo = 4
        End If
        If Options_User.View_ABC = True Then
            Btn_ABC.Visible = True
        Else
            Btn_ABC.Visible = False
            If (whereTo = 4) Then whereTo = 5
        End If
        If Options_User.View_LearnEnglish = True Then
            Btn_English.Visible = True
        Else
            Btn_English.Visible = False
            If (whereTo = 5) Then whereTo = 6
        End If
        If Options_User.View_LearnAnimalColor = True Then
            Btn_AnimalColor.Visible = True
        Else
            Btn_AnimalColor.Visible = False
            ' 888 stands for every topic being hidden. For example, all six settings off step
            ' whereTo through 2, 3, 4, 5 and 6 to 888, and the next line then skips navigation
            ' entirely.
            If (whereTo = 6) Then whereTo = 888
        End If
        ' WebSiteUrl is joined directly to LearningList.aspx with no separator added. For example,
        ' whereTo = 3 yields WebSiteUrl followed by LearningList.aspx?Type=3.
        If whereTo <> 888 Then brWeb.Navigate(Options_User.WebSiteUrl & "LearningList.aspx?Type=" & whereTo)
    End Sub

    Private Sub Btn_AlefBet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AlefBet.Click
        ' Each click handler hardcodes its topic's Type number, and these must stay in step with
        ' the numbering in Learning_Load. Otherwise a button would open a different list than the
        ' one Load opens for the same topic.
        brWeb.Navigate(Options_User.WebSiteUrl & "LearningList.aspx?Type=1")
    End Sub

    Private Sub Btn_ABC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ABC.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "LearningList.aspx?Type=4")
    End Sub

    Private Sub Btn_Calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Calc.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "LearningList.aspx?Type=3")
    End Sub

    Private Sub Btn_English_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_English.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "LearningList.aspx?Type=5")
    End Sub

    Private Sub Btn_CalcSimple_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_CalcSimple.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "LearningList.aspx?Type=2")
    End Sub

    Private Sub Btn_AnimalColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AnimalColor.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "LearningList.aspx?Type=6")
    End Sub

    Private Sub Btn_Back_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Back.MouseHover
        ' Each hover clip is chosen by name and plays only when Guide_Voice is on.
        If (Options_User.Guide_Voice) Then iPlay.PlayMp3("Back")
    End Sub

    Private Sub Btn_Calc_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Calc.MouseHover
        If (Options_User.Guide_Voice) Then iPlay.PlayMp3("Calc_Advance")
    End Sub

    Private Sub Btn_AlefBet_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_AlefBet.MouseHover
        If (Options_User.Guide_Voice) Then iPlay.PlayMp3("alef_bhet")
    End Sub

    Private Sub Btn_ABC_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ABC.MouseHover
        If (Options_User.Guide_Voice) Then iPlay.PlayMp3("Abc")
    End Sub

    Private Sub Btn_AnimalColor_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_AnimalColor.MouseHover
        If (Options_User.Guide_Voice) Then iPlay.PlayMp3("AnimalColor")
    End Sub

    Private Sub Btn_English_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_English.MouseHover
        If (Options_User.Guide_Voice) Then iPlay.PlayMp3("English")
    End Sub

    Private Sub Btn_CalcSimple_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_CalcSimple.MouseHover
        If (Options_User.Guide_Voice) Then iPlay.PlayMp3("Calc_Sample")
    End Sub

    Private Sub Btn_ABC_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ABC.MouseLeave
        ' The stop is gated by the same Guide_Voice check as the hover, so with guidance off,
        ' leaving a button leaves any audio untouched.
        If (Options_User.Guide_Voice) Then My.Computer.Audio.Stop()
    End Sub

    Private Sub Btn_AlefBet_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_AlefBet.MouseLeave
        If (Options_User.Guide_Voice) Then My.Computer.Audio.Stop()
    End Sub

    ''' <summary>
    ''' Unlike the other topic buttons, Calc also stops audio on Leave, which fires when the button
    ''' loses focus, not only when the mouse leaves it.
    ''' </summary>
    Private Sub Btn_Calc_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Calc.MouseLeave, Btn_Calc.Leave
        If (Options_User.Guide_Voice) Then My.Computer.Audio.Stop()
    End Sub

    Private Sub Btn_Back_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Back.MouseLeave
        If (Options_User.Guide_Voice) Then My.Computer.Audio.Stop()
    End Sub

    Private Sub Btn_AnimalColor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_AnimalColor.MouseLeave
        If (Options_User.Guide_Voice) Then My.Computer.Audio.Stop()
    End Sub

    Private Sub Btn_English_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_English.MouseLeave
        If (Options_User.Guide_Voice) Then My.Computer.Audio.Stop()
    End Sub

    Private Sub Btn_CalcSimple_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_CalcSimple.MouseLeave
        If (Options_User.Guide_Voice) Then My.Computer.Audio.Stop()
    End Sub

    Private Sub Btn_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Back.Click
        ' Show_Buttons is called before Dispose, because the form's members are not meant to be
        ' used once it is disposed.
        iKid.Show_Buttons()
        Me.Dispose()
    End Sub

    Private Sub brWeb_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles brWeb.NewWindow
        ' Setting Cancel suppresses the new window, so a link that asks for one does not open it
        ' at all.
        e.Cancel = True
    End Sub
End Class
