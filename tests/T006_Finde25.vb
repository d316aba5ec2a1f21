Imports finde_25

Module T006_Finde25
    Private ReadOnly Property F As Form1
        Get
            Return finde_25.My.MyProject.Forms.Form1
        End Get
    End Property

    Private ReadOnly Property Abdeckung As FrmAbdeckung
        Get
            Return finde_25.My.MyProject.Forms.FrmAbdeckung
        End Get
    End Property

    Private Function Zahl(intFeld As Integer) As Integer
        Return CInt(F.LstZahlen.Items(intFeld))
    End Function

    Private Function Feld(intZahl As Integer) As Integer
        Return F.LstZahlen.Items.IndexOf(CStr(intZahl))
    End Function

    Private Function Quadrat(intFeld As Integer) As PictureBox
        Return CType(ModFinde25.Spielfelder(intFeld), PictureBox)
    End Function

    ''' <summary>Uncovers three squares and waits until they are checked; returns the messages.</summary>
    Private Function DreiAufdecken(a As Integer, b As Integer, c As Integer) As List(Of String)
        Klick(Quadrat(a))
        Klick(CType(ModFinde25.Anzeigen(b), Label))
        Klick(Quadrat(c))
        Gleich(Zahl(c).ToString(), ModFinde25.Anzeigen(c).Text, "Dritte Zahl vor der Prüfung")
        Return Dialoge(Sub() WarteBis(Function() F.LstPositionen.Items.Count = 0))
    End Function

    Sub Start()
        F.Show()
        Dim zahlen = Enumerable.Range(0, 24).Select(AddressOf Zahl).ToList()
        Erwarte(zahlen.OrderBy(Function(z) z).SequenceEqual(Enumerable.Range(1, 24)), "LstZahlen: " & String.Join(",", zahlen))
        Gleich("25", F.LblF.Text, "LblF")
        Gleich("0", F.LblV.Text, "LblV")
        Erwarte(F.CmdVorschau.Enabled And Not F.CmdNeu.Enabled, "Schaltflächen beim Start")
        Erwarte(Enumerable.Range(0, 24).All(Function(i) Quadrat(i).Image Is Abdeckung.PicNeutral.Image), "Quadrate nicht verdeckt")
    End Sub

    Sub Vorschau()
        F.CmdVorschau.PerformClick()
        Erwarte(Enumerable.Range(0, 24).All(Function(i) ModFinde25.Anzeigen(i).Text = Zahl(i).ToString()), "Vorschau zeigt die Zahlen nicht")
        WarteBis(Function() ModFinde25.Anzeigen(0).Text = "", 6000)
        Erwarte(Enumerable.Range(0, 24).All(Function(i) ModFinde25.Anzeigen(i).Text = ""), "Zahlen nach der Vorschau nicht verdeckt")
        Erwarte(Not F.CmdVorschau.Enabled, "Vorschau ein zweites Mal frei")
    End Sub

    Sub DreiQuadrate()
        ' Three squares without a pair of 25: one failed try, all covered again.
        Dim texte = DreiAufdecken(Feld(1), Feld(2), Feld(3))
        Gleich("1", F.LblV.Text, "Fehlversuche")
        For Each z In {1, 2, 3}
            Erwarte(Quadrat(Feld(z)).Image Is Abdeckung.PicNeutral.Image And Not ModFinde25.booBereitsGewaehlt(Feld(z)), $"Quadrat mit {z} nicht verdeckt")
        Next
        ' Three squares holding 10 + 15: the pair is locked, the 4 covered again.
        DreiAufdecken(Feld(10), Feld(4), Feld(15))
        Gleich("1", F.LblV.Text, "Fehlversuche nach einem Treffer")
        Erwarte(Quadrat(Feld(10)).Image Is Abdeckung.PicGesperrt.Image And Quadrat(Feld(15)).Image Is Abdeckung.PicGesperrt.Image, "Paar nicht gesperrt")
        Erwarte(Quadrat(Feld(4)).Image Is Abdeckung.PicNeutral.Image And Not ModFinde25.booBereitsGewaehlt(Feld(4)), "Drittes Quadrat nicht verdeckt")
        ' A locked square and a square already chosen are not taken again.
        Klick(Quadrat(Feld(10)))
        Klick(Quadrat(Feld(5)))
        Klick(CType(ModFinde25.Anzeigen(Feld(5)), Label))
        Gleich(1, F.LstPositionen.Items.Count, "Gewählte Quadrate")
        Klick(Quadrat(Feld(6)))
        Klick(Quadrat(Feld(7)))
        Dialoge(Sub() WarteBis(Function() F.LstPositionen.Items.Count = 0))
    End Sub

    Sub Spielstufen()
        ' Ten more pairs, each with the 12 as the third square: eleven in all end level 1.
        Dim texte As New List(Of String)
        For z = 1 To 11
            If z <> 10 Then texte.AddRange(DreiAufdecken(Feld(z), Feld(25 - z), Feld(12)))
        Next
        Erwarte(texte.Count = 1 AndAlso texte(0).Contains("die erste Spielrunde erfolgreich beendet"), "Meldung: " & String.Join("|", texte))
        Gleich("Spielstu&fe 2", F.CmdNeu.Text, "CmdNeu")
        Erwarte(F.CmdNeu.Enabled, "Spielstufe 2 gesperrt")
        ' A square left over from level 1 is clicked; level 2 does not count it.
        Klick(Quadrat(Feld(12)))
        F.CmdNeu.PerformClick()
        Gleich(2, ModFinde25.intSpielstufe, "Spielstufe")
        Erwarte(Enumerable.Range(0, 24).All(Function(i) Quadrat(i).Image Is Abdeckung.PicNeutral.Image), "Quadrate in Spielstufe 2 nicht verdeckt")
        ' The first square of three sets a new target from its number.
        Klick(Quadrat(0))
        Gleich("0", String.Join(",", F.LstPositionen.Items.Cast(Of String)()), "Gewählte Quadrate")
        Gleich(CStr(ModFinde25.intErgibtSumme), F.LblF.Text, "LblF")
        Dim intSummand = ModFinde25.intErgibtSumme - Zahl(0)
        Erwarte(intSummand >= 0 And intSummand <= 24 And intSummand <> Zahl(0), "Neue Summe " & ModFinde25.intErgibtSumme)
    End Sub

    ''' <summary>Chooses a covered square as a player does: its number shows.</summary>
    Private Sub Waehle(intFeld As Integer, geklickt As HashSet(Of Integer))
        Klick(Quadrat(intFeld))
        geklickt.Add(intFeld)
        Gleich(Zahl(intFeld).ToString(), ModFinde25.Anzeigen(intFeld).Text, $"Quadrat {intFeld} nimmt keinen Klick an")
    End Sub

    Sub SpielstufeZwei()
        ' Level 2 played to its end from square 0 chosen above: the first square of three, then
        ' a square whose number completes the new target where one is still covered, else any two.
        Dim geklickt As New HashSet(Of Integer) From {0}
        Dim texte As New List(Of String)
        For runde = 1 To 2000
            If F.CmdNeu.Enabled Then Exit For
            Dim verdeckt = Enumerable.Range(0, 24).Where(Function(i) Quadrat(i).Image Is Abdeckung.PicNeutral.Image).ToList()
            If F.LstPositionen.Items.Count = 0 Then Waehle(verdeckt(0), geklickt)
            Dim intErstes = CInt(F.LstPositionen.Items(0))
            verdeckt.Remove(intErstes)
            Dim intPartner = Feld(CInt(F.LblF.Text) - Zahl(intErstes))
            If verdeckt.Remove(intPartner) Then verdeckt.Insert(0, intPartner)
            Waehle(verdeckt(0), geklickt)
            Waehle(verdeckt(1), geklickt)
            ' Level 2 takes many tries: the pause before the check is shortened.
            F.Timer2.Interval = 1
            texte.AddRange(Dialoge(Sub() WarteBis(Function() F.LstPositionen.Items.Count = 0)))
        Next
        Erwarte(texte.Count = 1 AndAlso texte(0).Contains("das Spiel erfolgreich beendet"), "Meldung: " & String.Join("|", texte))
        Erwarte(F.CmdNeu.Enabled And F.CmdNeu.Text = "&Neues Spiel", "Neues Spiel nicht frei")
        Dim gesperrt = Enumerable.Range(0, 24).Where(Function(i) Quadrat(i).Image Is Abdeckung.PicGesperrt.Image).ToList()
        Erwarte(gesperrt.Count = 22 And gesperrt.All(AddressOf geklickt.Contains), "Gesperrt, doch nicht gewählt: " & String.Join(",", gesperrt.Except(geklickt)))
        ' Neues Spiel starts level 1 again.
        F.CmdNeu.PerformClick()
        Erwarte(ModFinde25.intSpielstufe = 1 And F.LblF.Text = "25" And F.CmdVorschau.Enabled, "Neues Spiel beginnt nicht mit Spielstufe 1")
    End Sub

    Sub Informationen()
        PruefeAbout(F.MnuInfo_Allgemein)
    End Sub
End Module
