' The settings, the log and the default forms are shared by the whole program, so tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts in an empty working folder, as at a first start, and leaves the settings and
''' the default forms as it found them.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Private ReadOnly folder As String = Environment.CurrentDirectory
    Private ReadOnly settings As FieldInfo() = GetType(Global.Kids.Options_User).GetFields().Where(Function(f) f.FieldType IsNot GetType(StreamWriter)).ToArray()
    Private ReadOnly saved As Object() = settings.Select(Function(f) f.GetValue(Nothing)).ToArray()

    Protected Sub New()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        CloseLog()
    End Sub

    ''' <summary>
    ''' Shows the main window as the program does: its default instance, which the screens call back.
    ''' </summary>
    Protected Function Start() As Global.Kids.iKid
        Dim main = Global.Kids.My.MyProject.Forms.iKid
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Opens a screen from the menu, as a child does.
    ''' </summary>
    Protected Shared Function Open(Of T As UserControl)(ByVal main As Global.Kids.iKid, ByVal menuButton As Button) As T
        menuButton.PerformClick()
        Assert.False(main.PanelMenu.Visible)
        Dim screen = main.Controls.OfType(Of T)().Single()
        Assert.Equal(DockStyle.Fill, screen.Dock)
        Return screen
    End Function

    Protected Shared Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.Kids.My.MyProject.Forms.iKid = Nothing
        Global.Kids.My.MyProject.Forms.Options = Nothing
        CloseLog()
        For i = 0 To settings.Length - 1
            settings(i).SetValue(Nothing, saved(i))
        Next
        Environment.CurrentDirectory = folder
    End Sub

    Private Shared Sub CloseLog()
        If Global.Kids.Options_User.objWriter IsNot Nothing Then Global.Kids.Options_User.objWriter.Close()
        Global.Kids.Options_User.objWriter = Nothing
    End Sub
End Class
