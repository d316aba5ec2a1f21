Imports caret

Module T007_Caret
    Private ReadOnly Property F As Form1
        Get
            Return caret.My.MyProject.Forms.Form1
        End Get
    End Property

    Private Function Bild(intKarte As Integer) As Image
        Return CType(ModCaret.KartenNr(intKarte), PictureBox).Image
    End Function

    Private Function Platz(intPos As Integer) As PictureBox
        Return CType(ModCaret.ZeichneKarte(intPos), PictureBox)
    End Function

    Private Function Karten(lst As ListBox) As List(Of Integer)
        Return lst.Items.Cast(Of Object)().Select(Function(s) CInt(s)).ToList()
    End Function

    ''' <summary>Lays card intKarte on open place intPos by swapping it with the card there.</summary>
    Private Sub Lege(intKarte As Integer, intPos As Integer)
        ' Lege keeps each card exactly once. It saves the card now on place intPos. It then writes
        ' that card wherever intKarte was found in LstOffen or LstTalon, and finally puts intKarte
        ' on intPos. Example: place 4 holds 17 and card 3 is Talon item 5. Afterwards Talon item 5
        ' is 17 and place 4 is 3. If intKarte already lies on intPos, the swap writes the same
        ' card back and nothing changes.
        Dim strAlt = CStr(F.LstOffen.Items(intPos))
        For Each lst In {F.LstOffen, F.LstTalon}
            Dim i = lst.Items.IndexOf(CStr(intKarte))
            If i >= 0 Then lst.Items(i) = strAlt
        Next
        F.LstOffen.Items(intPos) = CStr(intKarte)
    End Sub

    Sub Start()
        F.Show()
        ' Before any game, all 21 open places (0 to 20) are blank.
        Erwarte(Enumerable.Range(0, 21).All(Function(i) Platz(i).Image Is Nothing), "Karten beim Start sichtbar")
        Gleich("Klicke auf > Neues Spiel <", F.LblInfo.Text, "LblInfo")
    End Sub

    Sub NeuesSpiel()
        ' Both ways of starting a game, the button and the menu entry, go through the same checks.
        For Each starte As Action In {Sub() F.CmdNeu.PerformClick(), Sub() F.MnuSpiel_Neu.PerformClick()}
            starte()
            Dim offen = Karten(F.LstOffen), talon = Karten(F.LstTalon)
            Gleich(21, offen.Count, "Offene Karten")
            ' The 48 cards 1 to 52 without 13, 26, 39 and 52 must lie once across the open places
            ' and the Talon. With 21 cards open, 27 remain in the Talon.
            Erwarte(offen.Concat(talon).OrderBy(Function(k) k).SequenceEqual(Enumerable.Range(1, 52).Except({13, 26, 39, 52})),
                    "Karten ohne Asse nicht vollständig verteilt")
            Erwarte(Enumerable.Range(0, 21).All(Function(i) Platz(i).Image Is Bild(offen(i))), "Offene Karten falsch gezeichnet")
            ' The ace for Ablage i is card 13 * (i + 1), so 13, 26, 39 and 52. Each must be drawn
            ' on place 21 + i and listed in LstAsse(i). And evaluates both sides, so both checks
            ' always run.
            Erwarte(Enumerable.Range(0, 4).All(Function(i) Platz(21 + i).Image Is Bild(13 * (i + 1)) And CInt(F.LstAsse.Items(i)) = 13 * (i + 1)),
                    "Asse nicht auf den Ablagen")
        Next
    End Sub

    Sub KarteAblegen()
        ' Karo Vier (3) does not follow the Karo As and stays.
        Lege(3, 4)
        Dim offen = Karten(F.LstOffen)
        ' PictureBox4 is open place 4, where Lege just put card 3.
        Klick(F.PictureBox4)
        Erwarte(F.LblInfo.Text.EndsWith("kann nicht abgelegt werden."), "Falsche Karte nicht abgelehnt: " & F.LblInfo.Text)
        ' Both the open cards and the Karo Ablage, still at 13, must be unchanged.
        Erwarte(Karten(F.LstOffen).SequenceEqual(offen) And CInt(F.LstAsse.Items(0)) = 13, "Falsche Karte wurde abgelegt")
        ' Karo Zwei (1) follows it; its place takes the card of place 20, which the Talon refills.
        Lege(1, 2)
        ' The card on place 20 and the head of the Talon are read before the move, because the
        ' move shifts both.
        Dim intAmEnde = CInt(F.LstOffen.Items(20)), intTalon = CInt(F.LstTalon.Items(0))
        Klick(F.PictureBox2)
        Gleich("1", CStr(F.LstAsse.Items(0)), "Karo-Ablage")
        Erwarte(Platz(21).Image Is Bild(1), "Karo Zwei nicht auf der Ablage gezeichnet")
        Gleich(intAmEnde, CInt(F.LstOffen.Items(2)), "Platz 2")
        Gleich(intTalon, CInt(F.LstOffen.Items(20)), "Platz 20 aus dem Talon")
        Erwarte(Platz(2).Image Is Bild(intAmEnde) And Platz(20).Image Is Bild(intTalon), "Neue Karten nicht gezeichnet")
        ' With a card on the Stapel, place 20 is refilled from there first.
        Lege(2, 7)
        Klick(F.PicTalon)
        Dim intStapel = CInt(F.LstStapel.Items(F.LstStapel.Items.Count - 1))
        intTalon = CInt(F.LstTalon.Items(0))
        Klick(F.PictureBox7)
        Gleich("2", CStr(F.LstAsse.Items(0)), "Karo-Ablage")
        Gleich(intStapel, CInt(F.LstOffen.Items(20)), "Platz 20 vom Stapel")
        Gleich(intTalon, CInt(F.LstTalon.Items(0)), "Talon angerührt")
        ' With Stapel and Talon empty the open cards close up; only the last card solves the game.
        Lege(3, 5)
        ' With Stapel and Talon empty, nothing can refill place 20, so the open row closes up from
        ' 21 to 20 cards.
        F.LstStapel.Items.Clear()
        F.LstTalon.Items.Clear()
        Klick(F.PictureBox5)
        Gleich(20, F.LstOffen.Items.Count, "Offene Karten")
        Erwarte(F.LblInfo.Text.EndsWith("wurde abgelegt."), "Meldung mit offenen Karten: " & F.LblInfo.Text)
        ' A single open card 4 on place 0 comes next after 3 on the Karo Ablage. Laying it leaves
        ' no open card.
        F.LstOffen.Items.Clear()
        F.LstOffen.Items.Add("4")
        Klick(F.PictureBox0)
        Gleich("4", CStr(F.LstAsse.Items(0)), "Karo-Ablage")
        Gleich("Die Patience ist aufgegangen.", F.LblInfo.Text, "Meldung ohne offene Karten")
        ' A new game leaves a fresh layout for the following tests.
        F.CmdNeu.PerformClick()
    End Sub

    Sub Talon()
        ' These values are read before the click. The click moves place 20 to the Stapel, the
        ' Talon head to place 20, and shortens the Talon by one.
        Dim intAmEnde = CInt(F.LstOffen.Items(20)), intTalon = CInt(F.LstTalon.Items(0)), intImTalon = F.LstTalon.Items.Count
        Klick(F.PicTalon)
        Gleich(intAmEnde, CInt(F.LstStapel.Items(F.LstStapel.Items.Count - 1)), "Karte auf dem Stapel")
        Gleich(intTalon, CInt(F.LstOffen.Items(20)), "Platz 20")
        Erwarte(Platz(20).Image Is Bild(intTalon), "Talonkarte nicht gezeichnet")
        Gleich(intImTalon - 1, F.LstTalon.Items.Count, "Karten im Talon")
        ' An empty Talon is hidden until the next game, which starts with an empty Stapel and
        ' each card once.
        For Each starte As Action In {Sub() F.CmdNeu.PerformClick(), Sub() F.MnuSpiel_Neu.PerformClick()}
            ' Clicking the Talon until it is empty.
            Do While F.LstTalon.Items.Count > 0
                Klick(F.PicTalon)
            Loop
            Erwarte(Not F.PicTalon.Visible, "Leerer Talon sichtbar")
            starte()
            Erwarte(F.PicTalon.Visible, "Talon im neuen Spiel verborgen")
            Gleich(0, F.LstStapel.Items.Count, "Karten auf dem Stapel")
            ' With the Stapel empty after a new game, open places, Talon and aces together must
            ' hold 1 to 52.
            Dim alle = {F.LstOffen, F.LstTalon, F.LstAsse}.SelectMany(AddressOf Karten)
            Erwarte(alle.OrderBy(Function(k) k).SequenceEqual(Enumerable.Range(1, 52)), "Nicht jede Karte genau einmal: " & String.Join(",", alle))
        Next
    End Sub

    Sub Spielanleitung()
        PruefeAnleitung("caret_2026.pdf", Sub() F.CmdAnleitung.PerformClick(), Sub() F.MnuInfo_Anleitung.PerformClick(), Sub() TasteF1(F))
    End Sub

    Sub Informationen()
        PruefeAbout(F.MnuInfo_Allgemein)
    End Sub

    Sub Beenden()
        ' The form is kept in a local first. After disposal, My.Forms hands out a new instance, so
        ' reading F again would not test the closed form.
        Dim frm = F
        frm.CmdEnde.PerformClick()
        Erwarte(frm.IsDisposed, "Spiel beenden schließt nicht")
    End Sub
End Module
