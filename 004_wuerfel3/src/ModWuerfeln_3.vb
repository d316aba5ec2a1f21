Module ModWuerfeln_3
    ' --- globale Hilfsvariablen ---------------------------------------------------------------------------
    Public BildNr As New ArrayList()                 ' Verweis auf die sechs Bilder der einzelnen Augen
    '                                                ' (wird in der Startbefehlen von Form1 gefüllt)
    '                                                ' (aufzurufen in Zeichnewuerfel(BildNr(3)) )
    '                                                ' (Parameter: Nummer des Bildes im Array)
    Public ZeichneWuerfel As New ArrayList()         ' Verweis auf die Pictureboxen des Würfels
    '                                                ' (wird in der Startbefehlen von Form1 gefüllt)
    '                                                ' (aufzurufen in Zeichnewuerfel(BildNr(4)) )
    '                                                ' (Parameter: Nummer des Würfels im Array)
    Public intAugenZahlen(3) As Integer              ' Hilfsarray um die Augenzahen temporär zu speichern

    ' --- globale Variablen --------------------------------------------------------------------------------
    Dim intRandom As New Random                      ' Instanz zur Erzeugung zufälliger Zahlen


    Public Sub NeuWuerfeln()
        ' Aufgabe:       Erzeugt für die sichtbaren Würfel neue Zufallszahlen. Die Werte der Würfel
        '                werden direkt in eine Liste geschrieben.

        ' Teilroutinen:  Public Sub WerteInListeSchreiben()

        '                Das Array intAugenZahlen wird als reiner Zwischenspeicher genutzt. 
        '                Mit der Schleife wird hier einmal durch das aktive Feld gegangen und 
        '                die Augenzahl festgelegt.
        '                Anschließend wird die Liste gefüllt.
        Dim a As Integer

        ' Element 0 of ZeichneWuerfel is not used as a die here.
        For a = 1 To 3
            ' Next(1, 7) excludes 7, so each value is 1 to 6. A hidden die keeps its previous
            ' value, and that value is still listed.
            If ZeichneWuerfel(a).Visible Then intAugenZahlen(a) = intRandom.Next(1, 7)
        Next

        ' Werte in die Liste schieben
        WerteInListeSchreiben()
    End Sub


    Public Sub WerteInListeSchreiben()
        ' Aufgabe:       Die aktuell vorhanden Werte eines Würfels werden in eine Liste geschrieben.
        Dim a As Integer
        With Form1.LstZahlen

            ' Clearing first keeps exactly three entries, one per die.
            .Items.Clear()                                 ' erst mal komplett leeren
            For a = 1 To 3
                .Items.Add(intAugenZahlen(a).ToString())     ' Werte als String eintragen
            Next

        End With
    End Sub


    Public Sub WuerfelAnzeigen()
        ' Aufgabe:       In die Würfel werden die Augenzahlen gemalt 
        Dim i As Integer

        For i = 1 To 3
            ' BildNr is indexed by the rolled value, 1 to 6.
            ZeichneWuerfel(i).image = BildNr(intAugenZahlen(i)).Image
            ' Die i+3 gets the same face as die i, so the lower row mirrors the upper one.
            ZeichneWuerfel(i + 3).image = BildNr(intAugenZahlen(i)).Image
        Next
    End Sub


    Public Sub LeereWuerfel()
        ' Aufgabe:       Die Würfel werden "leere" Würfel platziert
        Dim i As Integer

        For i = 1 To 6
            ' Index 0 is never written in this module, so it stays 0 and selects BildNr(0), the
            ' blank face, for all six boxes.
            ZeichneWuerfel(i).image = BildNr(intAugenZahlen(0)).Image
        Next

        ' Hiding the lower row after blanking leaves dice 1 to 3 for the next roll.
        WuerfelZurueckLegen()
    End Sub


    Public Sub WuerfelZurueckLegen()
        ' Aufgabe:       Die ersten drei Würfel werden auf sichtbar gesetzt, die übrigen drei auf
        '                unsichtbar.
        Dim i As Integer

        For i = 1 To 6
            If i > 3 Then
                ZeichneWuerfel(i).visible = False
            Else
                ZeichneWuerfel(i).visible = True
            End If
        Next
    End Sub
End Module
