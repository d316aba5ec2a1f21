Imports zahlen_raten

Module T010_Zahlenraten
    Private ReadOnly Property F As Form1
        Get
            Return zahlen_raten.My.MyProject.Forms.Form1
        End Get
    End Property

    Private Const Start_Text = "Gib eine Zahl zwischen" & vbNewLine & "1 und 999 ein."

    ''' <summary>
    ''' The sought number is read from LblTest.
    ''' </summary>
    Private Function Gesucht() As Integer
        Return CInt(F.LblTest.Text)
    End Function

    Private Sub Tippe(intZahl As Integer)
        For Each c In intZahl.ToString()
            ' Each digit of the number selects the button named "Cmd" plus that digit, searching
            ' nested controls. For example, 120 clicks Cmd1, Cmd2 and Cmd0.
            CType(F.Controls.Find("Cmd" & c, True)(0), Button).PerformClick()
        Next
    End Sub

    Private Sub Rate(intZahl As Integer)
        Tippe(intZahl)
        F.CmdRichtig.PerformClick()
    End Sub

    Sub Start()
        F.Show()
        Erwarte(Gesucht() >= 1 And Gesucht() <= 999, "Gesuchte Zahl " & Gesucht())
        Gleich(Start_Text, F.LblInfo.Text, "LblInfo")
        Erwarte(Not F.CmdRichtig.Enabled And Not F.CmdNeu.Enabled, "Schaltflächen beim Start")
    End Sub

    Sub Ziffern()
        ' No leading 0, at most three digits, CE clears.
        F.Cmd0.PerformClick()
        Gleich("", F.TxtEingabe.Text, "Führende 0")
        Tippe(120)
        Erwarte(F.CmdRichtig.Enabled, "Richtige Zahl? nach einer Ziffer gesperrt")
        ' A fourth digit is refused, the entry stays "120", and LblInfo shows the error text.
        F.Cmd7.PerformClick()
        Gleich("120", F.TxtEingabe.Text, "Vierte Ziffer")
        Gleich("Fehlernummer 1", F.LblInfo.Text, "LblInfo")
        ' Cmd10 is the CE key.
        F.Cmd10.PerformClick()
        Gleich("", F.TxtEingabe.Text, "CE")
        Gleich(Start_Text, F.LblInfo.Text, "LblInfo nach CE")
        Erwarte(Not F.CmdRichtig.Enabled, "Richtige Zahl? nach CE frei")
    End Sub

    Sub RichtigeZahl()
        Dim intZiel = Gesucht(), intVersuche = 0
        ' A guess one below and one above the target is made only when it stays within 1 to 999.
        ' Example: target 500 guesses 499, 501, then 500, giving 3 tries. Target 1 skips the low
        ' guess and needs 2.
        If intZiel > 1 Then
            Rate(intZiel - 1)
            intVersuche += 1
            Gleich($"{intZiel - 1} ist zu klein!{vbNewLine}Gib eine andere Zahl ein.", F.LblInfo.Text, "Zu klein")
            ' The last too-small guess becomes LblZahlK and the last too-large guess becomes
            ' LblZahlG.
            Gleich(CStr(intZiel - 1), F.LblZahlK.Text, "Untere Grenze")
        End If
        If intZiel < 999 Then
            Rate(intZiel + 1)
            intVersuche += 1
            Gleich($"{intZiel + 1} ist zu groß!{vbNewLine}Gib eine andere Zahl ein.", F.LblInfo.Text, "Zu groß")
            Gleich(CStr(intZiel + 1), F.LblZahlG.Text, "Obere Grenze")
        End If
        Gleich("", F.TxtEingabe.Text, "Eingabe nach dem Raten")
        Erwarte(Not F.CmdNeu.Enabled, "Neues Spiel vor dem Finden frei")
        Rate(intZiel)
        Gleich($"{intZiel} ist die gesuchte Zahl.{vbNewLine}{intVersuche + 1} Versuche benötigt!", F.LblInfo.Text, "Gefunden")
        Gleich(CStr(intVersuche + 1), F.LblAnV.Text, "Versuche")
        Erwarte(F.CmdNeu.Enabled, "Neues Spiel nach dem Finden gesperrt")
    End Sub

    Sub NeuesSpielUndBeenden()
        F.CmdNeu.PerformClick()
        Gleich("0", F.LblAnV.Text, "Versuche")
        ' After a new game the bounds are 0 and 1000, just outside the range 1 to 999.
        Gleich("1000", F.LblZahlG.Text, "Obere Grenze")
        Gleich("0", F.LblZahlK.Text, "Untere Grenze")
        Erwarte(Gesucht() >= 1 And Gesucht() <= 999 And Not F.CmdNeu.Enabled, "Neues Spiel")
        ' A local keeps the disposed form, because F would create a new one.
        Dim frm = F
        frm.CmdBeende.PerformClick()
        Erwarte(frm.IsDisposed, "Beenden schließt nicht")
    End Sub
End Module
