''' <summary>
''' Runs a nine-field number game on Form1 through two parallel lists, where field control i and
''' label i share index i. GeneriereZahlen writes a random order of 1 to 9 into Form1.ListBox1 as
''' the solution. ZahlenAnzeigen then shows it on the labels and blanks a chosen number of random
''' positions for the player. ProbeAllesRichtig compares the labels with that list. IniArray must
''' run first, because every other procedure indexes the lists. Colours encode each field's state:
''' yellow is locked, light blue is open, light green is selected and red is wrong.
''' </summary>
Module ModRechenSudoku

    Public Felder As New ArrayList()    'Für die neun Spielfelder (Zahlenfelder)
    Public Zahlen As New ArrayList()    'Für die neun Label-Texte in den Spielfeldern
    ''' <summary>
    ''' Parallel to Felder and Zahlen by index. True means locked; only ZahlenAnzeigen sets False,
    ''' and only for the blanked positions.
    ''' </summary>
    Public booGesperrt(8) As Boolean    'Für die Zustände jeder Zahl: Aktiv / Gesperrt
    Private intRandom As New Random
    Public intEinblenden As Integer = 0 'Zu Beginn des Spiels sind einige Felder sichtbar
    ''' <summary>
    ''' Index into Felder and Zahlen. The value -1 makes WechseleDieFarbe clear highlights without
    ''' marking any field.
    ''' </summary>
    Public intFeldAuswahl As Integer = -1   'Kein Zahlenfeld ist ausgewählt

    'Interne Rechen-Sudoku Prozeduren
    Public Sub IniArray()
        ' The order of these Add calls fixes the index mapping that every other procedure relies
        ' on.
        With Form1
            Felder.Add(.PictureBox0)    'Panel, in dem eine Zahl angezeigt wird
            Felder.Add(.PictureBox1)
            Felder.Add(.PictureBox2)
            Felder.Add(.PictureBox3)
            Felder.Add(.PictureBox4)
            Felder.Add(.PictureBox5)
            Felder.Add(.PictureBox6)
            Felder.Add(.PictureBox7)
            Felder.Add(.PictureBox8)
            Zahlen.Add(.Label0)         'Eine Zahl (Beschriftung des Labels)
            Zahlen.Add(.Label1)
            Zahlen.Add(.Label2)
            Zahlen.Add(.Label3)
            Zahlen.Add(.Label4)
            Zahlen.Add(.Label5)
            Zahlen.Add(.Label6)
            Zahlen.Add(.Label7)
            Zahlen.Add(.Label8)
        End With
    End Sub

    Public Sub Grundeinstellung()
        For i As Integer = 0 To 8
            ' Offsets each label 5 pixels inside its field so it sits on top of the panel.
            Zahlen(i).Left = Felder(i).Left + 5 'Label-Position erzeugen
            Zahlen(i).Top = Felder(i).Top + 5   'Label-Position erzeugen
            Felder(i).BackColor = Color.Yellow  'Zahlenfeld sperren
            Zahlen(i).Text = ""
            ' Matching the field's colour makes label and field look like one block.
            Zahlen(i).BackColor = Felder(i).BackColor
            booGesperrt(i) = True   'Zahl ist gesperrt
        Next
    End Sub

    Public Sub GeneriereZahlen()
        Dim intWert As Integer
        ' Has indices 0 to 9, so each drawn value 1 to 9 indexes it directly and index 0 stays
        ' unused.
        Dim booZahlSpeicherung(9) As Boolean
        For i As Integer = 1 To 9
            booZahlSpeicherung(i) = False   'Zahl ist noch nicht verwendet
        Next
        With Form1.ListBox1         'Kurzform
            .Items.Clear()
            Dim j As Integer = 0
            ' Repeated values are rejected, so the loop runs until nine distinct values are
            ' stored. The result is a permutation such as 4,9,1,7,2,8,3,6,5, and the number of
            ' draws varies.
            Do While j < 9
                intWert = intRandom.Next(1, 10) 'Daten erzeugen 1 bis 9
                If booZahlSpeicherung(intWert) = False Then
                    booZahlSpeicherung(intWert) = True  'Zahl gespeichert
                    .Items.Add(CStr(intWert))   'Temporär speichern
                    j = j + 1
                End If
            Loop
        End With
    End Sub

    Public Sub ZahlenAnzeigen()
        'Kurzformen:
        With Form1
            If .ListBox1.Items.Count = 0 Then Exit Sub
            Dim i As Integer
            For i = 0 To .ListBox1.Items.Count - 1
                Zahlen(i).Text = .ListBox1.Items(i)
            Next
            ' If no button is checked, intEinblenden keeps its previous value; at the start that
            ' is 0, so no field gets blanked.
            If .RadioButton1.Checked Then
                intEinblenden = 3
            ElseIf .RadioButton2.Checked Then
                intEinblenden = 4
            ElseIf .RadioButton3.Checked Then
                intEinblenden = 5
            ElseIf .RadioButton4.Checked Then
                intEinblenden = 6
            End If
            'Nun weiter mit den sichtbaren Zahlen:
        End With

        ' Slot 0 is unused; at most 6 draws fill slots 1 to 6.
        Dim intZufall(8) As Integer
        Dim booZahlVerwendet(8) As Boolean
        For i As Integer = 1 To intEinblenden
            intZufall(i) = intRandom.Next(0, 9)
            If booZahlVerwendet(intZufall(i)) Then
                ' Lowering the loop variable repeats the draw for the same slot when the position
                ' is already taken. For a count of 3, the draws 4, 4, 1, 7 mark positions 4, 1 and
                ' 7.
                i = i - 1
            Else
                booZahlVerwendet(intZufall(i)) = True
            End If
        Next
        For i As Integer = 0 To 8
            ' Marked positions are cleared, unlocked and shown light blue. All other positions
            ' keep their solution digit and stay locked and yellow.
            If booZahlVerwendet(i) Then
                Zahlen(i).Text = ""
                booGesperrt(i) = False
                Zahlen(i).BackColor = Color.LightBlue
                Felder(i).BackColor = Color.LightBlue
            Else
                Zahlen(i).BackColor = Color.Yellow
                Felder(i).BackColor = Color.Yellow
                booGesperrt(i) = True
            End If
        Next
    End Sub

    Public Sub WechseleDieFarbe()
        For i As Integer = 0 To 8
            ' Only one field should be green, so any earlier highlight is first returned to light
            ' blue.
            If Felder(i).BackColor = Color.LightGreen Then
                Felder(i).BackColor = Color.LightBlue
                Zahlen(i).BackColor = Color.LightBlue
            End If
        Next
        If intFeldAuswahl = -1 Then Exit Sub
        Felder(intFeldAuswahl).BackColor = Color.LightGreen
        Zahlen(intFeldAuswahl).BackColor = Color.LightGreen
    End Sub

    Public Sub AuswahlSperren()
        For i As Integer = 0 To 8
            ' Locks every field, so no position counts as open until ZahlenAnzeigen unlocks some
            ' again.
            booGesperrt(i) = True
        Next
    End Sub

    Public Sub ProbeSpielBeendet()
        Dim booAlleGefuellt As Boolean = True
        For i As Integer = 0 To 8
            ' A single empty label means the game is unfinished, and the check button stays as it
            ' is.
            If Zahlen(i).Text = "" Then booAlleGefuellt = False 'Frühzeitig beendet
        Next
        With Form1 'Form1 ist der Formularname aus der Projekteigenschaft
            If booAlleGefuellt Then
                .CmdRichtig.Enabled = True
                .MnuSpiel_Richtig.Enabled = True
                .LblInfo.ForeColor = Color.DarkGreen
                .LblInfo.Text = "Klicke auf > Alles richtig <."
            End If
        End With
    End Sub

    Public Sub ProbeAllesRichtig()
        Dim intFehler As Integer = 0
        Dim strWert As String
        With Form1
            For i As Integer = 0 To .ListBox1.Items.Count - 1
                strWert = .ListBox1.Items(i)
                ' Compares text, so a blank label counts as an error. Locked fields always match,
                ' since their text came from this list.
                If strWert <> Zahlen(i).Text Then 'Eingabewert mit Zahl und Labeltext vergleichen
                    Zahlen(i).BackColor = Color.Red 'vgl. LightCoral, Color.FromArgb(255, 128, 128)
                    Felder(i).BackColor = Color.Red
                    intFehler = intFehler + 1
                End If
            Next

            ' Only a result of zero errors enables a new game and disables the check; one error
            ' and several errors differ only in their messages.
            If intFehler = 0 Then
                'Spiel beendet, keine Fehler, gewonnen:
                .LblInfo.ForeColor = Color.DarkGreen
                .LblInfo.Text = "Alles korrekt ausgefüllt." & vbCrLf &
                                "Klicke auf >&Zahlen anzeigen< oder >B&eenden<."
                .CmdNeu.Enabled = True
                .MnuSpiel_Neu.Enabled = True
                .CmdRichtig.Enabled = False
                .MnuSpiel_Richtig.Enabled = False
                MessageBox.Show("Gratulation: " & vbCrLf &
                                "Alle Zahlen richtig eingetragen.",
                                "Rechen Sudoku",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)

            ElseIf intFehler = 1 Then
                ' Fehler aufgetreten:
                .LblInfo.ForeColor = Color.DarkRed
                .LblInfo.Text = "Es ist ein Fehler aufgetreten." & vbCrLf &
                                "Der fehlerhafte Eintrag ist rot markiert."
                MessageBox.Show("Fehler: " & vbCrLf &
                                "Du hast eine Zahl falsch eingetragen.",
                                "Rechen Sudoku",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
            Else
                ' Fehler aufgetreten:
                .LblInfo.ForeColor = Color.DarkRed
                .LblInfo.Text = "Es sind Fehler aufgetreten." & vbCrLf &
                                "Die fehlerhaften Einträge sind rot markiert."
                MessageBox.Show("Fehler: " & vbCrLf &
                                "Du hast Zahlen falsch eingetragen.",
                                "Rechen Sudoku",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Error)
            End If
        End With
    End Sub

End Module
