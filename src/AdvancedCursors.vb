Imports System.Runtime.InteropServices ' DllImportAttribute


Public Class AdvancedCursors

    ''' <summary>
    ''' The body stays empty because DllImport routes calls to the User32 export.
    ''' </summary>
    <DllImport("User32.dll")> _
    Private Shared Function LoadCursorFromFile(ByVal str As String) As IntPtr
        ' The function is called by other routines within the code.
    End Function

    Shared Function Create(ByVal filename As String) As System.Windows.Forms.Cursor
        Dim hCurs As IntPtr ' Handle to a cursor.

        hCurs = LoadCursorFromFile(filename)

        ' A zero handle means loading failed, so this throws instead of building a cursor.
        If (Not hCurs.Equals(IntPtr.Zero)) Then
            Return New System.Windows.Forms.Cursor(hCurs)
        Else
            Throw New System.ApplicationException("Could not create cursor from file " + filename)
        End If
    End Function

End Class
