Module ModWuerfeln_5
    ' --- globale Hilfsvariablen ---------------------------------------------------------------------------
    Public BildNr As New ArrayList()                 ' Verweis auf die Bilder der Augen (FrmWuerfel.Pic0 bis Pic6)
    '                                                ' (wird in den Startbefehlen von Form1 gefüllt)
    Public ZeichneWuerfel As New ArrayList()         ' Verweis auf die Pictureboxen der Würfel
    '                                                ' (1 bis 5 im Becher, 6 bis 10 zum Halten)
    Public intAugenZahlen(5) As Integer              ' Hilfsarray um die Augenzahlen temporär zu speichern

    ' --- globale Variablen --------------------------------------------------------------------------------
    Dim intRandom As New Random                      ' Instanz zur Erzeugung zufälliger Zahlen


    Public Sub NeuWuerfeln()
        ' Aufgabe:       Erzeugt für die sichtbaren Würfel im Becher neue Zufallszahlen und schreibt
        '                die Werte aller fünf Würfel in die Liste.
        Dim a As Integer

        For a = 1 To 5
            ' Ein gehaltener Würfel ist im Becher unsichtbar und behält seinen Wert.
            If ZeichneWuerfel(a).Visible Then intAugenZahlen(a) = intRandom.Next(1, 7)
        Next

        With Form1.LstZahlen
            .Items.Clear()
            For a = 1 To 5
                .Items.Add(intAugenZahlen(a).ToString())
            Next
        End With
    End Sub


    Public Sub WuerfelAnzeigen()
        ' Aufgabe:       Würfel i und sein Halteplatz i + 5 zeigen dieselbe Augenzahl.
        Dim i As Integer

        For i = 1 To 5
            ZeichneWuerfel(i).Image = BildNr(intAugenZahlen(i)).Image
            ZeichneWuerfel(i + 5).Image = BildNr(intAugenZahlen(i)).Image
        Next
    End Sub


    Public Sub LeereWuerfel()
        ' Aufgabe:       Alle zehn Würfel bekommen die leere Fläche (BildNr(0)) und kommen in den Becher.
        Dim i As Integer

        For i = 1 To 10
            ZeichneWuerfel(i).Image = BildNr(0).Image
        Next

        WuerfelZurueckLegen()
    End Sub


    Public Sub WuerfelZurueckLegen()
        ' Aufgabe:       Die Würfel 1 bis 5 im Becher sichtbar, die Halteplätze 6 bis 10 unsichtbar.
        Dim i As Integer

        For i = 1 To 10
            ZeichneWuerfel(i).Visible = (i <= 5)
        Next
    End Sub
End Module
