Module ModKarten52

    Public SpielKarten As Karten()
    ''' <summary>
    ''' Festlegen der einzelnen Karten mit ihrem Wert
    ''' </summary>
    Public Sub KartenZuweisung()
        Dim intFarbe As Integer
        Dim intWert As Integer
        ' Upper bound 52 gives 53 slots. Slot 0 stays empty, so card numbers run 1..52.
        Dim karten(52) As Karten
        ' Suit blocks of 13: Karo 1..13, Herz 14..26, Pik 27..39, Kreuz 40..52.
        For intFarbe = 1 To 13
            karten(intFarbe).strFarbe = "Karo"
            karten(intFarbe + 13).strFarbe = "Herz"
            karten(intFarbe + 26).strFarbe = "Pik"
            karten(intFarbe + 39).strFarbe = "Kreuz"
        Next intFarbe
        ' intWert is 1, 14, 27 and 40. Each block runs Zwei..König with the As last and value 1,
        ' so the aces are 13, 26, 39 and 52. Example: card 14 is Herz Zwei.
        For intWert = 1 To 52 Step 13
            karten(intWert).strName = "Zwei" : karten(intWert).intWert = 2
            karten(intWert + 1).strName = "Drei" : karten(intWert + 1).intWert = 3
            karten(intWert + 2).strName = "Vier" : karten(intWert + 2).intWert = 4
            karten(intWert + 3).strName = "Fünf" : karten(intWert + 3).intWert = 5
            karten(intWert + 4).strName = "Sechs" : karten(intWert + 4).intWert = 6
            karten(intWert + 5).strName = "Sieben" : karten(intWert + 5).intWert = 7
            karten(intWert + 6).strName = "Acht" : karten(intWert + 6).intWert = 8
            karten(intWert + 7).strName = "Neuen" : karten(intWert + 7).intWert = 9
            karten(intWert + 8).strName = "Zehn" : karten(intWert + 8).intWert = 10
            karten(intWert + 9).strName = "Bube" : karten(intWert + 9).intWert = 11
            karten(intWert + 10).strName = "Dame" : karten(intWert + 10).intWert = 12
            karten(intWert + 11).strName = "König" : karten(intWert + 11).intWert = 13
            karten(intWert + 12).strName = "As" : karten(intWert + 12).intWert = 1
        Next intWert
        'verteile alle 52 Karten in KartenStruktur
        SpielKarten = karten
    End Sub

    ''' <summary>
    ''' Sichtbarkeit aufheben und Bildfelder sperren
    ''' </summary>
    Public Sub AlleKartenAusblenden()
        ' Only the 21 field positions are locked and blanked; the ace piles 21..24 keep their
        ' images.
        Dim intFeld As Integer
        For intFeld = 0 To 20
            booGesperrt(intFeld) = True
            ZeichneKarte.Item(intFeld).Image = Nothing
        Next intFeld
    End Sub

    ''' <summary>
    ''' Karten wieder anzeigen
    ''' </summary>
    Public Sub AlleKartenZiehen()
        Dim intZaehl As Integer
        Dim intModus As Integer = 0
        ' Index 53 is never reset, since Random.Next(0, 53) returns at most 52.
        For intZaehl = 1 To 52
            booBereitsGezogen(intZaehl) = False
        Next intZaehl
        With Form1
            'Listenfelder leeren
            .LstOffen.Items.Clear()
            .LstTalon.Items.Clear()
            .LstStapel.Items.Clear()
            ' Es darf nur eine Karte der Farbe vorkommen
            booBereitsGezogen(0) = True
            booBereitsGezogen(13) = True
            booBereitsGezogen(26) = True
            booBereitsGezogen(39) = True
            booBereitsGezogen(52) = True
            'Karten werden gemischt (per Zufall verteilt)
            For intZaehl = 1 To 48
                If intZaehl > 21 Then
                    'Im Modus 1 werden die Karten in Talon geschrieben
                    intModus = 1
                End If
                ' The card is marked here, after Zufallszahl returns, so the next call skips it.
                booBereitsGezogen(Zufallszahl(0, 53, intModus, intZaehl)) = True
            Next intZaehl
            .LblImTalon.Text = (.LstTalon.Items.Count - 1) & " Karten"
            'Die vier sortierten Asse zur Auswahl wiederfinden
            .LstAsse.Items.Clear()
            ' Fills LstAsse with 13, 26, 39 and 52 in the suit order KarteAblegen expects.
            Dim intKarte As Integer = 13
            For intZaehl = 0 To 3
                .LstAsse.Items.Add(CStr(intKarte))
                intKarte = intKarte + 13
            Next intZaehl

            'Alle Positionen schreibbar machen
            For intZaehl = 0 To 20
                booGesperrt(intZaehl) = False
            Next intZaehl
        End With

    End Sub

    ''' <summary>
    ''' Bestimmung einer zufälliger Zahl
    ''' </summary>
    ''' <param name="intTief">Untere Grenze der Kartennummer</param>
    ''' <param name="intHoch">Obere Grenze der Kartennummer (nicht enthalten)</param>
    ''' <param name="intModus">Festlegung ob Offen (0) oder Talon (1)</param>
    ''' <param name="intPos">Akt. Bildnummer im Spielfeld</param>
    ''' <returns>Gezogene Kartennummer</returns>
    Public Function Zufallszahl(ByVal intTief As Integer, ByVal intHoch As Integer, ByVal intModus As Integer, ByVal intPos As Integer) As Integer
        ' Retries until it hits an unmarked number in [intTief, intHoch), then appends it to
        ' LstOffen (mode 0) or LstTalon. It does not mark the card, and it loops forever if every
        ' number in range is marked.
        Dim intKartennummer As Integer
        Dim generator As New Random()
        With Form1
            'Mischen der Karten
            Do
                'generator.Next findet Wert zwischen 0 und 52
                intKartennummer = generator.Next(intTief, intHoch)

                'Die Schleife kann erst verlassen werden,
                'wenn die Karte noch nicht gezogen wurde
            Loop While (booBereitsGezogen(intKartennummer) = True)

            If intModus = 0 Then
                .LstOffen.Items.Add(intKartennummer.ToString)
            Else
                .LstTalon.Items.Add(intKartennummer.ToString)
            End If
        End With
        Return intKartennummer
    End Function

    ''' <summary>
    ''' Zeichnen des noch nicht geschlossenen Patiencefeldes
    ''' </summary>
    Public Sub ZeichneDasSpielfeld()
        Dim intPos As Integer
        Dim intNummer As Integer
        Dim numZurAbl As Integer = 13
        With Form1
            For intPos = 0 To .LstOffen.Items.Count - 1
                intNummer = Convert.ToInt32(.LstOffen.Items.Item(intPos))
                ZeichneKarte.Item(intPos).Image = KartenNr.Item(intNummer).Image
            Next intPos
        End With

        'Asse zuordnen (Definierter Aufbau 13-26-39-52)
        For intPos = 21 To 24
            ' Pictures 21..24 get the aces 13, 26, 39 and 52.
            ZeichneKarte.Item(intPos).Image = KartenNr.Item(numZurAbl).Image
            numZurAbl = numZurAbl + 13
        Next intPos
        ' An empty LstOffen makes the index -1 and throws.
        intImTalon = Convert.ToInt32(Form1.LstOffen.Items(Form1.LstOffen.Items.Count - 1))
    End Sub

    ''' <summary>
    ''' Festlegen der Karten 1-52 mit Farbe, Wert
    ''' </summary>
    Public Structure Karten
        ' karte(Nummer).strFarbe = Farbe
        Dim strFarbe As String
        ' karte(Nummer).strName = Name
        Dim strName As String
        ' karte(Nummer).intWert = Wert
        Dim intWert As Integer
    End Structure

End Module
