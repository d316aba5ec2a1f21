Public Class Form1
    ''' <summary>
    ''' True before the first roll and from the start of a roll until Timer2 fires; the picture
    ''' click handlers ignore clicks meanwhile.
    ''' </summary>
    Dim booGesperrt As Boolean = True

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Bildobjekte in einer Zeichenfläche zusammenfassen
        ZeichneWuerfel.Add(Pic0)
        ' DiesenWuerfelVerschieben indexes this list by die number, so Pic0 to Pic6 must keep
        ' positions 0 to 6: 1 to 3 are the cup, 4 to 6 the hold slots.
        ZeichneWuerfel.Add(Pic1)
        ZeichneWuerfel.Add(Pic2)
        ZeichneWuerfel.Add(Pic3)
        ZeichneWuerfel.Add(Pic4)
        ZeichneWuerfel.Add(Pic5)
        ZeichneWuerfel.Add(Pic6)
        'Bildnummern in liste packen
        BildNr.Add(FrmWuerfel.Pic0)
        BildNr.Add(FrmWuerfel.Pic1)
        BildNr.Add(FrmWuerfel.Pic2)
        BildNr.Add(FrmWuerfel.Pic3)
        BildNr.Add(FrmWuerfel.Pic4)
        BildNr.Add(FrmWuerfel.Pic5)
        BildNr.Add(FrmWuerfel.Pic6)
        CmdWuerfeln.Text = "&Würfeln"
        CmdEnde.Text = "B&eenden"
        CmdNeu.Text = "&Neue Runde"
        CmdNeu.Enabled = False
        LeereWuerfel()
        LblInfo.Text = "Klicke auf >Würfeln< um zu beginnen."
        LstZahlen.Visible = True
    End Sub

    Private Sub CmdWuerfeln_Click(sender As Object, e As EventArgs) Handles CmdWuerfeln.Click
        LblInfo.Text = "" ' löschen
        WeiterWuerfeln()
    End Sub

    Private Sub WeiterWuerfeln()
        ' Phase des Neuwürfeln beginnen
        booGesperrt = True
        ' Die Timer aktivieren
        Timer1.Interval = 30
        Timer1.Start()
        ' Timer1 rolls and redraws every 30 ms for the animation; Timer2 ends it after 1000 ms,
        ' about 33 ticks.
        Timer2.Interval = 1000
        Timer2.Start()
        ' Die anderen Schaltflächen sperren
        CmdWuerfeln.Enabled = False
        CmdNeu.Enabled = False
        'Hier ein Geräusch eingefügt, falls das einen nicht zu sehr stört
        SpieleSound()
    End Sub

    Private Sub DiesenWuerfelVerschieben(intAuswahl As Integer)
        'verschiebt die picboxen...
        If intAuswahl <= 3 Then
            ZeichneWuerfel(intAuswahl).Visible = False ' im Becher den gewünschten Würfel verstecken
            ZeichneWuerfel(intAuswahl + 3).Visible = True ' in die Box 1:3 verschieben
        Else
            ZeichneWuerfel(intAuswahl).Visible = False ' In der Box verstecken
            ZeichneWuerfel(intAuswahl - 3).Visible = True ' in den Becher verschieben
        End If
        ' Nachsehen, ob noch ein Würfel im Becher ist... 
        Dim intZaehler As Integer
        ' Starts at 0 on every call and stays 0 only if Pic1 to Pic3 are all hidden, which
        ' disables rolling.
        Dim intImBecher As Integer
        For intZaehler = 1 To 3 ' für alle Würfel im Becher
            If ZeichneWuerfel(intZaehler).Visible = True Then intImBecher = 1
        Next intZaehler
        LblInfo.Text = "" ' löschen
        If intImBecher = 0 Then ' Wenn keine Würfel im Becher, dann deaktivieren
            CmdWuerfeln.Enabled = False
            LblInfo.Text = "Kein Würfel im Becher."
        Else
            CmdWuerfeln.Enabled = True
        End If
    End Sub

    Private Sub SpieleSound()
        ' Background play returns at once; if the file cannot be played, the roll goes on without
        ' sound.
        Try
            My.Computer.Audio.Play("RATTLE.WAV", AudioPlayMode.Background)
        Catch ex As Exception
            Exit Sub ' Wenn die WAV Datei fehlt... 
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        NeuWuerfeln()
        WuerfelAnzeigen()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Timer aus
        Timer1.Stop()
        ' Both timers stop before the last roll, so no later Timer1 tick replaces the result
        ' shown.
        Timer2.Stop()
        ' Werte zuweisen
        NeuWuerfeln()
        WuerfelAnzeigen()
        ' Es können wieder Kommandos eingegeben werden
        CmdWuerfeln.Enabled = True
        CmdNeu.Enabled = True
        booGesperrt = False
        ' Fokus setzen auf Würfeln. Weil der Fokus ein Button enthält, wird
        ' dort TRUE definieren, dass der Button als Default-Button gilt. 
        ' Somit kann die Leertaste dieses Button einlösen und es wird
        ' beim Drücken der Leertaste eine neue Spielphase eröffnet.
        CmdWuerfeln.Select()
    End Sub

    Private Sub Pic1_Click(sender As Object, e As EventArgs) Handles Pic1.Click
        If booGesperrt = True Then Exit Sub
        DiesenWuerfelVerschieben(1)
    End Sub

    Private Sub Pic2_Click(sender As Object, e As EventArgs) Handles Pic2.Click
        If booGesperrt = True Then Exit Sub
        DiesenWuerfelVerschieben(2)
    End Sub

    Private Sub Pic3_Click(sender As Object, e As EventArgs) Handles Pic3.Click
        If booGesperrt = True Then Exit Sub
        DiesenWuerfelVerschieben(3)
    End Sub

    Private Sub Pic4_Click(sender As Object, e As EventArgs) Handles Pic4.Click
        If booGesperrt = True Then Exit Sub
        DiesenWuerfelVerschieben(4)
    End Sub

    Private Sub Pic5_Click(sender As Object, e As EventArgs) Handles Pic5.Click
        If booGesperrt = True Then Exit Sub
        DiesenWuerfelVerschieben(5)
    End Sub

    Private Sub Pic6_Click(sender As Object, e As EventArgs) Handles Pic6.Click
        If booGesperrt = True Then Exit Sub
        DiesenWuerfelVerschieben(6)
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        'Formular (Form1) schliessen
        Me.Close()
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        WuerfelZurueckLegen() ' alle Picboxen, welche Würfel anzeigen zurücklegen
        WeiterWuerfeln()
    End Sub

End Class
