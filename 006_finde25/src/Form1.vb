''' <summary>
''' Runs the Finde 25 board: Load fills the square and number lists once, and NeuesSpiel starts
''' level 1 with the target 25. A click on a square's picture or its label shows the square red with
''' its number and records its index in LstPositionen. The third index starts Timer2, whose tick
''' calls ProbeSummeBerechnen a second later. Timer1 ends the four-second preview, and no square
''' takes a click while either timer runs. CmdNeu restarts level 1, or starts level 2 when it shows
''' the level-2 caption.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CmdVorschau.Text = "&Vorschau"
        Me.Text = "Finde 25"
        ' Called only here, so the lists are filled once per form; NeuesSpiel, which CmdNeu calls
        ' again, does not refill them.
        IniArrays()                 'Quadrate und Zahlenfelder in die Listen
        NeuesSpiel()
    End Sub

    Private Sub NeuesSpiel()
        ' Spielstufe 1 mit der Summe 25 und ohne Fehlversuche
        intSpielstufe = 1
        intErgibtSumme = 25
        intVersuche = 0
        ' With this caption CmdNeu_Click takes the Else branch, so every click restarts level 1
        ' until the caption changes to the level-2 text.
        CmdNeu.Text = "&Neues Spiel"
        LblF.Text = "25"
        LblV.Text = "0"
        ZeichneSpielfeld()
        ErzeugeDieZahlen()
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        ' ProbeSummeBerechnen gibt der Schaltfläche nach Spielstufe 1 diesen Text.
        If CmdNeu.Text = "Spielstu&fe 2" Then
            intSpielstufe = 2
            ' Disabled so that a second click cannot start level 2 again.
            CmdNeu.Enabled = False
            ' Die nach Spielstufe 1 übrigen Klicks zählen nicht.
            LstPositionen.Items.Clear()
            StarteSpielrunde_2()
            LblInfo.Text = "Spielstufe 2: Das erste Quadrat von dreien" & vbCrLf &
                "legt jedes Mal eine neue Summe fest."
        Else
            NeuesSpiel()
        End If
    End Sub

    Private Sub CmdVorschau_Click(sender As Object, e As EventArgs) Handles CmdVorschau.Click
        ' Alle Zahlen ca. 4 Sekunden lang zeigen, Timer1 verdeckt sie wieder.
        CmdVorschau.Enabled = False
        For i = 0 To 23
            Anzeigen(i).Text = LstZahlen.Items(i)
        Next
        ' Timer1.Enabled stays True for these 4000 ms, and that is what makes Quadrat_Click ignore
        ' clicks during the preview.
        Timer1.Interval = 4000
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        For i = 0 To 23
            Anzeigen(i).Text = ""
        Next
    End Sub

    ''' <summary>
    ''' One handler serves all 48 controls. A control missing from one list gets -1 there, so
    ''' Math.Max keeps its index in the other list: a label at index 7 of Anzeigen gives Max(-1, 7)
    ''' = 7.
    ''' </summary>
    Private Sub Quadrat_Click(sender As Object, e As EventArgs) _
            Handles PictureBox0.Click, PictureBox1.Click, PictureBox2.Click, PictureBox3.Click,
                    PictureBox4.Click, PictureBox5.Click, PictureBox6.Click, PictureBox7.Click,
                    PictureBox8.Click, PictureBox9.Click, PictureBox10.Click, PictureBox11.Click,
                    PictureBox12.Click, PictureBox13.Click, PictureBox14.Click, PictureBox15.Click,
                    PictureBox16.Click, PictureBox17.Click, PictureBox18.Click, PictureBox19.Click,
                    PictureBox20.Click, PictureBox21.Click, PictureBox22.Click, PictureBox23.Click,
                    Label0.Click, Label1.Click, Label2.Click, Label3.Click, Label4.Click, Label5.Click,
                    Label6.Click, Label7.Click, Label8.Click, Label9.Click, Label10.Click, Label11.Click,
                    Label12.Click, Label13.Click, Label14.Click, Label15.Click, Label16.Click, Label17.Click,
                    Label18.Click, Label19.Click, Label20.Click, Label21.Click, Label22.Click, Label23.Click
        ' Ein Quadrat und seine Zahl haben in Spielfelder und Anzeigen denselben Index.
        Dim intFeld As Integer = Math.Max(Spielfelder.IndexOf(sender), Anzeigen.IndexOf(sender))
        ' Während der Vorschau und der Pause vor der Prüfung zählt kein Klick.
        If Timer1.Enabled Or Timer2.Enabled Or booBereitsGewaehlt(intFeld) Then Exit Sub
        CmdVorschau.Enabled = False
        ' Set before the number is shown, so a later click on this square or on its label leaves
        ' at the check above.
        booBereitsGewaehlt(intFeld) = True
        Spielfelder(intFeld).Image = FrmAbdeckung.PicRot.Image
        Anzeigen(intFeld).Text = LstZahlen.Items(intFeld)
        LstPositionen.Items.Add(CStr(intFeld))
        If intSpielstufe = 2 And LstPositionen.Items.Count = 1 Then NeueSummeZuweisen()
        ' Clicks are refused while Timer2 runs, so the list cannot grow past three before the
        ' check.
        If LstPositionen.Items.Count = 3 Then
            ' Die dritte Zahl bleibt eine Sekunde sichtbar, dann prüft Timer2.
            Timer2.Interval = 1000
            Timer2.Start()
        End If
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        ProbeSummeBerechnen()
    End Sub

    Private Sub MnuInfo_Allgemein_Click(sender As Object, e As EventArgs) Handles MnuInfo_Allgemein.Click
        FrmAbout.ShowDialog()
    End Sub

End Class
