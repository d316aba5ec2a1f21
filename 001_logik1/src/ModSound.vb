''' <summary>
''' Plays one of three WAV files by relative name without blocking the caller; any exception, such
''' as a missing file, is caught and ignored, so no sound plays.
''' </summary>
Module ModSound

    Public Sub SpieleSoundTada()
        Try
            My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub SpieleSoundFrage()
        Try
            My.Computer.Audio.Play("FRAGE.WAV", AudioPlayMode.Background)
        Catch ex As Exception

        End Try

    End Sub

    Public Sub SpieleSoundFehler()
        Try
            My.Computer.Audio.Play("FEHLER.WAV", AudioPlayMode.Background)
        Catch ex As Exception
        End Try
    End Sub
End Module
