''' <summary>
''' Runs a word-guessing game on a Windows form: the player picks a difficulty, starts a round, and
''' guesses letters with A–Z buttons, while points, failed attempts and the round number are shown
''' in labels. Form1_Load sets captions, prepares the control arrays and the board, then loads the
''' term data. StarteDasSpiel resets the scores and runs when the form loads or when the button
''' reads "&amp;Neues Spiel". GrundEinstellung clears the board before each round. CmdBegriff_Click
''' and the letter handlers use the shared counters intFehlversuche, intSpielrunde and
''' intPunkteAktuell, and these are read again by ErmittleDenBegriff and SucheBuchstabe.
''' </summary>
Public Class Form1

    '   ##################################
    '   # HIER BEGINNT DAS HAUPTMODUL    #
    '   ##################################

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CmdEnde.Text = "B&eenden"
        CmdBegriff.Text = "Erster &Begriff"
        RadioButton1.Text = "leicht"
        RadioButton2.Text = "normal"
        RadioButton3.Text = "schwer"
        GroupBox1.Text = "Zu ratender Begriff"
        GroupBox2.Text = "Eingabehilfe"
        GroupBox3.Text = "Optionen"
        LblInfo.Text = "Wähle eine Spieloption." & vbCrLf & "Klicke danach auf die Schaltfäche > Erster Begriff <."
        TxtBegriff.Text = ""
        Me.Text = "Begriffe raten"
        LblInfoPunkt.Text = ""
        Me.Text = "Begriffe raten"
        intAllePunkte = 200
        intPunkteAktuell = 0
        intFehlversuche = 0
        intSpielrunde = 0
        LbLAlle.Text = CStr(intAllePunkte)
        LblAktuell.Text = "0"
        LblEnde.Text = "0"

        ' IniArrays runs before GrundEinstellung because GrundEinstellung indexes TextFelder and
        ' Tastatur directly, so swapping these calls would touch the arrays before they are set
        ' up.
        IniArrays()
        GrundEinstellung()
        StarteDasSpiel()

        ' Datenquelle auslesen und in das Array schreiben..
        LeseDatenAlternative()

        ' With KeyPreview on, the form's KeyDown handler also sees keys pressed while a child
        ' control has focus, which is what makes F1 work everywhere.
        Me.KeyPreview = True

    End Sub

    ''' <summary>
    ''' Puts a new game back to 200 total points, zero current points, zero misses and round 0. Both
    ''' the term display and the input group are disabled, so no letters can be entered before a
    ''' round begins.
    ''' </summary>
    Private Sub StarteDasSpiel()
        intAllePunkte = 200
        intPunkteAktuell = 0
        intFehlversuche = 0
        intSpielrunde = 0
        LbLAlle.Text = CStr(intAllePunkte)
        LblAktuell.Text = "0"
        LblEnde.Text = "0"
        TxtBegriff.Text = ""

        GroupBox1.Enabled = False
        GroupBox2.Enabled = False
    End Sub

    ''' <summary>
    ''' Prepares the board for a round: 15 yellow, empty, read-only letter fields (indexes 0 to 14)
    ''' and 26 enabled letter buttons (0 to 25), one for each letter from A to Z.
    ''' </summary>
    Private Sub GrundEinstellung()
        Dim intPos As Integer

        For intPos = 0 To 14
            TextFelder(intPos).Visible = True
            TextFelder(intPos).Enabled = False
            TextFelder(intPos).Text = ""
            TextFelder(intPos).BackColor = Color.Yellow
        Next intPos

        For intPos = 0 To 25
            Tastatur(intPos).Enabled = True
        Next intPos
    End Sub

    '   ##################################
    '   # HIER BEGINNT DIE SPIELKOMMANDOS#
    '   ##################################

    Private Sub CmdBegriff_Click(sender As Object, e As EventArgs) Handles CmdBegriff.Click

        ' Scores are reset only when the caption is exactly "&Neues Spiel". In every other case
        ' the scores carry over and only the round counter advances.
        If CmdBegriff.Text = "&Neues Spiel" Then
            CmdBegriff.Text = "Nächster &Begriff"
            StarteDasSpiel()
        End If

        GrundEinstellung()
        ' The options group is locked during a round, so the difficulty cannot change while a term
        ' is being guessed.
        GroupBox3.Enabled = False
        intFehlversuche = 0
        ' The miss count is zeroed before the picture is chosen, so each round starts with
        ' Bilder(0). Later misses presumably index higher images.
        Pic0.Image = Bilder(intFehlversuche).Image

        ' For example, with intSpielrunde at 0 after StarteDasSpiel, the first click sets it to 1
        ' and LblEnde shows "1".
        intSpielrunde = intSpielrunde + 1
        LblEnde.Text = intSpielrunde.ToString

        ErmittleDenBegriff()

    End Sub

    Private Sub CmdA_Click(sender As Object, e As EventArgs) Handles CmdA.Click
        ' The button is disabled before the search, so the same letter cannot be submitted twice
        ' in a round. GrundEinstellung re-enables the Tastatur buttons at the start of the next
        ' round. Every letter handler below follows this same pattern.
        CmdA.Enabled = False
        SucheBuchstabe("A")
    End Sub

    Private Sub CmdB_Click(sender As Object, e As EventArgs) Handles CmdB.Click
        CmdB.Enabled = False
        SucheBuchstabe("B")
    End Sub

    Private Sub CmdC_Click(sender As Object, e As EventArgs) Handles CmdC.Click
        CmdC.Enabled = False
        SucheBuchstabe("C")
    End Sub

    Private Sub CmdD_Click(sender As Object, e As EventArgs) Handles CmdD.Click
        CmdD.Enabled = False
        SucheBuchstabe("D")
    End Sub

    Private Sub CmdE_Click(sender As Object, e As EventArgs) Handles CmdE.Click
        CmdE.Enabled = False
        SucheBuchstabe("E")
    End Sub

    Private Sub CmdF_Click(sender As Object, e As EventArgs) Handles CmdF.Click
        CmdF.Enabled = False
        SucheBuchstabe("F")
    End Sub

    Private Sub CmdG_Click(sender As Object, e As EventArgs) Handles CmdG.Click
        CmdG.Enabled = False
        SucheBuchstabe("G")
    End Sub

    Private Sub CmdH_Click(sender As Object, e As EventArgs) Handles CmdH.Click
        CmdH.Enabled = False
        SucheBuchstabe("H")
    End Sub

    Private Sub CmdI_Click(sender As Object, e As EventArgs) Handles CmdI.Click
        CmdI.Enabled = False
        SucheBuchstabe("I")
    End Sub

    Private Sub CmdJ_Click(sender As Object, e As EventArgs) Handles CmdJ.Click
        CmdJ.Enabled = False
        SucheBuchstabe("J")
    End Sub

    Private Sub CmdK_Click(sender As Object, e As EventArgs) Handles CmdK.Click
        CmdK.Enabled = False
        SucheBuchstabe("K")
    End Sub

    Private Sub CmdL_Click(sender As Object, e As EventArgs) Handles CmdL.Click
        CmdL.Enabled = False
        SucheBuchstabe("L")
    End Sub

    Private Sub CmdM_Click(sender As Object, e As EventArgs) Handles CmdM.Click
        CmdM.Enabled = False
        SucheBuchstabe("M")
    End Sub

    Private Sub CmdN_Click(sender As Object, e As EventArgs) Handles CmdN.Click
        CmdN.Enabled = False
        SucheBuchstabe("N")
    End Sub

    Private Sub CmdO_Click(sender As Object, e As EventArgs) Handles CmdO.Click
        CmdO.Enabled = False
        SucheBuchstabe("O")
    End Sub

    Private Sub CmdP_Click(sender As Object, e As EventArgs) Handles CmdP.Click
        CmdP.Enabled = False
        SucheBuchstabe("P")
    End Sub

    Private Sub CmdQ_Click(sender As Object, e As EventArgs) Handles CmdQ.Click
        CmdQ.Enabled = False
        SucheBuchstabe("Q")
    End Sub

    Private Sub CmdR_Click(sender As Object, e As EventArgs) Handles CmdR.Click
        CmdR.Enabled = False
        SucheBuchstabe("R")
    End Sub

    Private Sub CmdS_Click(sender As Object, e As EventArgs) Handles CmdS.Click
        CmdS.Enabled = False
        SucheBuchstabe("S")
    End Sub

    Private Sub CmdT_Click(sender As Object, e As EventArgs) Handles CmdT.Click
        CmdT.Enabled = False
        SucheBuchstabe("T")
    End Sub

    Private Sub CmdU_Click(sender As Object, e As EventArgs) Handles CmdU.Click
        CmdU.Enabled = False
        SucheBuchstabe("U")
    End Sub

    Private Sub CmdV_Click(sender As Object, e As EventArgs) Handles CmdV.Click
        CmdV.Enabled = False
        SucheBuchstabe("V")
    End Sub

    Private Sub CmdW_Click(sender As Object, e As EventArgs) Handles CmdW.Click
        CmdW.Enabled = False
        SucheBuchstabe("W")
    End Sub

    Private Sub CmdX_Click(sender As Object, e As EventArgs) Handles CmdX.Click
        CmdX.Enabled = False
        SucheBuchstabe("X")
    End Sub

    Private Sub CmdY_Click(sender As Object, e As EventArgs) Handles CmdY.Click
        CmdY.Enabled = False
        SucheBuchstabe("Y")
    End Sub

    Private Sub CmdZ_Click(sender As Object, e As EventArgs) Handles CmdZ.Click
        CmdZ.Enabled = False
        SucheBuchstabe("Z")
    End Sub

    Private Sub MnuSpiel_neu_Click(sender As Object, e As EventArgs) Handles MnuSpiel_neu.Click
        Dim nMsg As String

        nMsg = "Übung 12: Programmcode erstellen.."
        MsgBox(nMsg)

    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        SpielBeenden()
    End Sub

    Private Sub SpielBeenden()
        Dim nMsg As String
        Dim nDisplayTitle As String
        Dim nAuswahlButtons As MessageBoxButtons
        Dim nDefaultButton As MessageBoxDefaultButton
        Dim nMStyle As MessageBoxIcon
        Dim nRv As DialogResult


        nMsg = "Bist du sicher," & vbCrLf & "dass du das Spiel beenden möchtest?"
        nDisplayTitle = "Spiel beenden"
        nAuswahlButtons = MessageBoxButtons.YesNo
        ' Button2 is "No", so pressing Enter on the dialog keeps the game open instead of closing
        ' it by accident.
        nDefaultButton = MessageBoxDefaultButton.Button2
        nMStyle = MessageBoxIcon.Question

        nRv = MessageBox.Show(nMsg, nDisplayTitle, nAuswahlButtons, nMStyle, nDefaultButton)

        ' Yes Button wurde betaetigt, das Spiel wird beendet..
        If nRv = DialogResult.Yes Then Me.Close()

        ' No Button wurde betaetigt, keine Aktion...

    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' These handlers do not check Checked, so they run both when their button is checked and
        ' when it is unchecked. intSpielstufe uses 1, 2 and 3 for leicht, normal and schwer.
        intSpielstufe = 1
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        intSpielstufe = 2
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        intSpielstufe = 3
    End Sub

    Private Sub MnuInfo_allgemei_Click(sender As Object, e As EventArgs) Handles MnuInfo_allgemei.Click
        FrmAbout.ShowDialog()
    End Sub

    Private Sub MnuSpiel_Ende_Click(sender As Object, e As EventArgs) Handles MnuSpiel_Ende.Click
        SpielBeenden()
    End Sub

    Private Sub MnuInfo_anleitung_Click(sender As Object, e As EventArgs) Handles MnuInfo_anleitung.Click
        ZeigeSpielAnleitung()
    End Sub

    Private Sub ZeigeSpielAnleitung()

        Dim strDatei As String, pi As ProcessStartInfo
        ' --------------------
        ' = Veränderbare Werte
        ' --------------------
        strDatei = "begrifferaten_2026.xps"
        ' --------------
        ' = Funktionsteil
        ' --------------

        Try

            pi = New ProcessStartInfo(strDatei)
            ' With shell execute, the operating system opens the file in whatever viewer is
            ' registered for its extension. The relative name is resolved against the current
            ' working directory.
            pi.UseShellExecute = True
            Process.Start(pi)

        Catch ex As Exception
            ' A missing file or a missing viewer is reported in a message box instead of ending
            ' the program.
            MessageBox.Show(ex.Message, "Begriffe raten", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Only F1 is handled here. Every other key passes through to the focused control.
        If e.KeyCode = Keys.F1 Then ZeigeSpielAnleitung()

    End Sub


    Private Sub MnuSound_an_Click(sender As Object, e As EventArgs) Handles MnuSound_an.Click
        SoundEinstellungen()
    End Sub

    Private Sub MnuSound_aus_Click(sender As Object, e As EventArgs) Handles MnuSound_aus.Click
        SoundEinstellungen()
    End Sub

    ''' <summary>
    ''' Both sound menu items call this same toggle, so clicking either one flips the state. For
    ''' example, if "an" is checked, either click sets "an" to unchecked and "aus" to checked. The
    ''' two items always stay opposite to each other.
    ''' </summary>
    Private Sub SoundEinstellungen()

        If MnuSound_an.Checked = True Then
            MnuSound_an.Checked = False
            MnuSound_aus.Checked = True

        Else

            MnuSound_an.Checked = True
            MnuSound_aus.Checked = False
        End If


    End Sub


End Class
