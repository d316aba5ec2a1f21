Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Rechen Sudoku"
        IniArray()                  'Felder und Zahlen in die Listen
        Grundeinstellung()
        CmdRichtig.Enabled = False
        MnuSpiel_Richtig.Enabled = False
        LblInfo.Text = "Wähle die Anzahl der leeren Felder" & vbCrLf & "und klicke auf > Zahlen anzeigen <."
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click, MnuSpiel_Neu.Click
        GeneriereZahlen()
        ZahlenAnzeigen()
        intFeldAuswahl = -1         'Kein Zahlenfeld ist ausgewählt
        ' Erst ProbeAllesRichtig gibt >Zahlen anzeigen< wieder frei.
        CmdNeu.Enabled = False
        MnuSpiel_Neu.Enabled = False
        CmdRichtig.Enabled = False
        MnuSpiel_Richtig.Enabled = False
        LblInfo.ForeColor = Color.DarkGreen
        LblInfo.Text = "Klicke auf ein leeres Feld" & vbCrLf & "und tippe die fehlende Zahl ein."
    End Sub

    Private Sub Feld_Click(sender As Object, e As EventArgs) _
            Handles PictureBox0.Click, PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click,
                    PictureBox5.Click, PictureBox6.Click, PictureBox7.Click, PictureBox8.Click,
                    Label0.Click, Label1.Click, Label2.Click, Label3.Click, Label4.Click,
                    Label5.Click, Label6.Click, Label7.Click, Label8.Click
        ' Ein Feld und seine Zahl haben in Felder und Zahlen denselben Index.
        Dim intFeld As Integer = Math.Max(Felder.IndexOf(sender), Zahlen.IndexOf(sender))
        If booGesperrt(intFeld) Then Exit Sub
        intFeldAuswahl = intFeld
        WechseleDieFarbe()
    End Sub

    Private Sub Form1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Eine Ziffer 1 bis 9 kommt in das ausgewählte, nicht gesperrte Feld.
        If intFeldAuswahl = -1 OrElse booGesperrt(intFeldAuswahl) Then Exit Sub
        If e.KeyChar < "1"c Or e.KeyChar > "9"c Then Exit Sub
        Zahlen(intFeldAuswahl).Text = CStr(e.KeyChar)
        ProbeSpielBeendet()
    End Sub

    Private Sub CmdRichtig_Click(sender As Object, e As EventArgs) Handles CmdRichtig.Click, MnuSpiel_Richtig.Click
        ProbeAllesRichtig()
        ' Nur ohne Fehler gibt ProbeAllesRichtig >Zahlen anzeigen< wieder frei.
        If CmdNeu.Enabled Then AuswahlSperren()
    End Sub

    Private Sub MnuInfo_Allgemein_Click(sender As Object, e As EventArgs) Handles MnuInfo_Allgemein.Click
        FrmAbout.ShowDialog()
    End Sub

End Class
