''' <summary>
''' Runs a six-card swap game: a new round fills the cards through shared module routines, shows the
''' sum of the three two-digit card pairs, and reveals six selection boxes under the cards. Clicking
''' a card or its box toggles its selection, and every change recounts the boxes, so the swap button
''' is enabled only when exactly two are checked. The swap button compares the two checked indices
''' with the shared intPosition pair and answers with a sound and a coloured message. The menu
''' items, the buttons and the F1 key share the manual and quit routines.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        CmdNeu.Text = "&Neues Spiel"
        CmdTauschen.Text = "&Karten tauschen"
        CmdAnteitung.Text = "&Spielanleitung"
        CmdEnde.Text = "B&eenden"

        CmdTauschen.Enabled = False
        Me.Text = "Karten tauschen"                         'Titel des Formulars/Programms
        LblInfo.Text = "Klicke auf > &Neues Spiel <."       'Info-Text
        LblSumme.Text = "0"
        LblInfo.ForeColor = Color.DarkGreen

        ' KeyPreview lets the form see key presses before the focused control, so F1 reaches
        ' Form1_KeyDown even while a button has focus.
        Me.KeyPreview = True

        IniArray()                                          'Klassen-Modul starten
        ZeichneRueckseiten()                                'Moduleinstellungen zum Spielbeginn
        KartenZuweisung()                                   'Pictureboxen mit Bildern zuweisen
        CmdNeu.Select()
        ' The selection boxes stay hidden until CmdNeu_Click calls AuswahlAktivieren, so nothing
        ' can be picked before a round exists.
        AuswahlAusblenden()                                 'Checkboxen unter den Karten verstecken

    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            ZeigeSpielAnleitung()
        End If
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        ' Berechnen runs after ZahlenGenerieren and before WerteAendern, so the sum is taken from
        ' the ListBox1 entries present at that moment.
        ZahlenGenerieren()
        Berechnen()
        WerteAendern()
        ZeichneKarten()

        ' Clearing every box here drops the previous round's choice; the info text and the
        ' disabled swap button are set afterwards so they hold for the new round.
        AuswahlAktivieren()
        LblInfo.Text = "Wähle die Karten die getauscht werden sollen." & vbCrLf & "Klicke dazu auf eine Karte oder aktiviere das Kontrollkästchen."
        CmdTauschen.Enabled = False
    End Sub

    Private Sub AuswahlAusblenden()
        Dim intI As Integer
        For intI = 0 To 5
            Markiert(intI).Visible = False
        Next
    End Sub

    Private Sub AuswahlAktivieren()
        Dim intI As Integer
        For intI = 0 To 5
            Markiert(intI).Visible = True
            Markiert(intI).Checked = False
        Next
    End Sub

    Private Sub Berechnen()
        ' Both arrays have indices 0 to 6; an entry with no matching ListBox1 item stays zero and
        ' adds nothing to the sum.
        Dim fkt_intPosition(6) As Integer
        Dim fkt_Kartenwerte(6) As Integer
        Dim fkt_intSumme As Integer = 0
        Dim intI As Integer
        ' Each ListBox1 item is read as a card index into SpielKarten, and that card's intWert is
        ' stored at the same position.
        For intI = 0 To ListBox1.Items.Count - 1
            fkt_intPosition(intI) = Convert.ToInt32(ListBox1.Items(intI))
            fkt_Kartenwerte(intI) = SpielKarten(fkt_intPosition(intI)).intWert
        Next
        ' Each pair of cards forms a two-digit number with the first value as tens: values 3, 4,
        ' 1, 2, 5, 6 give 34 + 12 + 56 = 102.
        fkt_intSumme = fkt_Kartenwerte(0) * 10 + fkt_Kartenwerte(1) + fkt_Kartenwerte(2) * 10 + fkt_Kartenwerte(3) + fkt_Kartenwerte(4) * 10 + fkt_Kartenwerte(5)
        LblSumme.Text = fkt_intSumme
    End Sub
    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        SpielBeenden()
    End Sub

    Private Sub KartenTausch()
        Dim intSpiel As Integer = 0
        Dim I As Integer
        ' Clears the shared booGezogen flags at indices 0 to 10.
        For I = 0 To 10
            booGezogen(I) = False 'globale Variable zurück setzen
        Next
        For I = 0 To 1
        Next
    End Sub

    Private Sub CmdTauschen_Click(sender As Object, e As EventArgs) Handles CmdTauschen.Click
        ProbeRichtig()
    End Sub

    Private Sub MnuSpiel_Beenden_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Beenden.Click
        SpielBeenden()
    End Sub

    Private Sub SpielBeenden()
        'Spiel beenden
        SpieleSoundFehler() 'Klassen-Modul ModSound starten
        Dim fkt_Antwort As DialogResult
        ' Button2 makes No the default answer, so pressing Enter does not close the game.
        fkt_Antwort = MessageBox.Show("Bist du sicher," & vbCrLf & "dass du das Spiel beenden möchtest?", "Spiel beenden", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If fkt_Antwort = DialogResult.Yes Then
            Me.Close()
        End If

    End Sub

    Private Sub ZeigeSpielAnleitung()
        ' A relative path, so it is resolved against the current working directory.
        Dim fkt_docPfad As String = "kartentauschen_2026.pdf"

        Try
            Dim startInfo As New ProcessStartInfo(fkt_docPfad) With {
                .UseShellExecute = True
            }
            System.Diagnostics.Process.Start(startInfo)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub CmdAnteitung_Click(sender As Object, e As EventArgs) Handles CmdAnteitung.Click
        ZeigeSpielAnleitung()
    End Sub

    Private Sub ProbeRichtig()
        Dim intI As Integer
        Dim intPos(1) As Integer 'selektierte Positionen
        Dim intKartenzeiger As Integer = 0
        'Kontrolle der ausgewählten Karten auf Richtigkeit
        CmdTauschen.Enabled = False

        ' CmdTauschen is enabled only when exactly two boxes are checked, so this loop fills
        ' intPos(0) and intPos(1) in ascending index order.
        For intI = 0 To 5

            If Markiert(intI).Checked = True Then

                intPos(intKartenzeiger) = intI
                intKartenzeiger += 1
            End If

        Next
        ' The order of the pair does not matter: with intPosition = {4, 1}, checking cards 1 and 4
        ' gives intPos = {1, 4}, and both tests pass.
        If (intPos(0) = intPosition(0) Or intPos(0) = intPosition(1)) And (intPos(1) = intPosition(0) Or intPos(1) = intPosition(1)) Then

            ZeichneKartenRichtig()
            SpieleSoundTada()
            LblInfo.ForeColor = Color.DarkGreen
            LblInfo.Text = "Richtig!" & vbCrLf & "Die Karten wurden erfolgreich getauscht."
        Else
            ' The error text is written after this loop, so any text set by count updates while
            ' the boxes are unchecked is overwritten.
            For intI = 0 To 5
                Markiert(intI).Checked = False
            Next
            SpieleSoundFehler()
            LblInfo.ForeColor = Color.DarkRed
            LblInfo.Text = "Die Auswahl ist falsch." & vbCrLf & "Versuch es noch einmal."
        End If
    End Sub

    Private Sub PictureBox0_Click(sender As Object, e As EventArgs) Handles PictureBox0.Click
        KartenAusWahl(0)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        KartenAusWahl(1)
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        KartenAusWahl(2)
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        KartenAusWahl(3)
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        KartenAusWahl(4)
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        KartenAusWahl(5)
    End Sub

    ''' <summary>
    ''' Lets a click on the card picture toggle the same selection as its box, then recounts.
    ''' </summary>
    Private Sub KartenAusWahl(intPos As Integer)
        'Anklicken der Kartenrückseiten
        If Markiert(intPos).Checked = True Then
            Markiert(intPos).Checked = False
        Else
            Markiert(intPos).Checked = True
        End If
        ZaehleKarten() 'Kartenzähler aufrufen
    End Sub

    Private Sub ZaehleKarten()
        'Alle angeklickten Karten zählen
        Dim intI As Integer
        Dim intKartenZaehler As Integer = 0

        For intI = 0 To 5
            If Markiert(intI).Checked Then
                intKartenZaehler += 1
            End If
        Next
        'Prüft ob zwei Karten augewählt wurden
        CmdTauschen.Enabled = False
        Dim strKartenZahl As String = "Du hast " & intKartenZaehler & " Karte(n) zum Tausch gewählt."
        Select Case intKartenZaehler
            Case 0
                LblInfo.Text = "Wähle die Karten, die Du tauschen möchtest"
            Case 1
                LblInfo.Text = strKartenZahl & vbCrLf & "Wähle eine weitere Karte."
            Case 2
                LblInfo.Text = strKartenZahl & vbCrLf & "Klicke auf > Karten tauschen <."
                CmdTauschen.Enabled = True
            Case Else
                LblInfo.Text = strKartenZahl & vbCrLf & "Nur die Auswahl von 2 Karten ist korrekt."
        End Select

    End Sub

    Private Sub MnuInfo_Allgemein_Click(sender As Object, e As EventArgs) Handles MnuInfo_Allgemein.Click
        ' ShowDialog keeps the about window modal, so the game form is blocked until it closes.
        FrmAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each box change recounts all six boxes instead of keeping a running total, so toggles from
    ''' the card pictures and the boxes stay consistent.
    ''' </summary>
    Private Sub CheckBox0_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox0.CheckedChanged
        ZaehleKarten()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ZaehleKarten()
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        ZaehleKarten()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        ZaehleKarten()
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        ZaehleKarten()
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        ZaehleKarten()
    End Sub

    Private Sub MnuInfo_Anleitung_Click(sender As Object, e As EventArgs) Handles MnuInfo_Anleitung.Click
        ZeigeSpielAnleitung()
    End Sub
End Class
