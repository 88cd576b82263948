Namespace My

    Partial Friend Class MyComputer

        Private Shared ReadOnly SharedAudio As New Global.Kids.Audio

        ''' <summary>
        ''' The project's Audio, so that the voice clips (.mp3) reach its media player.
        ''' </summary>
        Public Shadows ReadOnly Property Audio() As Global.Kids.Audio
            Get
                Return SharedAudio
            End Get
        End Property

    End Class

End Namespace
