Imports logik_1

Module T001_Logik1
    ''' <summary>
    ''' Always the project's default Form1, so every test here works on the same instance that Start
    ''' showed.
    ''' </summary>
    Private ReadOnly Property F As Form1
        Get
            Return logik_1.My.MyProject.Forms.Form1
        End Get
    End Property

    Private Function Karte(intPos As Integer) As PictureBox
        Return CType(ModLogik_1.ZeichneKarte(intPos), PictureBox)
    End Function

    Private Function Bild(strNummer As Object) As Image
        ' Takes Object so that ListBox items such as "7" can be passed. CInt turns the item into
        ' an index into KartenNr, and Start expects Bild(11) on every card at the outset.
        Return CType(ModLogik_1.KartenNr(CInt(strNummer)), PictureBox).Image
    End Function

    Sub Start()
        F.Show()
        Erwarte(F.LblInfo.Text.Contains("Neues Spiel <."), "Start-Text fehlt: " & F.LblInfo.Text)
        Erwarte(Not F.CmdTauschen.Enabled, "Karten tauschen ist beim Start frei")
        For i = 0 To 5
            ' Is compares references: the card must hold the very same Image object as the source
            ' picture.
            Erwarte(Karte(i).Image Is Bild(11), $"Karte {i} zeigt keine Rückseite")
            Erwarte(Not CType(ModLogik_1.Markiert(i), CheckBox).Visible, $"Kästchen {i} ist sichtbar")
        Next
    End Sub

    Sub NeuesSpiel()
        F.CmdNeu.PerformClick()
        Dim zahlen = F.ListBox1.Items.Cast(Of String)().Select(Function(s) CInt(s)).ToList()
        Erwarte(zahlen.Count = 6 AndAlso zahlen.Distinct().Count() = 6 AndAlso zahlen.All(Function(z) z >= 1 And z <= 9),
                "ListBox1 hält keine sechs verschiedenen Zahlen 1-9: " & String.Join(",", zahlen))
        Dim p0 = ModLogik_1.intPosition(0), p1 = ModLogik_1.intPosition(1)
        Erwarte(p0 <> p1, "Zweimal dieselbe Position getauscht")
        For i = 0 To 5
            ' ListBox2 must be ListBox1 with positions p0 and p1 exchanged. With p0 = 1 and p1 =
            ' 4, ListBox2(1) = zahlen(4) and ListBox2(4) = zahlen(1).
            Dim erwartet = If(i = p0, zahlen(p1), If(i = p1, zahlen(p0), zahlen(i)))
            Gleich(CStr(erwartet), F.ListBox2.Items(i), $"ListBox2({i})")
            Erwarte(Karte(i).Image Is Bild(F.ListBox2.Items(i)), $"Karte {i} nicht aus ListBox2 gezeichnet")
            Erwarte(CType(ModLogik_1.Markiert(i), CheckBox).Visible, $"Kästchen {i} fehlt")
        Next
        ' Each pair of ListBox1 entries is read as a two-digit number and the three numbers are
        ' added: for 1,2,3,4,5,6 that is 12 + 34 + 56 = 102.
        Gleich(CStr(zahlen(0) * 10 + zahlen(1) + zahlen(2) * 10 + zahlen(3) + zahlen(4) * 10 + zahlen(5)), F.LblSumme.Text, "Summe")
        Erwarte(Not F.CmdTauschen.Enabled, "Karten tauschen ohne Auswahl frei")
    End Sub

    Sub KartenWaehlen()
        ' A click on a card ticks its box; a second click takes it back.
        Klick(F.PictureBox0)
        Erwarte(F.CheckBox0.Checked And F.LblInfo.Text.Contains("1 Karte(n)"), "Karte 0 nicht gewählt")
        Klick(F.PictureBox0)
        Erwarte(Not F.CheckBox0.Checked, "Zweiter Klick nimmt die Wahl nicht zurück")
        ' This box is ticked directly, not by a click; with the click on PictureBox2, two boxes
        ' are ticked.
        F.CheckBox1.Checked = True
        Klick(F.PictureBox2)
        Erwarte(F.CmdTauschen.Enabled, "Zwei Karten geben Karten tauschen nicht frei")
        Klick(F.PictureBox3)
        Erwarte(Not F.CmdTauschen.Enabled, "Drei Karten lassen Karten tauschen frei")
        Erwarte(F.LblInfo.Text.Contains("Nur die Auswahl von 2 Karten ist korrekt."), "Kein Hinweis bei drei Karten")
    End Sub

    Sub KartenTauschen()
        F.CmdNeu.PerformClick()
        Dim p0 = ModLogik_1.intPosition(0), p1 = ModLogik_1.intPosition(1)
        ' Two cards of which only one was swapped are refused and the boxes cleared.
        Dim andere = Enumerable.Range(0, 6).First(Function(i) i <> p0 And i <> p1)
        ' Picks one swapped card together with one card that was not swapped.
        Klick(Karte(p0))
        Klick(Karte(andere))
        F.CmdTauschen.PerformClick()
        Erwarte(F.LblInfo.Text.StartsWith("Die Auswahl ist falsch."), "Falsche Wahl nicht gemeldet: " & F.LblInfo.Text)
        Erwarte(Enumerable.Range(0, 6).All(Function(i) Not CType(ModLogik_1.Markiert(i), CheckBox).Checked), "Auswahl nicht gelöscht")
        ' The cards are picked in reverse order, p1 before p0, so the check must not depend on the
        ' order of the clicks.
        Klick(Karte(p1))
        Klick(Karte(p0))
        F.CmdTauschen.PerformClick()
        Erwarte(F.LblInfo.Text.StartsWith("Richtig!"), "Richtige Wahl nicht erkannt: " & F.LblInfo.Text)
        For i = 0 To 5
            Erwarte(Karte(i).Image Is Bild(F.ListBox1.Items(i)), $"Karte {i} nicht in der Reihenfolge von ListBox1")
        Next
    End Sub

    Sub Spielanleitung()
        ' A bare file name, found through the working folder that Main sets; the button, the menu
        ' item and F1 must each open it.
        PruefeAnleitung("kartentauschen_2026.pdf", Sub() F.CmdAnteitung.PerformClick(), Sub() F.MnuInfo_Anleitung.PerformClick(), Sub() TasteF1(F))
    End Sub

    Sub Informationen()
        PruefeAbout(F.MnuInfo_Allgemein)
    End Sub

    Sub Beenden()
        ' Runs last for this game, since the Yes answer disposes the form.
        PruefeBeenden(F, Sub() F.CmdEnde.PerformClick(), Sub() F.MnuSpiel_Beenden.PerformClick())
    End Sub
End Module
