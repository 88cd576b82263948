''' <summary>
''' Checks the exit-code dialog against Options_User.ExitCode, which Enter sets to 2468 before it
''' shows a new dialog modelessly and types a code, so each test can press a button and read
''' DialogResult. A wrong code, whether short or long, leaves the dialog visible with no result. The
''' right code gives OK by the Ok button or by the Enter key. Cancel gives Cancel, and both buttons
''' dispose the dialog.
''' </summary>
Public Class PassWordTests
    Inherits ProgramTest

    Private Shared Function Enter(ByVal code As String) As Global.Kids.PassWord
        Global.Kids.Options_User.ExitCode = "2468"
        Dim dlg As New Global.Kids.PassWord
        dlg.Show()
        dlg.TPassWord.Text = code
        Return dlg
    End Function

    <Fact>
    Public Sub Another_code_keeps_the_dialog_open()
        For Each code In {"1357", "4561237890"}
            Using dlg = Enter(code)
                dlg.Btn_Ok.PerformClick()
                Assert.True(dlg.Visible)
                Assert.Equal(DialogResult.None, dlg.DialogResult)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub The_parents_code_gives_OK()
        Dim dlg = Enter("2468")
        dlg.Btn_Ok.PerformClick()
        Assert.Equal(DialogResult.OK, dlg.DialogResult)
        Assert.True(dlg.IsDisposed)
    End Sub

    <Fact>
    Public Sub Enter_acts_as_OK()
        Dim dlg = Enter("2468")
        Raise(dlg, "OnKeyUp", New KeyEventArgs(Keys.Enter))
        Assert.Equal(DialogResult.OK, dlg.DialogResult)
    End Sub

    <Fact>
    Public Sub Cancel_gives_Cancel()
        Dim dlg = Enter("2468")
        dlg.Btn_Canel.PerformClick()
        Assert.Equal(DialogResult.Cancel, dlg.DialogResult)
        Assert.True(dlg.IsDisposed)
    End Sub
End Class
