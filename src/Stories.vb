''' <summary>
''' Shows a story browser whose category buttons and embedded web view are driven by the shared
''' Options_User settings. On load, each category button is shown or hidden from its view flag, and
''' the web view opens the list for the first category still visible. Each category click loads
''' StoriesList.aspx on Options_User.WebSiteUrl with that category's Type number, and the load logic
''' uses the same numbers. When Guide_Voice is on, hovering a button plays a named voice clip and
''' leaving it stops audio. Back restores buttons through iKid and disposes this form, and web links
''' that ask for a new window are blocked.
''' </summary>
Public Class Stories
    Private Sub Stories_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' whereTo starts at the first button's Type (1) and passes down a chain: each hidden
        ' category advances it to the next category's Type, but only if it still holds the hidden
        ' one's number. So it ends on the Type of the first visible button in the order Legend,
        ' Moral, Bible, AlefLyla, Adventure, English, Babies.
        Dim whereTo As Integer = 1
        If Options_User.View_Fantasy = True Then
            Btn_Legend.Visible = True
        Else
            Btn_Legend.Visible = False
            whereTo = 6
        End If

        If Options_User.View_Moral = True Then
            Btn_Moral.Visible = True
        Else
            Btn_Moral.Visible = False
            ' Example: with Fantasy hidden and Moral hidden, whereTo goes 1 to 6 to 4. If Bible is
            ' visible, no later test matches 4 again, so Bible's list (Type 4) is shown. With
            ' Fantasy visible, whereTo stays 1 whatever the other flags are.
            If whereTo = 6 Then whereTo = 4
        End If

        If Options_User.View_Bible = True Then
            Btn_Bible.Visible = True
        Else
            Btn_Bible.Visible = False
            If whereTo = 4 Then whereTo = 3
        End If

        If Options_User.View_Alef_Layla = True Then
            Btn_AlefLyla.Visible = True
        Else
            Btn_AlefLyla.Visible = False
            If whereTo = 3 Then whereTo = 5
        End If

        If Options_User.View_StoryAdventure = True Then
            Btn_Adventure.Visible = True
        Else
            Btn_Adventure.Visible = False
            If whereTo = 5 Then whereTo = 8
        End If

        If Options_User.View_English = True Then
            Btn_English.Visible = True
        Else
            Btn_English.Visible = False
            If whereTo = 8 Then whereTo = 7
        End If

        If Options_User.View_Babies = True Then
            Btn_Babies.Visible = True
        Else
            Btn_Babies.Visible = False
            ' 888 is only reached when all seven categories are hidden. It is a marker outside the
            ' Type numbers used by the buttons.
            If whereTo = 7 Then whereTo = 888
        End If


        ' With no category visible, no page is requested and the web view keeps whatever it
        ' already shows.
        If whereTo <> 888 Then
            brWeb.Navigate(Options_User.WebSiteUrl & "StoriesList.aspx?Type=" & whereTo)

        End If

    End Sub
    ''' <summary>
    ''' Each button's Type must match the number the load chain assigns to that category. Otherwise
    ''' the list opened on load would differ from the one its button opens.
    ''' </summary>
    Private Sub Btn_Legend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Legend.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "StoriesList.aspx?Type=1")
    End Sub
    Private Sub Btn_Moral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Moral.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "StoriesList.aspx?Type=6")

    End Sub
    Private Sub Btn_Bible_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Bible.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "StoriesList.aspx?Type=4")
    End Sub
    Private Sub Btn_AlefLyla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AlefLyla.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "StoriesList.aspx?Type=3")
    End Sub
    Private Sub Btn_Adventure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Adventure.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "StoriesList.aspx?Type=5")
    End Sub
    Private Sub Btn_English_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_English.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "StoriesList.aspx?Type=8")
    End Sub
    Private Sub Btn_Babies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Babies.Click
        brWeb.Navigate(Options_User.WebSiteUrl & "StoriesList.aspx?Type=7")
    End Sub
    ''' <summary>
    ''' Each hover handler plays its clip only when Guide_Voice is on. Its matching MouseLeave
    ''' handler below checks the same flag before stopping audio.
    ''' </summary>
    Private Sub Btn_Back_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Back.MouseHover
        If Options_User.Guide_Voice = True Then
            iPlay.PlayMp3("Back")
        End If
    End Sub
    Private Sub Btn_Adventure_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Adventure.MouseHover
        If Options_User.Guide_Voice = True Then
            iPlay.PlayMp3("adventure")
        End If
    End Sub
    Private Sub Btn_Bible_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Bible.MouseHover
        If Options_User.Guide_Voice = True Then
            iPlay.PlayMp3("Tanach")
        End If
    End Sub
    Private Sub Btn_Legend_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Legend.MouseHover
        If Options_User.Guide_Voice = True Then
            iPlay.PlayMp3("Fantasy")
        End If
    End Sub
    Private Sub Btn_Moral_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Moral.MouseHover
        If Options_User.Guide_Voice = True Then
            iPlay.PlayMp3("Moshar")
        End If
    End Sub
    Private Sub Btn_AlefLyla_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AlefLyla.MouseHover
        If Options_User.Guide_Voice = True Then
            iPlay.PlayMp3("Alef_Layla")
        End If
    End Sub
    Private Sub Btn_English_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_English.MouseHover
        If Options_User.Guide_Voice = True Then
            iPlay.PlayMp3("English")
        End If
    End Sub
    Private Sub Btn_Babies_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Babies.MouseHover
        If Options_User.Guide_Voice = True Then
            iPlay.PlayMp3("TifTaf")
        End If
    End Sub
    ''' <summary>
    ''' Stopping on leave only runs under Guide_Voice, the same flag the hover uses. If the flag
    ''' changes between hover and leave, a clip started on hover is not stopped here.
    ''' </summary>
    Private Sub Btn_Adventure_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Adventure.MouseLeave
        If Options_User.Guide_Voice = True Then
            My.Computer.Audio.Stop()
        End If
    End Sub
    Private Sub Btn_AlefLyla_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_AlefLyla.MouseLeave
        If Options_User.Guide_Voice = True Then
            My.Computer.Audio.Stop()
        End If
    End Sub
    Private Sub Btn_Back_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Back.MouseLeave
        If Options_User.Guide_Voice = True Then
            My.Computer.Audio.Stop()
        End If
    End Sub
    Private Sub Btn_Bible_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Bible.MouseLeave
        If Options_User.Guide_Voice = True Then
            My.Computer.Audio.Stop()
        End If
    End Sub
    Private Sub Btn_Legend_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Legend.MouseLeave
        If Options_User.Guide_Voice = True Then
            My.Computer.Audio.Stop()
        End If
    End Sub
    Private Sub Btn_Moral_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Moral.MouseLeave
        If Options_User.Guide_Voice = True Then
            My.Computer.Audio.Stop()
        End If
    End Sub
    Private Sub Btn_English_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_English.MouseLeave
        If Options_User.Guide_Voice = True Then
            My.Computer.Audio.Stop()
        End If
    End Sub
    Private Sub Btn_Babies_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Babies.MouseLeave
        If Options_User.Guide_Voice = True Then
            My.Computer.Audio.Stop()
        End If
    End Sub
    ''' <summary>
    ''' Show_Buttons on iKid runs before Dispose, so the buttons come back while this form still
    ''' exists. After Dispose, this form's controls can no longer be used.
    ''' </summary>
    Private Sub Btn_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Back.Click
        iKid.Show_Buttons()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Setting Cancel stops the web view from opening a separate browser window for links or
    ''' scripts that request one. The request is dropped, not loaded in brWeb.
    ''' </summary>
    Private Sub brWeb_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles brWeb.NewWindow
        e.Cancel = True
    End Sub
End Class
