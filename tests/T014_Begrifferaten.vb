Imports begriffe_raten

Module T014_Begrifferaten
    Private ReadOnly Property F As Form1
        Get
            Return begriffe_raten.My.MyProject.Forms.Form1
        End Get
    End Property

    Private ReadOnly Property Begriff As String
        Get
            Return F.TxtBegriff.Text
        End Get
    End Property

    Private Function Feld(i As Integer) As TextBox
        Return CType(ModRaten.TextFelder(i), TextBox)
    End Function

    Private Function Taste(strBuchstabe As String) As Button
        ' Letters map to Tastatur by offset from "A", so "A" is 0 and "C" is 2.
        Return CType(ModRaten.Tastatur(Asc(strBuchstabe) - Asc("A")), Button)
    End Function

    Private Function Gefuellt() As String
        ' Each visible field gives its letter or "_" when empty. Example: HAUSTIER with H, S and R
        ' shown gives "H__S___R".
        Return String.Concat(Enumerable.Range(0, Begriff.Length).Select(Function(i) If(Feld(i).Text = "", "_", Feld(i).Text)))
    End Function

    ''' <summary>The fields show exactly the given letters of the term.</summary>
    Private Sub PruefeFelder(strBuchstaben As String)
        ' The expected pattern keeps every letter of the term found in strBuchstaben and puts "_"
        ' elsewhere. A Char passed in converts to a one-letter String.
        Dim erwartet = String.Concat(Begriff.Select(Function(c) If(strBuchstaben.Contains(c), c, "_"c)))
        Gleich(erwartet, Gefuellt(), "Felder")
        ' Of the 15 fields, exactly the first Begriff.Length are visible.
        Erwarte(Enumerable.Range(0, 15).All(Function(i) Feld(i).Visible = (i < Begriff.Length)), "Nicht ein Feld je Buchstabe")
    End Sub

    Private Function Fehlende() As IEnumerable(Of String)
        ' The letters of the term, each once, that no field shows yet. Gefuellt is recomputed for
        ' each letter, so the result reflects the current fields.
        Return Begriff.Distinct().Select(Function(c) CStr(c)).Where(Function(b) Not Gefuellt().Contains(b))
    End Function

    Private Function Neuer() As List(Of String)
        Return Dialoge(Sub() F.CmdBegriff.PerformClick())
    End Function

    Sub Start()
        F.Show()
        Dim zeilen = IO.File.ReadAllLines(IO.Path.Combine(Application.StartupPath, "begriffe_1.txt"))
        ' The term file must have at least 20 lines of at most 15 capitals, matching the 15
        ' fields.
        Erwarte(zeilen.Length >= 20 AndAlso zeilen.All(Function(z) z.Length <= 15 And z.All(Function(c) c >= "A"c And c <= "Z"c)), "begriffe_1.txt")
        Erwarte(F.LstAlle.Items.Cast(Of String)().SequenceEqual(zeilen), "LstAlle hält nicht die Begriffe der Datei")
        Erwarte(F.RadioButton2.Checked And ModRaten.intSpielstufe = 2, "Spielstufe beim Start")
        Gleich("200", F.LbLAlle.Text, "Punkte")
        Erwarte(Not F.GroupBox2.Enabled, "Eingabehilfe vor dem ersten Begriff frei")
    End Sub

    Sub ErsterBegriff()
        ' Level 2 shows the first letter.
        Neuer()
        Erwarte(F.LstAlle.Items.Contains(Begriff), "Begriff nicht aus der Liste: " & Begriff)
        PruefeFelder(Begriff(0))
        Erwarte(Not Taste(Begriff(0)).Enabled And Not F.CmdBegriff.Enabled, "Tasten nach dem Begriff")
        ' Level 1 shows the first, the last letter and every S (a term of the list with an S inside).
        F.RadioButton1.Checked = True
        Dim alle = F.LstAlle.Items.Cast(Of String)().ToArray()
        F.LstAlle.Items.Clear()
        F.LstAlle.Items.Add("HAUSTIER")
        ' CmdBegriff stays disabled after a term, so it is enabled again for the forced one.
        F.CmdBegriff.Enabled = True
        Neuer()
        F.LstAlle.Items.Clear()
        F.LstAlle.Items.AddRange(alle)
        PruefeFelder("HRS")
        Erwarte(Not Taste("S").Enabled And Not Taste(Begriff.Last()).Enabled, "Tasten der Hinweise frei")
    End Sub

    Sub Buchstaben()
        ' The missing letters are counted before any click, for the total points below.
        Dim intTreffer = Fehlende().Count()
        Dim strTreffer = Fehlende().First()
        ' The first letter from A to Z that the term does not contain.
        Dim strFehler = Chr(Enumerable.Range(Asc("A"), 26).First(Function(c) Not Begriff.Contains(Chr(c))))
        Taste(strTreffer).PerformClick()
        Erwarte(Gefuellt().Count(Function(c) c = strTreffer) = Begriff.Count(Function(c) c = strTreffer), "Nicht jedes " & strTreffer & " gefüllt")
        ' A hit scores 10 and a miss then takes off 5.
        Gleich("10", F.LblAktuell.Text, "Punkte nach einem Treffer")
        Taste(strFehler).PerformClick()
        Gleich("5", F.LblAktuell.Text, "Punkte nach einem Fehler")
        Erwarte(F.Pic0.Image Is CType(ModRaten.Bilder(1), PictureBox).Image, "Galgen nicht weiter gezeichnet")
        ' Every letter found: the round is won and its points go to the total.
        Dim texte As New List(Of String)
        ' A snapshot is taken because Fehlende shrinks as letters are filled.
        For Each b In Fehlende().ToList()
            texte.AddRange(Dialoge(Sub() Taste(b).PerformClick()))
        Next
        Erwarte(texte.Count = 1 AndAlso texte(0) = Begriff & " ist der gesuchte Begriff.", "Meldung: " & String.Join("|", texte))
        ' Example: a term with 6 missing distinct letters ends with 200 + 60 - 5 = 255.
        Gleich(CStr(200 + 10 * intTreffer - 5), F.LbLAlle.Text, "Punkte gesamt")
        Gleich("0", F.LblAktuell.Text, "Punkte der Runde")
        Erwarte(F.CmdBegriff.Enabled And Not F.GroupBox2.Enabled, "Nach der Runde")
    End Sub

    Sub RundeVerloren()
        Neuer()
        Dim texte As New List(Of String)
        For Each b In Enumerable.Range(Asc("A"), 26).Select(Function(c) Chr(c)).Where(Function(c) Not Begriff.Contains(c)).Take(14)
            ' The keypad must still be enabled before each of the 14 misses, so the round ends no
            ' earlier than the 14th.
            Erwarte(F.GroupBox2.Enabled, "Runde vor dem 14. Fehler beendet")
            texte.AddRange(Dialoge(Sub() Taste(b).PerformClick()))
        Next
        Erwarte(texte.Count = 1 AndAlso texte(0).StartsWith("Diese Spielrunde ist beendet."), "Meldung: " & String.Join("|", texte))
        Erwarte(Not F.GroupBox2.Enabled And F.CmdBegriff.Enabled, "Nach der verlorenen Runde")
        Gleich("0", F.LblAktuell.Text, "Punkte der Runde")
        ' Level 3 counts one picture a miss up to the sixth, then two, and loses at the tenth.
        F.RadioButton3.Checked = True
        Neuer()
        Dim stufen As New List(Of Integer)
        texte.Clear()
        For Each b In Enumerable.Range(Asc("A"), 26).Select(Function(c) Chr(c)).Where(Function(c) Not Begriff.Contains(c)).Take(10)
            texte.AddRange(Dialoge(Sub() Taste(b).PerformClick()))
            stufen.Add(ModRaten.intFehlversuche)
        Next
        ' The recorded counts step by one up to 6, then by two, reaching 14 at the tenth miss.
        Gleich("1,2,3,4,5,6,8,10,12,14", String.Join(",", stufen), "Fehlversuche auf Stufe 3")
        Erwarte(texte.Count = 1 AndAlso texte(0).StartsWith("Diese Spielrunde ist beendet."), "Meldung auf Stufe 3: " & String.Join("|", texte))
    End Sub

    Sub ZwanzigRunden()
        ' Rounds are won by clicking every missing letter until intSpielrunde reaches 20.
        Do While ModRaten.intSpielrunde < 20
            Neuer()
            For Each b In Fehlende().ToList()
                Dialoge(Sub() Taste(b).PerformClick())
            Next
        Loop
        Gleich("&Neues Spiel", F.CmdBegriff.Text, "CmdBegriff nach 20 Runden")
        Neuer()
        Gleich("1", F.LblEnde.Text, "Runde im neuen Spiel")
        Gleich("200", F.LbLAlle.Text, "Punkte im neuen Spiel")
        ' Every term of the list is asked, the last ones too.
        Dim alle = F.LstAlle.Items.Cast(Of String)().ToList()
        F.LstAlle.Items.Clear()
        ' With only two terms, 40 requests must ask both, which checks that the last entries of
        ' the list are drawn too.
        F.LstAlle.Items.AddRange({"ZEBRA", "KATZE"})
        Dim gefragt As New HashSet(Of String)
        For i = 1 To 40
            ' CmdBegriff is disabled after each term, so it is enabled again before every request.
            F.CmdBegriff.Enabled = True
            Neuer()
            gefragt.Add(Begriff)
        Next
        F.LstAlle.Items.Clear()
        F.LstAlle.Items.AddRange(alle.ToArray())
        Erwarte(gefragt.SetEquals({"ZEBRA", "KATZE"}), "Gefragt: " & String.Join(",", gefragt))
    End Sub

    Sub Menue()
        ' The two sound entries act as a toggle, and exactly one is checked at a time.
        F.MnuSound_an.PerformClick()
        Erwarte(Not F.MnuSound_an.Checked And F.MnuSound_aus.Checked, "Sound aus")
        F.MnuSound_aus.PerformClick()
        Erwarte(F.MnuSound_an.Checked And Not F.MnuSound_aus.Checked, "Sound an")
        Dim texte = Dialoge(Sub() F.MnuSpiel_neu.PerformClick())
        Erwarte(texte.Count = 1 AndAlso texte(0).StartsWith("Übung 12"), "Neues Spiel: " & String.Join("|", texte))
        PruefeAnleitung("begrifferaten_2026.xps", Sub() F.MnuInfo_anleitung.PerformClick(), Sub() TasteF1(F))
        PruefeAbout(F.MnuInfo_allgemei)
    End Sub

    Sub Beenden()
        PruefeBeenden(F, Sub() F.CmdEnde.PerformClick(), Sub() F.MnuSpiel_Ende.PerformClick())
    End Sub
End Module
