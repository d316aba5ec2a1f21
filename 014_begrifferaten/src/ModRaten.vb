Option Explicit On
''' <summary>
''' Shared game state for the form. The lists are filled once by IniArrays, and all other routines
''' reach controls by their index in these lists.
''' </summary>
Module ModRaten
    Public booStart As Boolean
    Public TextFelder As New ArrayList
    Public Bilder As New ArrayList
    Public Tastatur As New ArrayList
    ''' <summary>
    ''' Levels 1 and 2 reveal hint letters at the start of a round, and level 3 reveals none and
    ''' counts misses differently in PunkteBerechnen.
    ''' </summary>
    Public intSpielstufe As Integer = 2
    Public intAllePunkte As Integer = 200
    Public intPunkteAktuell As Integer = 0
    ''' <summary>
    ''' Also the index into Bilder for the gallows picture, so it must stay between 0 and 15. A
    ''' value of 14 or more ends the round.
    ''' </summary>
    Public intFehlversuche As Integer = 0
    Public intSpielrunde As Integer = 0
    Public intAnzahlBuchstaben As Integer = 0
    Public booPunkteAbzug As Boolean = False
    ''' <summary>
    ''' Set while hints are revealed if the term contains S, so that BuchstabenAnzeigen can disable
    ''' the S key.
    ''' </summary>
    Private booS As Boolean = False
    '************************************************************************************
    Public Sub IniArrays()
        '************************************************************************************
        'In dieser SUB füllen wir die Array mit Inhalt
        With Form1
            ' Order matters because list index equals character position in the term. With 15
            ' fields, a term may have at most 15 characters.
            TextFelder.Add(.Txt0)
            TextFelder.Add(.Txt1)
            TextFelder.Add(.Txt2)
            TextFelder.Add(.Txt3)
            TextFelder.Add(.Txt4)
            TextFelder.Add(.Txt5)
            TextFelder.Add(.Txt6)
            TextFelder.Add(.Txt7)
            TextFelder.Add(.Txt8)
            TextFelder.Add(.Txt9)
            TextFelder.Add(.Txt10)
            TextFelder.Add(.Txt11)
            TextFelder.Add(.Txt12)
            TextFelder.Add(.Txt13)
            TextFelder.Add(.Txt14)
            ' Keys must stay in A to Z order and number exactly 26, since every loop over Tastatur
            ' runs from 0 to 25.
            Tastatur.Add(.CmdA)
            Tastatur.Add(.CmdB)
            Tastatur.Add(.CmdC)
            Tastatur.Add(.CmdD)
            Tastatur.Add(.CmdE)
            Tastatur.Add(.CmdF)
            Tastatur.Add(.CmdG)
            Tastatur.Add(.CmdH)
            Tastatur.Add(.CmdI)
            Tastatur.Add(.CmdJ)
            Tastatur.Add(.CmdK)
            Tastatur.Add(.CmdL)
            Tastatur.Add(.CmdM)
            Tastatur.Add(.CmdN)
            Tastatur.Add(.CmdO)
            Tastatur.Add(.CmdP)
            Tastatur.Add(.CmdQ)
            Tastatur.Add(.CmdR)
            Tastatur.Add(.CmdS)
            Tastatur.Add(.CmdT)
            Tastatur.Add(.CmdU)
            Tastatur.Add(.CmdV)
            Tastatur.Add(.CmdW)
            Tastatur.Add(.CmdX)
            Tastatur.Add(.CmdY)
            Tastatur.Add(.CmdZ)
        End With
        '16 Bilder
        With FrmHangMan
            ' Bilder(n) is the picture for n misses. It is shown by copying its image into Pic0.
            Bilder.Add(.Pic0)
            Bilder.Add(.Pic1)
            Bilder.Add(.Pic2)
            Bilder.Add(.Pic3)
            Bilder.Add(.Pic4)
            Bilder.Add(.Pic5)
            Bilder.Add(.Pic6)
            Bilder.Add(.Pic7)
            Bilder.Add(.Pic8)
            Bilder.Add(.Pic9)
            Bilder.Add(.Pic10)
            Bilder.Add(.Pic11)
            Bilder.Add(.Pic12)
            Bilder.Add(.Pic13)
            Bilder.Add(.Pic14)
            Bilder.Add(.Pic15)
        End With
    End Sub
    '************************************************************************************
    Public Sub ErmittleDenBegriff()
        '************************************************************************************
        'In der diesen Routine wird der zu erratende Begriff ermittelt und angezeigt
        'Zudem werden die übrigen Boxen geleert und freigeben, je nachdem welche Spielstufe gespielt wird
        Dim x As Integer
        Dim strGeraten As String 'Der zu erratende Begriff
        Dim intMaxBegriffe As Integer  'Maximale Anzahl Begriffe
        Dim rndZufall As New Random 'Den zufälligen Begriff kreieren (in der Klasse Random !)
        With Form1
            'Max Eintrag
            intMaxBegriffe = .LstAlle.Items.Count
            'Eine Zufällige Zahl ermitteln
            x = rndZufall.Next(0, intMaxBegriffe)
            'Damit den Text ermitteln
            strGeraten = .LstAlle.Items(x)
            'Text in den TextBox AUSGEBEN
            .TxtBegriff.Text = strGeraten
            'Anzahl Buchstaben ermitteln, incl. Leerschläge
            intAnzahlBuchstaben = Len(.TxtBegriff.Text)
            'Alle Buchstaben unsichtbar machen
            For x = 0 To 14
                ' Fields are cleared as well as hidden because ProbeSpielrundenEnde counts every
                ' non-empty field as guessed.
                TextFelder(x).Visible = False
                TextFelder(x).Text = ""
            Next x
            '26 Tasten aktivieren
            For x = 0 To 25
                Tastatur(x).Enabled = True
                Tastatur(x).Visible = True
            Next x
            'Nun die Buchstabenfelder anzeigen wie viele Felder für den Bgriff benötigt werden.
            For x = 0 To intAnzahlBuchstaben - 1
                ' Spaces get a field too, because the length includes them.
                TextFelder(x).Visible = True
            Next x
            'Nun die GrouPBox1 aktivieren und die Infojobox
            .GroupBox2.Enabled = True
            .GroupBox1.Enabled = True
            .CmdBegriff.Text = "Nächster &Begriff"
            ' Stays disabled until the round is won or lost, and those routines enable it again.
            .CmdBegriff.Enabled = False
            .LblInfo.Text = "Der zu erratende Begriff hat " & intAnzahlBuchstaben &
            " Buchstaben." & vbCrLf & "Nutze die Eingabehilfe um die Buchstaben zu wählen."
        End With   '.....TEXTBOX ist mit einer alphanumerischen Eingabe befüllt
        ' This must run after the fields are cleared and the keys are enabled, because it fills
        ' hint fields and disables their keys.
        BuchstabenAnzeigen()
    End Sub
    '**************************************************************************************
    Public Sub SucheBuchstabe(ByVal strAusWahl As String)
        '**************************************************************************************
        Dim strBegriff As String
        Dim intPositionInitialX As Integer
        Dim intNaechstesVorkommen As Integer
        Dim intGefunden As Integer
        Dim strDuBekommst As String
        intPositionInitialX = 0
        intNaechstesVorkommen = 0
        intGefunden = 0
        'Wenn der Buchstabe gefunden wird
        'Die Ramdom-Zahl -1 ist ist der Buchstabe, sonst gleich Null
        'Was folgt, ist eine Zahl der Position. Text(0) - Text(14)
        With Form1
            .LblInfoPunkt.Text = "" 'Ausgabe in eine Lable aber NICHT von Fehlern
            'Der Begriff enthält den Buchstaben
            strBegriff = .TxtBegriff.Text
            ' Each hit restarts the search one past the hit, so every occurrence is found. For
            ' example, "A" in "ANANAS" hits 0, 2 and 4, then -1, which gives intGefunden = 3. The
            ' match is case-sensitive.
            Do
                'Wir prüfen den Buchstaben ab Position 0 bis der Buchstaben GEFUNDEN ist.
                intPositionInitialX = strBegriff.IndexOf(strAusWahl, intNaechstesVorkommen)
                'intNaechstesVorkommen wird hier zum Position1 also begrintPositionInitialX+1
                intNaechstesVorkommen = intPositionInitialX + 1
                'Wenn der Buchstabe NICHT mehr vorkommt.
                If intPositionInitialX = -1 Then
                    Exit Do 'Wenn er nicht vorkommt, ist die Initial-Position = NEXT Vorkommen
                End If
                'Der gefundene Buchstabe in seine definierten Box einsetzen
                TextFelder(intPositionInitialX).Text = strAusWahl
                intGefunden = intGefunden + 1  'Wenn der Buchstabe = EINMAL oder MEHRMALS vorhanden
                'Da das Zeichen "S" beide Diphthonge beinhaltet, wird hier eine Schnitzjogd durchgeführt
                If strAusWahl = "S" Then
                    ' The flag is only set here and is reset by BuchstabenAnzeigen.
                    booS = True
                End If
            Loop 'Nächste Versuch mit einem anderen Buchstaben
            'Beim Start keine Punkte berechnen
            If booStart = True Then Exit Sub
            'Label Befüllen
            If intGefunden = 0 Then
                ' This is reached only outside hint reveal, because booStart exits earlier. Hints
                ' neither score nor count as misses.
                strDuBekommst = "Der Buchstabe " & strAusWahl & " ist nicht enthalten."
                ' PunkteBerechnen reads this flag and then resets it.
                booPunkteAbzug = True
            Else
                strDuBekommst = "Der Buchstabe " & strAusWahl & " ist " & intGefunden &
                "-mal enthalten."
                booPunkteAbzug = False
            End If
            .LblInfo.Text = strDuBekommst
        End With
        'Da wir den Buchstaben gefunden haben, Punkte berechnen
        PunkteBerechnen()
        'Probe, ob ich die Spielrunde gewonnen habe, weil wir alle Buchstaben in der RICHTIGEN Position sind
        ProbeSpielrundenEnde()
    End Sub
    '**************************************************************************************
    Public Sub ProbeSpielrundenEnde()
        '**************************************************************************************
        Dim intTemp As Integer
        Dim intAnzahlBefüllt As Integer
        With Form1
            'Anzahl Buchstaben im Begriff
            Dim intMaxStellen As Integer = Len(.TxtBegriff.Text)
            'Nubesch zähle jetzt, wie viele der Buchsatbenfelder befüllt sind.
            For intTemp = 0 To intMaxStellen
                ' The loop runs one past the last character. For a 15-character term the extra
                ' index lies outside the list, and the Catch absorbs that. Fields beyond the term
                ' were cleared, so they add nothing.
                Try
                    If TextFelder(intTemp).Text <> "" Then
                        intAnzahlBefüllt = intAnzahlBefüllt + 1
                    End If
                Catch ex As Exception
                End Try
            Next intTemp
            'Jetzt überprüfen wir, ob ALLE Buchstaben erraten wurden und somit befüllt sind
            If intAnzahlBefüllt = Len(.TxtBegriff.Text) Then
                ' The round is won once the number of filled fields equals the term length, spaces
                ' included.
                SpielrundeIstBeendet()
            End If
        End With
    End Sub
    '***************************************************************************************
    Public Sub SpielrundeIstBeendet()
        '***************************************************************************************
        With Form1
            .CmdBegriff.Enabled = True
            .CmdBegriff.Text = "Nächster &Begriff"
            'Mitteilen, dass der Begriff gefunden wurde
            MessageBox.Show(Form1.TxtBegriff.Text & " ist der gesuchte Begriff.", "Begriffe raten", MessageBoxButtons.OK, MessageBoxIcon.Information)
            .LblInfo.Text = "Klicke auf > Nächter Begriff <."
            .LblInfoPunkt.Text = ""
            'Eingaben sperren
            Form1.GroupBox1.Enabled = False
            Form1.GroupBox2.Enabled = False
            'Punkte summieren
            intAllePunkte = intAllePunkte + CInt(.LblAktuell.Text)
            .LbLAlle.Text = intAllePunkte.ToString()
            'Punkte müssen auf Null gesetzt werden
            intPunkteAktuell = 0
            .LblAktuell.Text = intPunkteAktuell.ToString()
        End With
        ' The game-end check runs only after the round points have been added to the total.
        ProbeIstDasSpielBeendet()
    End Sub
    '***************************************************************************************
    Public Sub BuchstabenAnzeigen()
        '***************************************************************************************

        'Text ist sichtbar und Boxen je nach Spielstufe enabled/disabled
        Dim x As Integer
        Dim strLast, strFirst As String
        ' While this is True, SucheBuchstabe fills the fields without scoring or round checks.
        booStart = True    '<- auf Anfang gesetzt
        booS = False       'Den Buchstaben S auf False stellen
        With Form1
            'Die letzte und die ertse Stelle des Begriffes
            strLast = Right(.TxtBegriff.Text, 1)
            strFirst = Left(.TxtBegriff.Text, 1)
            'Buchstaben suchen --> Spielstufen
            Select Case intSpielstufe
                ' Level 1 reveals the last letter, the first letter and every S. Level 2 reveals
                ' only the first letter. Any other level reveals nothing.
                Case 1
                    ' Buchstaben1-3 suchen
                    SucheBuchstabe(strLast)
                    SucheBuchstabe(strFirst)
                    SucheBuchstabe("S")
                    '26 Tasten deaktivieren
                    For x = 0 To 25
                        If Tastatur(x).Text = strLast Then
                            Tastatur(x).Enabled = False
                        ElseIf Tastatur(x).Text = strFirst Then
                            Tastatur(x).Enabled = False
                        End If
                    Next x
                    ' The S key is disabled only when S actually occurs in the term.
                    If booS = True Then
                        For x = 0 To 25
                            If Tastatur(x).Text = "S" Then
                                Tastatur(x).Enabled = False
                            End If
                        Next x
                    End If
                Case 2
                    ' Nur Spielstufe 2 - also nur den ersten Buchstaben laden
                    ' Buchstaben 1 suchen
                    SucheBuchstabe(strFirst)
                    '26 Tasten deaktivieren
                    For x = 0 To 25
                        If Tastatur(x).Text = strFirst Then
                            Tastatur(x).Enabled = False
                        End If
                    Next x
            End Select 'Case
        End With
        ' Both flags are reset so that the player's own guesses score normally.
        booS = False   'Wir sind fertig und setzen die Variable auf False
        booStart = False
    End Sub
    '******************************************************************************************************
    Public Sub PunkteBerechnen()
        ' This local variable hides the module field of the same name, so the module field is not
        ' updated here.
        Dim intPunkteAktuell As Integer
        '***************************************************************************
        'Wir berechnen wie viele Punkte pro Mal abgezogen werden Spielstuffen abhängig
        With Form1
            'Aktueller Punktestand ie lesen
            intPunkteAktuell = CInt(.LblAktuell.Text)
            If booPunkteAbzug = True Then
                ' A miss costs 5 points. A hit gains 10 points however often the letter occurs.
                intPunkteAktuell = intPunkteAktuell - 5
                .LblInfoPunkt.ForeColor = Color.Red
                .LblInfoPunkt.Text = "Es werden 5 Punkte abgezogen."
                ' Levels 1 and 2 add one picture per miss. At level 3, values 0 to 5 rise by 1,
                ' 6 to 12 rise by 2, and above 12 become 14, which ends the round.
                Select Case intSpielstufe
                    Case 1, 2
                        intFehlversuche = intFehlversuche + 1
                    Case 3
                        Select Case intFehlversuche
                            Case 0 To 5 'Von 1 -5 abziehen
                                intFehlversuche = intFehlversuche + 1
                            Case 6 To 12
                                intFehlversuche = intFehlversuche + 2
                            Case Else
                                intFehlversuche = 14
                        End Select
                End Select
            Else
                intPunkteAktuell = intPunkteAktuell + 10
                .LblInfoPunkt.ForeColor = Color.DarkGreen
                .LblInfoPunkt.Text = "Es werden 10 Punkte addiert."
            End If
            ' The label holds the running round score that later routines read back.
            .LblAktuell.Text = CStr(intPunkteAktuell)
            'Das entsprende Bild bei jeder versehlten Antwort laden
            .Pic0.Image = Bilder(intFehlversuche).Image
        End With
        'Im nächsten Schritt prüfen ob der Spieler gestorben ist, oder nicht
        booPunkteAbzug = False
        ' This check must follow the update of intFehlversuche and the score label.
        ProbeIstDerSpielerTod()
    End Sub
    '**************************************************************************************
    Private Sub ProbeIstDasSpielBeendet()
        '**************************************************************************************
        If intSpielrunde >= 20 Then
            ' This runs only once intSpielrunde has reached 20.
            Form1.CmdBegriff.Text = "&Neues Spiel"
            Form1.CmdBegriff.Select()
            Form1.LblInfo.Text = "Das aktuelle Spiel ist beendet." & vbCrLf & "Klicke auf > Neues Spiel < oder > Beenden <."
            MessageBox.Show("Du hast 20 Begriffe geraten." & _
                            "Das Spiel ist beendet.", "Begriffe raten", MessageBoxButtons.OK,
                    MessageBoxIcon.Information)
        End If
    End Sub

    '**************************************************************************************
    Private Sub ProbeIstDerSpielerTod()
        '**************************************************************************************
        With Form1
            'Wenn die Variable der FehlerPunkte = 14, dann ist der Spieler praktisch TOD.
            'Die Punkte der Spielrunden zu den Spielpunkten zuzählen
            Dim intTot As Integer = Convert.ToInt32(.LblAktuell.Text)
            .Label4.Text = CStr(intFehlversuche)
            ' A value of 14 or more means the round is lost. The round points are still added to
            ' the total, and the round score is reset to 0.
            If intFehlversuche >= 14 Then
                'Punkte aufs Spielkonto
                .LblInfoPunkt.Text = ""
                'Die Punkte von Runde zu den Hauptpunkten zuzählen
                intAllePunkte = intAllePunkte + intTot
                .LblInfo.Text = "Diese Spielrunde ist beendet." & vbCrLf &
                    "Klicke auf > Nächster Befriff <."
                MessageBox.Show("Diese Spielrunde ist beendet." & vbCrLf &
                                "Die Anzahl der zulässigen Fehlversuche ist erreicht!" & vbCrLf &
                                Form1.TxtBegriff.Text & " wäre der Begriff gewesen.",
                                "Begiffe raten", MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
                .LbLAlle.Text = CStr(intAllePunkte)
                .LblAktuell.Text = "0"
                'Die Buchstabeneingabe sperren
                .GroupBox2.Enabled = False
                'Den Buttons eine Freigabe erteilen
                .CmdBegriff.Enabled = True
                .CmdBegriff.Select()
            End If
        End With
    End Sub

End Module
