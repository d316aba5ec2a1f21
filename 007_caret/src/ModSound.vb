''' <summary>
''' Plays the game's feedback sounds. Each of the five routines plays its own WAV file in the
''' background, so the call returns at once, and only when Form1's menu entry MnuSound_An is
''' checked.
''' </summary>
Module ModSound

    ''' <summary>
    ''' Sound für unmögliche Aktion abspielen.
    ''' </summary>
    Public Sub SpieleSound_Rattle()
        With Form1
            If .MnuSound_An.Checked Then
                ' Any failure to play, such as a missing or unreadable file, is caught and
                ' ignored, so a sound problem does not stop the calling move.
                Try
                    My.Computer.Audio.Play("RATTLE.WAV", AudioPlayMode.Background)
                Catch ex As Exception
                End Try
            End If
        End With

    End Sub

    ''' <summary>
    ''' Sound bei Meldung abspielen
    ''' </summary>
    Public Sub SpieleSound_Frage()
        With Form1
            If .MnuSound_An.Checked Then
                ' Same pattern as SpieleSound_Rattle, with its own file.
                Try
                    My.Computer.Audio.Play("FRAGE.WAV", AudioPlayMode.Background)
                Catch ex As Exception
                End Try
            End If
        End With
    End Sub

    ''' <summary>
    ''' Sound für erfolgreiche Aktion abspielen.
    ''' </summary>
    Public Sub SpieleSound_Tada()
        With Form1
            If .MnuSound_An.Checked Then
                ' Same check and error handling as the other sound routines.
                Try
                    My.Computer.Audio.Play("TADA.WAV", AudioPlayMode.Background)
                Catch ex As Exception
                End Try
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fehlersound
    ''' </summary>
    Public Sub SpieleSound_Fehler()
        With Form1
            If .MnuSound_An.Checked Then
                ' Errors are swallowed here too, so playback stays optional.
                Try
                    My.Computer.Audio.Play("FEHLER.WAV", AudioPlayMode.Background)
                Catch ex As Exception
                End Try
            End If
        End With
    End Sub

    ''' <summary>
    ''' Standardsound
    ''' </summary>
    Public Sub SpieleSound_Blip()
        With Form1
            If .MnuSound_An.Checked Then
                Try
                    My.Computer.Audio.Play("BLIP.WAV", AudioPlayMode.Background)
                Catch ex As Exception
                End Try
            End If
        End With
    End Sub

End Module
