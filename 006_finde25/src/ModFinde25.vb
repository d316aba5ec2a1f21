''' <summary>
''' Holds the shared state of a number-pairing game on 24 squares and the routines that drive it.
''' IniArrays must run first, since every other routine reaches the squares' picture boxes and
''' labels by index through Spielfelder and Anzeigen, whose index i matches intZahlen(i) and item i
''' of LstZahlen. ErzeugeDieZahlen deals the numbers 1 to 24 onto the squares. ProbeSummeBerechnen
''' judges three squares queued in LstPositionen and locks a pair that reaches intErgibtSumme.
''' StarteSpielrunde_2 and NeueSummeZuweisen reuse the same numbers against a new target sum, while
''' booBereitsGewaehlt and intVersuche track progress.
''' </summary>
Module ModFinde25

    ' deklarieren
    Public Spielfelder As New ArrayList
    Public Anzeigen As New ArrayList
    ''' <summary>
    ''' Holds the number dealt to each square; only indices 0 to 23 are filled, each with a distinct
    ''' value from 1 to 24.
    ''' </summary>
    Public intZahlen(24) As Integer
    ''' <summary>
    ''' Indexed by value rather than by square: True once that value has been dealt, so ZufallsZahl
    ''' never deals it twice.
    ''' </summary>
    Public booGezogen(24) As Boolean
    ''' <summary>
    ''' Indexed by square: True while the square belongs to a locked pair; ProbeSummeBerechnen
    ''' counts these flags to decide when a round ends.
    ''' </summary>
    Public booBereitsGewaehlt(24) As Boolean
    Public intRandom As New Random
    Public intVersuche As Integer = 0
    Public intSpielstufe As Integer = 1
    ''' <summary>
    ''' The first stage uses 25 because the values 1 to 24 split into exactly twelve pairs summing
    ''' to 25, such as 1 + 24 and 12 + 13.
    ''' </summary>
    Public intErgibtSumme As Integer = 25
    Public booEnde As Boolean = False

    ''' <summary>
    ''' Calling this a second time would append another 24 controls to each list; indices 0 to 23
    ''' would still refer to the first set, but the lists would double.
    ''' </summary>
    Public Sub IniArrays()
        With Form1
            Spielfelder.Add(.PictureBox0)
            Spielfelder.Add(.PictureBox1)
            Spielfelder.Add(.PictureBox2)
            Spielfelder.Add(.PictureBox3)
            Spielfelder.Add(.PictureBox4)
            Spielfelder.Add(.PictureBox5)
            Spielfelder.Add(.PictureBox6)
            Spielfelder.Add(.PictureBox7)
            Spielfelder.Add(.PictureBox8)
            Spielfelder.Add(.PictureBox9)
            Spielfelder.Add(.PictureBox10)
            Spielfelder.Add(.PictureBox11)
            Spielfelder.Add(.PictureBox12)
            Spielfelder.Add(.PictureBox13)
            Spielfelder.Add(.PictureBox14)
            Spielfelder.Add(.PictureBox15)
            Spielfelder.Add(.PictureBox16)
            Spielfelder.Add(.PictureBox17)
            Spielfelder.Add(.PictureBox18)
            Spielfelder.Add(.PictureBox19)
            Spielfelder.Add(.PictureBox20)
            Spielfelder.Add(.PictureBox21)
            Spielfelder.Add(.PictureBox22)
            Spielfelder.Add(.PictureBox23)
            Anzeigen.Add(.Label0)
            Anzeigen.Add(.Label1)
            Anzeigen.Add(.Label2)
            Anzeigen.Add(.Label3)
            Anzeigen.Add(.Label4)
            Anzeigen.Add(.Label5)
            Anzeigen.Add(.Label6)
            Anzeigen.Add(.Label7)
            Anzeigen.Add(.Label8)
            Anzeigen.Add(.Label9)
            Anzeigen.Add(.Label10)
            Anzeigen.Add(.Label11)
            Anzeigen.Add(.Label12)
            Anzeigen.Add(.Label13)
            Anzeigen.Add(.Label14)
            Anzeigen.Add(.Label15)
            Anzeigen.Add(.Label16)
            Anzeigen.Add(.Label17)
            Anzeigen.Add(.Label18)
            Anzeigen.Add(.Label19)
            Anzeigen.Add(.Label20)
            Anzeigen.Add(.Label21)
            Anzeigen.Add(.Label22)
            Anzeigen.Add(.Label23)
        End With
    End Sub

    Public Sub ZeichneSpielfeld() ' das eigentliche Spielfeld aus 24 Quadraten
        For i = 0 To 23 ' leer setzen
            Anzeigen.Item(i).Text = ""
            Spielfelder.Item(i).Visible = True
            Spielfelder.Item(i).Image = FrmAbdeckung.PicNeutral.Image
        Next
    End Sub
    Public Sub ErzeugeDieZahlen()
        For feld = 0 To 23 ' Quadrate
            Spielfelder.Item(feld).BackColor = Color.Yellow
            Anzeigen.Item(feld).BackColor = Color.Yellow
            Anzeigen.Item(feld).ForeColor = Color.Black
            Anzeigen.Item(feld).Text = ""
            booGezogen(feld) = False
            booBereitsGewaehlt(feld) = False
        Next
        With Form1
            ' The loop above clears value slots 0 to 23 only, but value 24 can be dealt, so its
            ' slot needs its own reset.
            booGezogen(24) = False
            .LstZahlen.Items.Clear() ' die Zahlenreihe löschen
            .LstPositionen.Items.Clear()
            For i = 0 To 23
                ' Random.Next(1, 25) yields 1 to 24, and with 24 draws from 24 values without
                ' repeats the result is a shuffle of 1 to 24; item i of LstZahlen then names
                ' square i's number.
                intZahlen(i) = ZufallsZahl(1, 25)
                .LstZahlen.Items.Add(CStr(intZahlen(i)))
            Next
            .CmdNeu.Enabled = False ' Versuch, zwischen Spielrunden weniger Ablenkung zu erzeugen
            .CmdVorschau.Enabled = True
            .LblInfo.Text = "Klicke auf >Vorschau<," & vbCrLf &
                "wenn die Zahlen ca. 4 Sec. lang angezeigt werden sollen," & vbCrLf &
                "oder klicke auf ein Quadrat, um das Spiel zu beginnen."

        End With
    End Sub

    ''' <summary>
    ''' Draws until it hits a value not yet flagged in booGezogen, then marks and returns it. It
    ''' relies on at least one value in the range still being free, which holds because
    ''' ErzeugeDieZahlen makes exactly 24 draws from 24 values; the last draw may need many tries,
    ''' since only one value is left.
    ''' </summary>
    Private Function ZufallsZahl(ByVal intTief As Integer, ByVal intHoch As Integer) As Integer
        Dim intZahl As Integer
        Do
            intZahl = intRandom.Next(intTief, intHoch)
            If Not booGezogen(intZahl) Then
                booGezogen(intZahl) = True
                Exit Do
            End If
        Loop
        Return intZahl
    End Function

    ''' <summary>
    ''' Needs at least three square indices in LstPositionen; each one is used to look up that
    ''' square's number in LstZahlen.
    ''' </summary>
    Public Sub ProbeSummeBerechnen() ' Hiermit wird der Versuch durchgeführt, zwei Zahlen so zu wählen, daß sie zusammen die Summe ergeben
        Dim zahlen(2) As Integer
        Dim positionen(2) As Integer
        With Form1
            For zahl = 0 To 2
                zahlen(zahl) = .LstZahlen.Items(.LstPositionen.Items(zahl))
                positionen(zahl) = .LstPositionen.Items(zahl)
            Next
            ' With distinct numbers at most one of the three pairs can reach the sum, since a + b
            ' and a + c both equal to it would force b = c, so the order of these tests never
            ' hides a second hit. The matching pair is locked and the third square returns to
            ' neutral and unflagged.
            If zahlen(0) + zahlen(1) = intErgibtSumme Then
                .LblInfo.Text = "Treffer  " & zahlen(0) & " + " & zahlen(1) & " ergibt die Summe."
                Spielfelder.Item(positionen(0)).Image = FrmAbdeckung.PicGesperrt.Image
                booBereitsGewaehlt(positionen(0)) = True
                Spielfelder.Item(positionen(1)).Image = FrmAbdeckung.PicGesperrt.Image
                booBereitsGewaehlt(positionen(1)) = True
                Spielfelder.Item(positionen(2)).Image = FrmAbdeckung.PicNeutral.Image
                booBereitsGewaehlt(positionen(2)) = False
            ElseIf zahlen(0) + zahlen(2) = intErgibtSumme Then
                .LblInfo.Text = "Treffer  " & zahlen(0) & " + " & zahlen(2) & " ergibt die Summe."
                Spielfelder.Item(positionen(0)).Image = FrmAbdeckung.PicGesperrt.Image
                booBereitsGewaehlt(positionen(0)) = True
                Spielfelder.Item(positionen(2)).Image = FrmAbdeckung.PicGesperrt.Image
                booBereitsGewaehlt(positionen(2)) = True
                Spielfelder.Item(positionen(1)).Image = FrmAbdeckung.PicNeutral.Image
                booBereitsGewaehlt(positionen(1)) = False
            ElseIf zahlen(1) + zahlen(2) = intErgibtSumme Then
                .LblInfo.Text = "Treffer  " & zahlen(1) & " + " & zahlen(2) & " ergibt die Summe"
                Spielfelder.Item(positionen(1)).Image = FrmAbdeckung.PicGesperrt.Image
                booBereitsGewaehlt(positionen(1)) = True
                Spielfelder.Item(positionen(0)).Image = FrmAbdeckung.PicNeutral.Image
                booBereitsGewaehlt(positionen(0)) = False
                Spielfelder.Item(positionen(2)).Image = FrmAbdeckung.PicGesperrt.Image
                booBereitsGewaehlt(positionen(2)) = True
            Else
                ' A miss re-covers all three squares and counts one failed try.
                For i = 0 To 2
                    Spielfelder.Item(positionen(i)).Image = FrmAbdeckung.PicNeutral.Image
                    booBereitsGewaehlt(positionen(i)) = False
                Next

                intVersuche += 1
                .LblInfo.Text = "Keine der aufgedeckten Zahlen" & vbCrLf &
            "ergibt in Kombination die Summe." & vbCrLf &
            "Klicke auf ein Quadrat."
                .LblV.Text = intVersuche
            End If

            For i = 0 To 2 ' Anzeige der Zahl verdecken
                Anzeigen.Item(positionen(i)).Text = ""
            Next
            ' Clearing the queue lets the next three clicks form a fresh guess.
            .LstPositionen.Items.Clear()

            Dim anzahlTreffer As Integer = 0
            For i = 0 To 23
                If booBereitsGewaehlt(i) Then anzahlTreffer += 1
            Next

            ' 22 flags means eleven pairs are locked and two squares remain; in the first stage
            ' with sum 25 those two always form the last pair, for example 12 and 13, so the round
            ' counts as finished.
            If anzahlTreffer >= 22 Then
                ' Stage 2 ends the game; otherwise the button is relabelled so its next click
                ' starts stage 2.
                If intSpielstufe = 2 Then ' Ende
                    MessageBox.Show("Es bleiben nur noch zwei Zahlen übrig." & vbCrLf &
                "Du hast mit " & intVersuche & " Fehlversuchen das Spiel erfolgreich beendet.",
                     "Finde 25", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    .LblInfo.Text = "Klicke auf die Schaltfläche >Neues Spiel<," & vbCrLf &
                    "wenn Du ein weiteres Spiel beginnen möchtest."
                    .CmdNeu.Enabled = True
                    .CmdNeu.Text = "&Neues Spiel"
                    .CmdNeu.Select()
                Else
                    .CmdNeu.Text = "Spielstu&fe 2"
                    .LblInfo.Text = "Klicke auf die Schaltfläche >Spielstufe 2<," & vbCrLf &
                    "um die nächste Spielstufe zu beginnen."
                    MessageBox.Show("Es bleiben nur noch zwei Zahlen übrig." & vbCrLf &
                    "Du hast mit " & intVersuche & " Fehlversuchen die erste Spielrunde erfolgreich beendet.",
                "Finde 25", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    .CmdNeu.Enabled = True
                    .CmdNeu.Select()
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Unlocks and covers all squares but leaves intZahlen, LstZahlen and intVersuche untouched, so
    ''' the second stage plays on the same layout and keeps counting failed tries.
    ''' </summary>
    Public Sub StarteSpielrunde_2()
        With Form1
            For i = 0 To 23 'Alle Quadrate wieder aufdecken und versuchen, die zwei Zahlen je Quadrat zu finden
                booBereitsGewaehlt(i) = False
                Spielfelder.Item(i).Image = FrmAbdeckung.PicNeutral.Image
                Anzeigen.Item(i).Text = ""
            Next
            booBereitsGewaehlt(24) = False
        End With
    End Sub
    ''' <summary>
    ''' Builds the target sum from the first queued square: its number plus a random summand from 0
    ''' to 24. Example: square number 7 and a draw of 10 give 17, which LblF shows. Needs at least
    ''' one item in LstPositionen.
    ''' </summary>
    Public Sub NeueSummeZuweisen()
        With Form1
            Dim position As Integer = .LstPositionen.Items(0)
            Dim summand As Integer = .LstZahlen.Items(position)
            Dim ergebnis As Integer = NeuerSummand(0, 25)
            intErgibtSumme = summand + ergebnis
            .LblF.Text = CStr(intErgibtSumme)
            ' A draw equal to the square's own number is rejected and the whole routine runs
            ' again, because the partner would need that same value, which no other square holds
            ' among distinct numbers; for example 7 + 7 = 14 is redrawn. Each retry has a 1 in 25
            ' chance of repeating.
            If summand = ergebnis Then
                NeueSummeZuweisen()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Returns a summand from intTief to intHoch - 1. It is a value, not a square, so no
    ''' square's flag in booBereitsGewaehlt is read or set.
    ''' </summary>
    Private Function NeuerSummand(ByVal intTief As Integer, ByVal intHoch As Integer) As Integer
        Return intRandom.Next(intTief, intHoch)
    End Function
End Module
