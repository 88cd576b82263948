''' <summary>
''' Dialog that closes with OK only when the typed text equals the module's ExitCode, and closes
''' with Cancel from the cancel button.
''' </summary>
Public Class PassWord


    Private Sub Btn_Canel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Canel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ok.Click
        ' A wrong entry leaves the dialog open and shows no message.
        If TPassWord.Text = ExitCode Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub PassWord_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Pressing Enter runs the same check as the OK button.
        If e.KeyData = Keys.Enter Then
            Btn_Ok_Click(sender, e)
        End If
    End Sub
End Class
