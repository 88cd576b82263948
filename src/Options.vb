' Form that fills its controls from Options_User when it loads, and on save copies them back and
' persists them. A password is required only while ExitCodeW is checked, and the password box is
' visible only then.
Partial Public Class Options
    Private Sub Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Options_User.Fill_Options(Me)
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' If ExitCodeW is checked and the password box is empty, the save is refused with a
        ' message and the form stays open.
        If (ExitCodeW.Checked AndAlso TPassWord.Text <> "") OrElse ExitCodeW.Checked = False Then
            ' The form's values are copied into Options_User first, so Save_Options persists the
            ' edited values.
            Options_User.UpDate_Options(Me)
            Options_User.Save_Options()
            Me.Close()
        Else
            MsgBox("לא ניתן להכניס סיסמא ריקה")
            Exit Sub
        End If
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub ExitCodeW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitCodeW.CheckedChanged
        If ExitCodeW.Checked Then
            TPassWord.Visible = True
        Else
            TPassWord.Visible = False
        End If
    End Sub
End Class
