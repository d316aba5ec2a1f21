''' <summary>
''' Runs the moves of a patience game on Form1. It links the form's picture boxes to card numbers,
''' lays open cards onto the four suit piles, refills the freed position 20 and turns up talon
''' cards. The game state lives in Form1's list boxes as card numbers: LstOffen holds the open cards
''' by position 0–20, LstAsse the top card of each suit pile, LstTalon the undealt cards and
''' LstStapel the cards covered at position 20. IniSpielfeld must run first, because every other
''' method indexes ZeichneKarte and KartenNr. After a successful move KarteAblegen calls
''' Position20NeuBelegen, which falls back to NurKartenZeichnen when there is nothing to refill
''' from.
''' </summary>
Module ModCaret

    ''' <summary>
    ''' Card images indexed by card number, so entry n is the picture of SpielKarten(n);
    ''' IniSpielfeld fills it with 53 entries, 0 to 52.
    ''' </summary>
    Public KartenNr As New ArrayList
    ''' <summary>
    ''' Form1 picture boxes by slot: 0–20 are the open positions, and 21–24 are the Karo, Herz, Pik
    ''' and Kreuz piles as chosen in KarteAblegen.
    ''' </summary>
    Public ZeichneKarte As New ArrayList
    ''' <summary>
    ''' Holds only the four pile boxes, in the same order as ZeichneKarte slots 21–24.
    ''' </summary>
    Public Ablage As New ArrayList
    'True = Karte wurde schon mal gezogen
    Public booBereitsGezogen(53) As Boolean
    ''' <summary>
    ''' Counts the calls to Position20NeuBelegen that found both LstStapel and LstTalon empty; only
    ''' the first such call, while this is still 0, removes the last open entry.
    ''' </summary>
    Public intStapelLeer As Integer = 0
    ' True = Spieler kann Karte vom Talon nicht mehr auf den Stapel legen
    Public booGesperrt(20) As Boolean
    Public intImTalon As Integer
    Public booAufgegangen As Boolean = False
    ''' <summary>
    ''' Holds the card number removed from LstOffen on that first empty refill.
    ''' </summary>
    Public strKarteFrei As String

    ''' <summary>
    ''' Korrespondenz zwischen Bildfeld und Karte initialisieren
    ''' </summary>
    Public Sub IniSpielfeld()

        ' Liste neu aufbauen: Die Bildfelder in die ArrayList übertragen
        With Form1

            ' PictureBoxen im Feld zuweisen
            ZeichneKarte.Add(.PictureBox0)
            ZeichneKarte.Add(.PictureBox1)
            ZeichneKarte.Add(.PictureBox2)
            ZeichneKarte.Add(.PictureBox3)
            ZeichneKarte.Add(.PictureBox4)
            ZeichneKarte.Add(.PictureBox5)
            ZeichneKarte.Add(.PictureBox6)
            ZeichneKarte.Add(.PictureBox7)
            ZeichneKarte.Add(.PictureBox8)
            ZeichneKarte.Add(.PictureBox9)
            ZeichneKarte.Add(.PictureBox10)
            ZeichneKarte.Add(.PictureBox11)
            ZeichneKarte.Add(.PictureBox12)
            ZeichneKarte.Add(.PictureBox13)
            ZeichneKarte.Add(.PictureBox14)
            ZeichneKarte.Add(.PictureBox15)
            ZeichneKarte.Add(.PictureBox16)
            ZeichneKarte.Add(.PictureBox17)
            ZeichneKarte.Add(.PictureBox18)
            ZeichneKarte.Add(.PictureBox19)
            ZeichneKarte.Add(.PictureBox20)

            'Asse
            ZeichneKarte.Add(.PicAss0)
            ZeichneKarte.Add(.PicAss1)
            ZeichneKarte.Add(.PicAss2)
            ZeichneKarte.Add(.PicAss3)

            'Pictureboxen ins Feld Ablage
            Ablage.Add(.PicAss0)
            Ablage.Add(.PicAss1)
            Ablage.Add(.PicAss2)
            Ablage.Add(.PicAss3)

        End With

        ' Auch die Liste mit den Karten aufbauen
        With FrmKarten52

            ' Added in card-number order, so KartenNr.Item(n) shows card n.
            KartenNr.Add(.PictureBox0)
            KartenNr.Add(.PictureBox1)
            KartenNr.Add(.PictureBox2)
            KartenNr.Add(.PictureBox3)
            KartenNr.Add(FrmKarten52.PictureBox4)
            KartenNr.Add(.PictureBox5)
            KartenNr.Add(FrmKarten52.PictureBox6)

            KartenNr.Add(.PictureBox7)
            KartenNr.Add(.PictureBox8)
            KartenNr.Add(.PictureBox9)
            KartenNr.Add(.PictureBox10)
            KartenNr.Add(.PictureBox11)
            KartenNr.Add(.PictureBox12)
            KartenNr.Add(.PictureBox13)
            KartenNr.Add(.PictureBox14)
            KartenNr.Add(.PictureBox15)
            KartenNr.Add(.PictureBox16)
            KartenNr.Add(.PictureBox17)
            KartenNr.Add(.PictureBox18)
            KartenNr.Add(.PictureBox19)
            KartenNr.Add(.PictureBox20)
            KartenNr.Add(.PictureBox21)
            KartenNr.Add(.PictureBox22)
            KartenNr.Add(.PictureBox23)
            KartenNr.Add(.PictureBox24)
            KartenNr.Add(.PictureBox25)
            KartenNr.Add(.PictureBox26)
            KartenNr.Add(.PictureBox27)
            KartenNr.Add(.PictureBox28)
            KartenNr.Add(.PictureBox29)
            KartenNr.Add(.PictureBox30)
            KartenNr.Add(.PictureBox31)
            KartenNr.Add(.PictureBox32)
            KartenNr.Add(.PictureBox33)
            KartenNr.Add(.PictureBox34)
            KartenNr.Add(.PictureBox35)
            KartenNr.Add(.PictureBox36)
            KartenNr.Add(.PictureBox37)
            KartenNr.Add(.PictureBox38)
            KartenNr.Add(.PictureBox39)
            KartenNr.Add(.PictureBox40)
            KartenNr.Add(.PictureBox41)
            KartenNr.Add(.PictureBox42)
            KartenNr.Add(.PictureBox43)
            KartenNr.Add(.PictureBox44)
            KartenNr.Add(.PictureBox45)
            KartenNr.Add(.PictureBox46)
            KartenNr.Add(.PictureBox47)
            KartenNr.Add(.PictureBox48)
            KartenNr.Add(.PictureBox49)
            KartenNr.Add(.PictureBox50)
            KartenNr.Add(.PictureBox51)
            KartenNr.Add(.PictureBox52)

        End With
    End Sub

    ''' <summary>
    ''' Wenn aus vorhandener Karte eine Asse gemacht wird
    ''' </summary>
    ''' <param name="intNummer">Nummer der Karte</param>
    ''' <param name="intPosKarte">In dieser Nummer</param>
    Public Sub KarteAblegen(ByVal intNummer As Integer, ByVal intPosKarte As Integer)
        Dim numKarte As Integer
        Dim strFarbe As String
        Dim intPos As Integer = 0
        Dim intPosAbl As Integer = 0
        ' Setzt Variablen für Erkennung der Karte
        With Form1
            'Wert der Karte
            numKarte = SpielKarten(intNummer).intWert
            'Farbe der Karte
            strFarbe = SpielKarten(intNummer).strFarbe

            'Identifizierungsnummern für Ablagen, und Farbwahl festlegen.
            Select Case strFarbe
                ' The suit picks both the picture slot (21–24) and the LstAsse row (0–3); a suit
                ' outside these four leaves both at 0.
                Case "Karo"
                    intPos = 21
                    intPosAbl = 0
                Case "Herz"
                    intPos = 22
                    intPosAbl = 1
                Case "Pik"
                    intPos = 23
                    intPosAbl = 2
                Case "Kreuz"
                    intPos = 24
                    intPosAbl = 3
            End Select
            ' Ist das As schon abgelegt ?
            Dim intNummerAsFar As Integer
            Dim numAs As Integer
            Dim strTextKarte As String
            ' LstAsse keeps, for each suit, the number of the card now on top of the pile;
            ' AlleKartenZiehen seeds it with 13, 26, 39 and 52, which are the aces.
            intNummerAsFar = .LstAsse.Items(intPosAbl)
            numAs = SpielKarten(intNummerAsFar).intWert
            .Label2.Text = "Kartennummer :  " & intNummerAsFar & "   Kartenwert : " & numAs

            'Kartenwert erhöhen
            numAs = numAs + 1
            'Wurde richtige Karte auf Stapel gelegt
            strTextKarte = "Die Karte " & SpielKarten(intNummer).strFarbe & " " & SpielKarten(intNummer).strName
            ' A card fits only if its value is one above the pile top. For example, with card 26
            ' (Herz As, value 1) on the Herz pile, card 14 (Herz Zwei, value 2) is accepted. After
            ' a König (13) no card has value 14, so nothing more fits.
            If numKarte = numAs Then
                ZeichneKarte.Item(intPos).Image = KartenNr.Item(intNummer).Image
                .LblInfo.ForeColor = Color.DarkGreen
                .LblInfo.Text = strTextKarte & " wurde abgelegt."
                ' The row is replaced rather than appended, so the rows stay in the order Karo,
                ' Herz, Pik, Kreuz.
                .LstAsse.Items.RemoveAt(intPosAbl)
                .LstAsse.Items.Insert(intPosAbl, CStr(intNummer))
                'Pruefung Stapelkarten vorhanden, wenn nein======================
                If .LstOffen.Items.Count >= 21 Then
                    ' If a card sits at position 20, it moves into the freed slot. For a moment
                    ' LstOffen holds it twice, and Position20NeuBelegen then replaces or drops the
                    ' entry at the end.
                    Dim strNummerStapelRueck As String
                    strNummerStapelRueck = .LstOffen.Items(20)
                    .LstOffen.Items.RemoveAt(intPosKarte)
                    .LstOffen.Items.Insert(intPosKarte, strNummerStapelRueck)
                    ZeichneKarte.Item(intPosKarte).Image = KartenNr.Item(strNummerStapelRueck).Image
                    'Pruefung Ende==================================================
                    Position20NeuBelegen()
                Else
                    ' With no position-20 card, the entry is simply removed and later open cards
                    ' shift down one index; Position20NeuBelegen then works on the end of the
                    ' shortened list.
                    .LstOffen.Items.RemoveAt(intPosKarte)
                    .LstOffen.Refresh()
                    Position20NeuBelegen()
                End If
            Else
                .LblInfo.ForeColor = Color.DarkRed
                .LblInfo.Text = strTextKarte & vbCrLf & "kann nicht abgelegt werden."
            End If
            ' Refreshed on both outcomes, since a successful move may have taken a card from the
            ' talon.
            .LblImTalon.Text = .LstTalon.Items.Count & " Karten"
        End With

    End Sub

    ''' <summary>
    ''' Neubelegen der freigewordenen 20. Position
    ''' </summary>
    Private Sub Position20NeuBelegen()
        Dim numKarte As Integer = 0
        With Form1
            ' With both sources empty, nothing can refill position 20, so the open cards are only
            ' redrawn.
            If .LstStapel.Items.Count = 0 And .LstTalon.Items.Count = 0 Then

                ' On the first such call, the last entry is removed and kept in strKarteFrei;
                ' after KarteAblegen's copy branch, that entry is the card already moved into the
                ' freed slot.
                If intStapelLeer = 0 Then
                    'Beim erstenmal Position 20 nicht ersetzen
                    'Kartennummer in StapelFrei abspeichern
                    strKarteFrei = .LstOffen.Items(.LstOffen.Items.Count - 1)
                    .LstOffen.Items.RemoveAt(.LstOffen.Items.Count - 1)
                End If
                intStapelLeer = intStapelLeer + 1
                NurKartenZeichnen()

            Else
                ' The stack comes before the talon: the card last pushed by NeueKarteAusTalon is
                ' taken back from the end of LstStapel. Failing that, the front talon card is
                ' used, in the same order NeueKarteAusTalon deals.
                Dim Position20Belegt As Integer = 0
                'ist Kartenanzahl im Stapel 0
                If .LstStapel.Items.Count <> 0 Then
                    'Neue Karten aus Stapel aufdecken
                    numKarte = .LstStapel.Items(.LstStapel.Items.Count - 1)
                    .LstStapel.Items.RemoveAt(.LstStapel.Items.Count - 1)
                    'Listbox vom Stapel auffrischen
                    .LstStapel.Refresh()
                    Position20Belegt = 1
                End If
                If Position20Belegt = 0 Then
                    If .LstTalon.Items.Count <> 0 Then
                        numKarte = .LstTalon.Items(0)
                        .LstTalon.Items.RemoveAt(0)
                        .LstTalon.Refresh()
                        Position20Belegt = 1
                    End If
                End If
                ' Fallback redraw for when neither list yielded a card.
                If Position20Belegt = 0 Then
                    Call NurKartenZeichnen()
                Else
                    ' The last entry is swapped for the new card, stored as a string like the
                    ' other entries, and picture slot 20 is redrawn to match.
                    .LstOffen.Items.RemoveAt(.LstOffen.Items.Count - 1)
                    .LstOffen.Items.Add(CStr(numKarte))
                    .LstOffen.Refresh()
                    'Picturebox 21 von neu vom Stapel
                    ZeichneKarte.Item(20).Image = KartenNr.Item(numKarte).Image
                    'Eintrag in Listbox Offen
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Nur wegnehmen der letzten Kartenposition
    ''' </summary>
    Private Sub NurKartenZeichnen()
        ' Redraws the remaining open cards from position 0 and unlocks only those. Positions past
        ' the end of LstOffen stay blank and locked. The game is solved once no open card is left.
        Dim intPos As Integer
        Dim intWert As Integer = 0
        With Form1
            'Ausblenden Pic Talon
            .PicTalon.Visible = False
            Call AlleKartenAusblenden()
            For intPos = 0 To .LstOffen.Items.Count - 1
                ' LstOffen holds card numbers as strings, so they are converted before indexing
                ' KartenNr.
                intWert = Convert.ToInt32(.LstOffen.Items.Item(intPos))
                ZeichneKarte.Item(intPos).Image = KartenNr.Item(intWert).Image
                booGesperrt(intPos) = False
            Next
            If .LstOffen.Items.Count = 0 Then .LblInfo.Text = "Die Patience ist aufgegangen."
        End With
    End Sub

    ''' <summary>
    ''' Neue Karten aus Talon aufdecken
    ''' </summary>
    Public Sub NeueKarteAusTalon()
        Dim intKartenNr As Integer
        Dim intNummer As Integer
        With Form1
            ' Needs an entry at index 20 in LstOffen whenever the talon is not empty.
            If .LstTalon.Items.Count <> 0 Then
                ' The card at position 20 is covered, not lost: it goes onto LstStapel, from whose
                ' end Position20NeuBelegen later takes it back.
                intKartenNr = .LstOffen.Items(20)
                .LstStapel.Items.Add(intKartenNr)
                intNummer = .LstTalon.Items(0)
                ' The talon is dealt from its front, and the new card replaces entry 20 in place,
                ' so positions 0–19 keep their indices.
                ZeichneKarte.Item(20).Image = KartenNr.Item(intNummer).Image
                .LstTalon.Items.RemoveAt(0)
                .LstTalon.Refresh()
                .LstOffen.Items.RemoveAt(20)
                .LstOffen.Items.Insert(20, CStr(intNummer))
                .LblInfo.ForeColor = Color.DarkGreen
                .LblInfo.Text = "Die Karte " & SpielKarten(intNummer).strFarbe & " " & SpielKarten(intNummer).strName & " wurde aufgedeckt"
            End If
            ' Checked after dealing, so the talon picture hides as soon as the last card is
            ' turned, and also when this is called with an empty talon.
            If .LstTalon.Items.Count = 0 Then
                .PicTalon.Visible = False
            End If
        End With

    End Sub

End Module
