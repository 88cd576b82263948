' Plays a named MP3 from the application's Voice folder in the background, and always returns
' True.
Imports f_in_box__lib.f_in_box

Module iPlay


    Public Function PlayMp3(ByVal File As String) As Boolean
        My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\Voice\" & File & ".mp3", AudioPlayMode.Background)
        Return True
    End Function
End Module
