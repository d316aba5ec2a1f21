Imports rechen_sudoku

Module T013_Rechensudoku
    Private ReadOnly Property F As Form1
        Get
            Return rechen_sudoku.My.MyProject.Forms.Form1
        End Get
    End Property

    Private Function Leere() As List(Of Integer)
        ' Free fields are the indices 0 to 8 not marked in booGesperrt. The list is rebuilt on
        ' every call.
        Return Enumerable.Range(0, 9).Where(Function(i) Not ModRechenSudoku.booGesperrt(i)).ToList()
    End Function

    ''' <summary>Chooses each empty field and types its digit, or a wrong one for the first.</summary>
    Private Sub Ausfuellen(booErsterFalsch As Boolean)
        For Each i In Leere()
            Klick(CType(ModRechenSudoku.Felder(i), PictureBox))
            Gleich(Color.LightGreen, ModRechenSudoku.Felder(i).BackColor, $"Feld {i} nicht gewählt")
            ' ListBox1 holds the solution digit for each field index.
            Dim intZiffer = CInt(F.ListBox1.Items(i))
            ' For the first free field, intZiffer Mod 9 + 1 turns 1 to 8 into the next digit and 9
            ' into 1. The wrong digit therefore always differs and stays in 1 to 9.
            If booErsterFalsch And i = Leere()(0) Then intZiffer = intZiffer Mod 9 + 1
            Taste(F, CChar(CStr(intZiffer)))
        Next
    End Sub

    Sub ZahlenAnzeigen()
        F.Show()
        Erwarte(Not F.CmdRichtig.Enabled And Not F.MnuSpiel_Richtig.Enabled, "Alles richtig beim Start frei")
        For Each knopf In {F.RadioButton1, F.RadioButton2, F.RadioButton3, F.RadioButton4}
            knopf.Checked = True
            ' CmdNeu is enabled by hand because it is disabled after each display (see the check
            ' below).
            F.CmdNeu.Enabled = True
            F.CmdNeu.PerformClick()
            Dim loesung = F.ListBox1.Items.Cast(Of String)().Select(Function(s) CInt(s)).ToList()
            Erwarte(loesung.OrderBy(Function(z) z).SequenceEqual(Enumerable.Range(1, 9)), "ListBox1: " & String.Join(",", loesung))
            ' RadioButton1 to 4 stand for 3 to 6 free fields, that is, their array index plus 3.
            Dim intLeer = Array.IndexOf({F.RadioButton1, F.RadioButton2, F.RadioButton3, F.RadioButton4}, knopf) + 3
            Gleich(intLeer, Leere().Count, "Leere Felder")
            For i = 0 To 8
                ' Free fields must be blank, and locked fields must show their solution digit.
                Gleich(If(Leere().Contains(i), "", CStr(loesung(i))), ModRechenSudoku.Zahlen(i).Text, $"Feld {i}")
            Next
            Erwarte(Not F.CmdNeu.Enabled And Not F.CmdRichtig.Enabled, "Schaltflächen nach Zahlen anzeigen")
        Next
        ' A shown field is locked: a click on it chooses nothing, a digit changes nothing.
        Dim intGesperrt = Enumerable.Range(0, 9).First(Function(i) ModRechenSudoku.booGesperrt(i))
        Klick(CType(ModRechenSudoku.Zahlen(intGesperrt), Label))
        ' After a click on a locked field, intFeldAuswahl must stay -1, meaning no field is
        ' chosen.
        Gleich(-1, ModRechenSudoku.intFeldAuswahl, "Gesperrtes Feld gewählt")
        Taste(F, "5"c)
        Gleich(F.ListBox1.Items(intGesperrt), ModRechenSudoku.Zahlen(intGesperrt).Text, "Gesperrtes Feld geändert")
    End Sub

    Sub AllesRichtig()
        Ausfuellen(False)
        Erwarte(F.CmdRichtig.Enabled And F.MnuSpiel_Richtig.Enabled, "Alles richtig nach dem Ausfüllen gesperrt")
        ' Exactly one message is expected, and it starts with "Gratulation".
        Dim texte = Dialoge(Sub() F.CmdRichtig.PerformClick())
        Erwarte(texte.Count = 1 AndAlso texte(0).StartsWith("Gratulation"), "Meldung: " & String.Join("|", texte))
        Erwarte(F.CmdNeu.Enabled And F.MnuSpiel_Neu.Enabled, "Zahlen anzeigen nach dem Sieg gesperrt")
        Erwarte(Leere().Count = 0, "Felder nach dem Sieg nicht gesperrt")
    End Sub

    Sub Fehler()
        F.MnuSpiel_Neu.PerformClick()
        ' The first free field is taken before filling, since it is the one that gets the wrong
        ' digit.
        Dim intFalsch = Leere()(0)
        Ausfuellen(True)
        Dim texte = Dialoge(Sub() F.MnuSpiel_Richtig.PerformClick())
        Erwarte(texte.Count = 1 AndAlso texte(0).StartsWith("Fehler"), "Meldung: " & String.Join("|", texte))
        Gleich(Color.Red, ModRechenSudoku.Felder(intFalsch).BackColor, "Falsches Feld")
        ' Only the wrong field may turn red.
        Erwarte(Enumerable.Range(0, 9).Count(Function(i) ModRechenSudoku.Felder(i).BackColor = Color.Red) = 1, "Mehr als ein Feld rot")
        Erwarte(Not F.CmdNeu.Enabled, "Zahlen anzeigen nach einem Fehler frei")
    End Sub

    Sub Informationen()
        PruefeAbout(F.MnuInfo_Allgemein)
    End Sub
End Module
