''' <summary>
''' Plays one of three sound files, each only while Form1's sound menu item is checked. Any
''' exception from playback is caught and ignored, so the game continues without sound.
''' </summary>
Module ModSound
    '********************************************************
    Public Sub Sound_Blip()
        '********************************************************
        If Form1.MnuSound_an.Checked = True Then
            Try
                ' The relative file name is resolved against the current working directory;
                ' Background returns at once, so the game keeps running while the sound plays.
                My.Computer.Audio.Play("BLIP.WAV",
                                        AudioPlayMode.Background)
            Catch ex As Exception
                'Sound abfangen
            End Try
        End If
    End Sub
    '********************************************************
    Public Sub Sound_Frage()
        '********************************************************
        If Form1.MnuSound_an.Checked = True Then
            Try
                My.Computer.Audio.Play("FRAGE.WAV",
                                       AudioPlayMode.Background)
            Catch ex As Exception
                'Sound abfangen
            End Try
        End If
    End Sub
    '********************************************************
    Public Sub Sound_Tada()
        '********************************************************
        If Form1.MnuSound_an.Checked = True Then
            Try
                ' WaitToComplete blocks the calling thread until the sound has finished.
                My.Computer.Audio.Play("TADA.WAV",
                                        AudioPlayMode.WaitToComplete)
            Catch ex As Exception
                'Sound abfangen
            End Try
        End If
    End Sub

End Module
