''' <summary>
''' The dice cup of 004 (three dice) and 012 (five dice): the cup dice are ZeichneWuerfel 1 to n,
''' their hold slots n + 1 to 2n, and BildNr holds the faces, 0 the blank one.
''' </summary>
Class TWuerfel
    Private ReadOnly frm As Form
    Private ReadOnly intN As Integer
    Private ReadOnly ZeichneWuerfel As ArrayList
    Private ReadOnly BildNr As ArrayList

    Sub New(frm As Form, intN As Integer, zeichneWuerfel As ArrayList, bildNr As ArrayList)
        Me.frm = frm
        Me.intN = intN
        Me.ZeichneWuerfel = zeichneWuerfel
        Me.BildNr = bildNr
    End Sub

    Private Function Ctl(Of T As Control)(strName As String) As T
        Return CType(frm.Controls.Find(strName, True)(0), T)
    End Function

    Private Function Wuerfel(i As Integer) As PictureBox
        Return CType(ZeichneWuerfel(i), PictureBox)
    End Function

    Private Function Werte() As List(Of Integer)
        Return Ctl(Of ListBox)("LstZahlen").Items.Cast(Of String)().Select(Function(s) CInt(s)).ToList()
    End Function

    Private Sub PruefeBecher(strWas As String)
        For i = 1 To intN
            Erwarte(Wuerfel(i).Visible And Not Wuerfel(i + intN).Visible, $"{strWas}: Würfel {i} nicht im Becher")
        Next
    End Sub

    ''' <summary>Rolls and waits for Timer2; each die then shows the face of its listed value.</summary>
    Private Sub Rolle(knopf As String)
        Ctl(Of Button)(knopf).PerformClick()
        ' A click while the dice roll is ignored.
        Klick(Wuerfel(intN))
        Erwarte(Wuerfel(intN).Visible, "Klick während des Würfelns wurde angenommen")
        WarteBis(Function() Ctl(Of Button)("CmdWuerfeln").Enabled)
        Dim w = Werte()
        Erwarte(w.Count = intN AndAlso w.All(Function(z) z >= 1 And z <= 6), "LstZahlen: " & String.Join(",", w))
        For i = 1 To intN
            Erwarte(Wuerfel(i).Image Is CType(BildNr(w(i - 1)), PictureBox).Image, $"Würfel {i} zeigt nicht {w(i - 1)}")
        Next
        Erwarte(Ctl(Of Button)("CmdNeu").Enabled, "Neue Runde nach dem Würfeln gesperrt")
    End Sub

    Sub Start()
        frm.Show()
        PruefeBecher("Start")
        For i = 1 To 2 * intN
            Erwarte(Wuerfel(i).Image Is CType(BildNr(0), PictureBox).Image, $"Würfel {i} ist nicht leer")
        Next
        Erwarte(Ctl(Of ListBox)("LstZahlen").Visible, "LstZahlen verborgen")
        Erwarte(Not Ctl(Of Button)("CmdNeu").Enabled, "Neue Runde beim Start frei")
        ' Before the first roll a click leaves the dice in the cup.
        Klick(Wuerfel(1))
        PruefeBecher("Klick vor dem ersten Wurf")
    End Sub

    Sub Wuerfeln()
        Rolle("CmdWuerfeln")
    End Sub

    Sub WuerfelHalten()
        ' Die 1 goes to its hold slot and keeps its value through the next roll.
        Dim intGehalten = Werte()(0)
        Klick(Wuerfel(1))
        Erwarte(Not Wuerfel(1).Visible And Wuerfel(1 + intN).Visible, "Würfel 1 nicht gehalten")
        Rolle("CmdWuerfeln")
        Gleich(intGehalten, Werte()(0), "Wert des gehaltenen Würfels")
        Erwarte(Wuerfel(1 + intN).Image Is CType(BildNr(intGehalten), PictureBox).Image, "Halteplatz zeigt den Wert nicht")
        ' With every die held the cup is empty and rolling is disabled.
        For i = 2 To intN
            Klick(Wuerfel(i))
        Next
        Erwarte(Not Ctl(Of Button)("CmdWuerfeln").Enabled, "Würfeln ohne Würfel im Becher frei")
        Gleich("Kein Würfel im Becher.", Ctl(Of Label)("LblInfo").Text, "LblInfo")
        Klick(Wuerfel(1 + intN))
        Erwarte(Wuerfel(1).Visible And Not Wuerfel(1 + intN).Visible, "Würfel 1 nicht zurück im Becher")
        Erwarte(Ctl(Of Button)("CmdWuerfeln").Enabled, "Würfeln mit Würfel im Becher gesperrt")
    End Sub

    Sub NeueRundeUndBeenden()
        Rolle("CmdNeu")
        PruefeBecher("Neue Runde")
        Ctl(Of Button)("CmdEnde").PerformClick()
        Erwarte(frm.IsDisposed, "Beenden schließt nicht")
    End Sub
End Class

Module Wuerfelspiele
    Public ReadOnly Wuerfel3Spiel As New Lazy(Of TWuerfel)(
        Function() New TWuerfel(wuerfel_3.My.MyProject.Forms.Form1, 3, wuerfel_3.ModWuerfeln_3.ZeichneWuerfel, wuerfel_3.ModWuerfeln_3.BildNr))
    Public ReadOnly WuerfelbecherSpiel As New Lazy(Of TWuerfel)(
        Function() New TWuerfel(wuerfelbecher.My.MyProject.Forms.Form1, 5, wuerfelbecher.ModWuerfeln_5.ZeichneWuerfel, wuerfelbecher.ModWuerfeln_5.BildNr))
End Module
