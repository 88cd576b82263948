''' <summary>
''' Lets the user browse game lists from the website in the brWeb browser. On load it shows only the
''' category buttons that Options_User enables, then opens the list for the first visible category.
''' Each category button navigates to GamesList.aspx with its own fixed Type number. When
''' Guide_Voice is on, hovering a button plays a named clip and leaving it stops audio. Back calls
''' iKid.Show_Buttons and disposes this form.
''' </summary>
Public Class Games

    ''' <summary>
    ''' Sets each button's visibility from its Options_User flag. It then loads the list for the
    ''' first visible button, checked in the order Cars, Puzzle, Thinks, Sports, Actions, Adventure,
    ''' Girls.
    ''' </summary>
    Private Sub Games_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' myP starts at Cars' Type 1. Each hidden button moves it on to the next button's Type,
        ' but only if myP still holds that hidden button's own Type. So it stops moving at the
        ' first visible button. Example: Cars hidden gives 2; if Puzzle is shown, the later checks
        ' look for 3, 4 and so on, never match, and myP stays 2.
        Dim myP As Integer = 1
        If Options_User.View_Races Then
            BTN_Cars.Visible = True
        Else
            BTN_Cars.Visible = False
            ' Cars is hidden, so the first candidate becomes Puzzle's Type 2.
            myP = 2
        End If
        If Options_User.View_Puzzles Then
            BTN_Puzzle.Visible = True
        Else
            BTN_Puzzle.Visible = False
            If myP = 2 Then myP = 3
        End If
        If Options_User.View_Thinking Then
            BTN_Thinks.Visible = True
        Else
            BTN_Thinks.Visible = False
            If myP = 3 Then myP = 4
        End If
        If Options_User.View_Sports Then
            BTN_Sports.Visible = True
        Else
            BTN_Sports.Visible = False
            If myP = 4 Then myP = 5
        End If
        If Options_User.View_Action Then
            BTN_Actions.Visible = True
        Else
            BTN_Actions.Visible = False
            ' Actions comes before Adventure in this chain, so the next candidate is Adventure's
            ' Type 7, not 6. This matches BTN_Adventure_Click.
            If myP = 5 Then myP = 7
        End If
        If Options_User.View_Adventure Then
            BTN_Adventure.Visible = True
        Else
            BTN_Adventure.Visible = False
            ' Girls is the last candidate; its Type is 6, as in BTN_Girls_Click.
            If myP = 7 Then myP = 6
        End If
        If Options_User.View_Girls Then
            BTN_Girls.Visible = True
        Else
            BTN_Girls.Visible = False
            ' 888 is reached only when every category button is hidden.
            If myP = 6 Then myP = 888
        End If
        ' With no visible category, no page is requested and brWeb stays as it was.
        If myP <> 888 Then brWeb.Navigate(Options_User.WebSiteUrl & "GamesList.aspx?Type=" & myP)
    End Sub

    Private Sub BTN_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Back.Click
        ' Show_Buttons is called before Dispose, while this form still exists.
        iKid.Show_Buttons()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Each category handler requests the same page; only the Type value differs, and it must match
    ''' the value Games_Load picks for that button.
    ''' </summary>
    Private Sub BTN_Cars_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Cars.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "GamesList.aspx?Type=1")
    End Sub
    Private Sub BTN_Girls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Girls.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "GamesList.aspx?Type=6")
    End Sub
    Private Sub BTN_Actions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Actions.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "GamesList.aspx?Type=5")
    End Sub
    Private Sub BTN_Sports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Sports.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "GamesList.aspx?Type=4")
    End Sub
    Private Sub BTN_Thinks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Thinks.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "GamesList.aspx?Type=3")
    End Sub
    Private Sub BTN_Puzzle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Puzzle.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "GamesList.aspx?Type=2")
    End Sub
    Private Sub BTN_Adventure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Adventure.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "GamesList.aspx?Type=7")
    End Sub

    ''' <summary>
    ''' Each hover handler plays a clip named for its button, but only when Guide_Voice is on.
    ''' </summary>
    Private Sub BTN_Actions_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Actions.MouseHover
        If Options_User.Guide_Voice Then iPlay.PlayMp3("Action")
    End Sub
    Private Sub BTN_Back_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Back.MouseHover
        If Options_User.Guide_Voice Then iPlay.PlayMp3("Back")
    End Sub
    Private Sub BTN_Cars_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Cars.MouseHover
        If Options_User.Guide_Voice Then iPlay.PlayMp3("Racing")
    End Sub
    Private Sub BTN_Girls_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Girls.MouseHover
        If Options_User.Guide_Voice Then iPlay.PlayMp3("Girls")
    End Sub
    Private Sub BTN_Puzzle_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Puzzle.MouseHover
        If Options_User.Guide_Voice Then iPlay.PlayMp3("Puzzle")
    End Sub
    Private Sub BTN_Sports_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Sports.MouseHover
        If Options_User.Guide_Voice Then iPlay.PlayMp3("Sports")
    End Sub
    Private Sub BTN_Thinks_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Thinks.MouseHover
        If Options_User.Guide_Voice Then iPlay.PlayMp3("Thinking")
    End Sub
    Private Sub BTN_Adventure_Hover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Adventure.MouseHover
        If Options_User.Guide_Voice Then iPlay.PlayMp3("adventure")
    End Sub

    ''' <summary>
    ''' Stopping audio is also gated on Guide_Voice, so it does not cut off other sounds when voice
    ''' guidance is off. BTN_Adventure uses the same hover and leave pattern under a differently
    ''' named handler.
    ''' </summary>
    Private Sub BTN_Actions_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Actions.MouseLeave
        If Options_User.Guide_Voice Then My.Computer.Audio.Stop()
    End Sub
    Private Sub BTN_Adventure_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Adventure.MouseLeave
        If Options_User.Guide_Voice Then My.Computer.Audio.Stop()
    End Sub
    Private Sub BTN_Back_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Back.MouseLeave
        If Options_User.Guide_Voice Then My.Computer.Audio.Stop()
    End Sub
    Private Sub BTN_Cars_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Cars.MouseLeave
        If Options_User.Guide_Voice Then My.Computer.Audio.Stop()
    End Sub
    Private Sub BTN_Girls_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Girls.MouseLeave
        If Options_User.Guide_Voice Then My.Computer.Audio.Stop()
    End Sub
    Private Sub BTN_Puzzle_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Puzzle.MouseLeave
        If Options_User.Guide_Voice Then My.Computer.Audio.Stop()
    End Sub
    Private Sub BTN_Sports_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Sports.MouseLeave
        If Options_User.Guide_Voice Then My.Computer.Audio.Stop()
    End Sub
    Private Sub BTN_Thinks_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_Thinks.MouseLeave
        If Options_User.Guide_Voice Then My.Computer.Audio.Stop()
    End Sub

    ''' <summary>
    ''' Cancelling NewWindow stops any link or script from opening a separate browser window. That
    ''' target is then not shown in brWeb either.
    ''' </summary>
    Private Sub brWeb_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles brWeb.NewWindow
        e.Cancel = True
    End Sub
End Class
