''' <summary>
''' Runs the main window of the patience game "Caret". On load it sets the captions, initialises the
''' playing field and the card data, and hides every card until a game is started. The button and
''' the menu both start a game through StarteDasSpiel. Each of the 21 picture boxes, PictureBox0 to
''' PictureBox20, is tied to the same position in booGesperrt and LstOffen. A click passes the
''' stored value and that index to KarteAblegen unless the slot is blocked. Further entry points are
''' the talon click, the about box and the PDF instructions, which open from the menu, the button or
''' F1.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ampersand in a button text marks the mnemonic letter, so Alt+N starts a new game and
        ' Alt+E ends it.
        CmdNeu.Text = "&Neues Spiel"
        CmdAnleitung.Text = "Spielanleitung"
        CmdEnde.Text = "Spiel b&eenden"
        Me.Text = "Patience Caret"
        Label1.Text = "Talon"
        LblInfo.ForeColor = Drawing.Color.DarkGreen


        ' With KeyPreview on, the form receives KeyDown before the focused control does, which
        ' lets F1 open the instructions whatever control has focus.
        KeyPreview = True


        'Spielfeld initialisieren
        IniSpielfeld()

        'Dem Datenarrays die Kartenwerte zuweisen
        KartenZuweisung()

        'Infolabel initialisieren und ausgeben
        LblInfo.ForeColor = Drawing.Color.DarkGreen
        LblInfo.Text = "Klicke auf > Neues Spiel <"

        'Anzeige der Anzahl Karten im Talon auf 0 und Kartenbilder unsichtbar
        LblImTalon.Text = "0"
        ' Cards stay hidden until a game is started, so nothing clickable is shown before a deal.
        AlleKartenAusblenden()

    End Sub


    Private Sub CmdNeu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdNeu.Click

        'Eine neue Runde kann beginnen.
        StarteDasSpiel()

    End Sub


    ''' <summary>
    ''' Shared by CmdNeu and MnuSpiel_Neu, so a new round starts the same way from either. The
    ''' counter is reset and the talon shown first, then the cards are drawn, and the field is
    ''' painted only after the draw so that the picture reflects the new deal.
    ''' </summary>
    Private Sub StarteDasSpiel()

        'Anzahl Stapel Restkarten zu Beginn: Null
        intStapelLeer = 0
        'Der Talon ist wieder gefüllt
        PicTalon.Visible = True

        'Kartenstapel mischen, Indizes auf Arrays setzen
        AlleKartenZiehen()

        'Das Spielfeld zeichnen
        ZeichneDasSpielfeld()

        ' The prompt is rewritten at every start, replacing whatever message the previous round
        ' left in LblInfo.
        LblInfo.ForeColor = Drawing.Color.DarkGreen
        LblInfo.Text = "Klicke auf die Karte, die Du ablegen möchstest," & vbCrLf & "oder klicke auf den Talon."

    End Sub


    Private Sub CmdEnde_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The menu entry does the same as the CmdNeu button; both call StarteDasSpiel.
    ''' </summary>
    Private Sub MnuSpiel_Neu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuSpiel_Neu.Click

        'Neues Spiel
        StarteDasSpiel()

    End Sub

    ''' <summary>
    ''' Every picture box handler follows this pattern with its own index n: the blocked flag at n
    ''' is checked first, then item n of LstOffen is converted with CInt. Items.Item throws if
    ''' LstOffen holds fewer than n+1 items, and CInt throws if the item is not numeric. So a slot
    ''' must be blocked whenever it has no valid entry.
    ''' </summary>
    Private Sub PictureBox0_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox0.Click

        'Abbruch, wenn die Karte nicht weggelegt werden kann oder Ass handelt
        If booGesperrt(0) = True Then Exit Sub

        'Holen des zugehörigen Datenwertes aus der Liste
        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(0))

        'Den Index des klick-ereignisauslösenden Bildes mitgeben
        KarteAblegen(intWert, 0)

    End Sub

    ''' <summary>
    ''' Same pattern as PictureBox0_Click, using index 1.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox1.Click

        If booGesperrt(1) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(1))
        KarteAblegen(intWert, 1)

    End Sub

    Private Sub PictureBox2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox2.Click

        If booGesperrt(2) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(2))
        KarteAblegen(intWert, 2)

    End Sub

    Private Sub PictureBox3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox3.Click

        If booGesperrt(3) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(3))
        KarteAblegen(intWert, 3)

    End Sub

    Private Sub PictureBox4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox4.Click

        If booGesperrt(4) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(4))
        KarteAblegen(intWert, 4)

    End Sub

    Private Sub PictureBox5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox5.Click

        If booGesperrt(5) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(5))
        KarteAblegen(intWert, 5)

    End Sub

    Private Sub PictureBox6_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox6.Click

        If booGesperrt(6) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(6))
        KarteAblegen(intWert, 6)

    End Sub

    Private Sub PictureBox7_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox7.Click

        If booGesperrt(7) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(7))
        KarteAblegen(intWert, 7)

    End Sub

    Private Sub PictureBox8_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox8.Click

        If booGesperrt(8) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(8))
        KarteAblegen(intWert, 8)

    End Sub

    Private Sub PictureBox9_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox9.Click

        If booGesperrt(9) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(9))
        KarteAblegen(intWert, 9)

    End Sub

    Private Sub PictureBox10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox10.Click

        If booGesperrt(10) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(10))
        KarteAblegen(intWert, 10)

    End Sub

    Private Sub PictureBox11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox11.Click

        If booGesperrt(11) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(11))
        KarteAblegen(intWert, 11)

    End Sub

    Private Sub PictureBox12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox12.Click

        If booGesperrt(12) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(12))
        KarteAblegen(intWert, 12)

    End Sub

    Private Sub PictureBox13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox13.Click

        If booGesperrt(13) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(13))
        KarteAblegen(intWert, 13)

    End Sub

    Private Sub PictureBox14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox14.Click

        If booGesperrt(14) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(14))
        KarteAblegen(intWert, 14)

    End Sub

    Private Sub PictureBox15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox15.Click

        If booGesperrt(15) = True Then Exit Sub
        ' This slot also returns when LstOffen has no items at all, before the indexed read.
        If LstOffen.Items.Count = 0 Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(15))
        KarteAblegen(intWert, 15)

    End Sub

    ''' <summary>
    ''' Same pattern as PictureBox0_Click, using index 16.
    ''' </summary>
    Private Sub PictureBox16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox16.Click

        If booGesperrt(16) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(16))
        KarteAblegen(intWert, 16)

    End Sub

    Private Sub PictureBox17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox17.Click

        If booGesperrt(17) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(17))
        KarteAblegen(intWert, 17)

    End Sub

    Private Sub PictureBox18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox18.Click

        If booGesperrt(18) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(18))
        KarteAblegen(intWert, 18)

    End Sub

    Private Sub PictureBox19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox19.Click

        If booGesperrt(19) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(19))
        KarteAblegen(intWert, 19)

    End Sub

    ''' <summary>
    ''' Index 20 is the last slot, so the picture boxes cover positions 0 to 20 of booGesperrt and
    ''' LstOffen.
    ''' </summary>
    Private Sub PictureBox20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox20.Click

        If booGesperrt(20) = True Then Exit Sub

        Dim intWert As Integer
        intWert = CInt(LstOffen.Items.Item(20))
        KarteAblegen(intWert, 20)

    End Sub

    ''' <summary>
    ''' A click on an empty talon does nothing, so NeueKarteAusTalon is only reached while LstTalon
    ''' holds at least one item.
    ''' </summary>
    Private Sub PicTalon_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PicTalon.Click

        'Wenn der Stapel leer ist, abbrechen
        If LstTalon.Items.Count = 0 Then Exit Sub

        'wenn nicht leer, starte die Karten-im-Talon-Prozedur
        NeueKarteAusTalon()

    End Sub


    Private Sub MnuInfo_Allgemein_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuInfo_Allgemein.Click

        'Zeige ein Info-Fenster an
        ZeigeAbout()

    End Sub

    ''' <summary>
    ''' ShowDialog opens the about form modally, and the game window takes no input until it is
    ''' closed.
    ''' </summary>
    Private Sub ZeigeAbout()

        FrmAbout.ShowDialog()

    End Sub


    Private Sub MnuInfo_Anleitung_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MnuInfo_Anleitung.Click
        ZeigeSpielanleitung()
    End Sub

    ''' <summary>
    ''' Reached from the menu, the button and F1, so all three behave the same way.
    ''' </summary>
    Private Sub ZeigeSpielanleitung()
        'Die Spielanleitung als pdf öffnen

        Dim pdfPfad As String = "caret_2026.pdf"

        Try
            ' UseShellExecute must be True so that the shell opens the PDF with its associated
            ' program instead of trying to run it as an executable. On .NET Core and later it
            ' defaults to False.
            Dim psi As New ProcessStartInfo(pdfPfad) With {
                .UseShellExecute = True
            }
            Process.Start(psi)
        Catch ex As Exception
            ' Any failure, such as a missing file or no program registered for PDFs, is only shown
            ' as a message box, and the game keeps running.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub CmdAnleitung_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdAnleitung.Click
        ZeigeSpielanleitung()
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        ' Only F1 is handled here; every other key passes through to the controls.
        If e.KeyCode = Keys.F1 Then
            ZeigeSpielanleitung()
        End If

    End Sub


End Class
