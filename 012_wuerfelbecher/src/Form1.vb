''' <summary>
''' Runs a dice-cup game window in which a roll starts two timers: a fast one redraws the dice over
''' and over for a shaking effect, and a slow one ends the roll after one second with a final draw.
''' The eleven picture boxes are kept in a list in index order. Clicking box i moves a die between
''' slot i and slot i+5, and slots 1–5 count as the cup. The booGesperrt flag is raised when a roll
''' starts and cleared only when Timer2 finishes, so clicks during a roll are ignored.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Starts True so that die clicks are ignored until the first roll has finished.
    ''' </summary>
    Private booGesperrt As Boolean = True

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Hier wird die Liste zur Anzeige der Bilder erzeugt.
        'Jedes Bild muss einzeln der Liste hinzugefügt werden. 
        ZeichneWuerfel.Add(Pic0)
        ZeichneWuerfel.Add(Pic1)
        ZeichneWuerfel.Add(Pic2)
        ZeichneWuerfel.Add(Pic3)
        ZeichneWuerfel.Add(Pic4)
        ZeichneWuerfel.Add(Pic5)
        ZeichneWuerfel.Add(Pic6)
        ZeichneWuerfel.Add(Pic7)
        ZeichneWuerfel.Add(Pic8)
        ZeichneWuerfel.Add(Pic9)
        ZeichneWuerfel.Add(Pic10)

        'Hier wird die Liste erzeugt, die auf das übergeordnete Bildrepository zeigt.
        'Auch hier muss jeder Eintrag der Liste einzeln hinzugefügt werden.
        'Das Formular FrmWuerfel bildet alle Bild-Images der Würfelflächen ab.
        BildNr.Add(FrmWuerfel.Pic0)
        BildNr.Add(FrmWuerfel.Pic1)
        BildNr.Add(FrmWuerfel.Pic2)
        BildNr.Add(FrmWuerfel.Pic3)
        BildNr.Add(FrmWuerfel.Pic4)
        BildNr.Add(FrmWuerfel.Pic5)
        BildNr.Add(FrmWuerfel.Pic6)

        ' The ampersand marks the following letter as the Alt keyboard shortcut for the button.
        CmdWuerfeln.Text = "&Würfeln"
        CmdEnde.Text = "B&eenden"
        CmdNeu.Text = "&Neue Runde"
        ' There is no round to repeat until the first roll has completed, so this stays off until
        ' Timer2_Tick enables it.
        CmdNeu.Enabled = False

        LeereWuerfel()
        LblInfo.Text = "Klicke auf >Würfeln um zu beginnen."
        LstZahlen.Visible = True
    End Sub

    Private Sub CmdWuerfeln_Click(sender As Object, e As EventArgs) Handles CmdWuerfeln.Click
        LblInfo.Text = ""
        WeiterWuerfeln()
    End Sub

    Private Sub WeiterWuerfeln()
        booGesperrt = True
        ' A 30 ms tick redraws the dice about 33 times during the one-second roll.
        Timer1.Interval = 30
        Timer1.Start()
        Timer2.Interval = 1000
        Timer2.Start()
        ' Both buttons stay disabled until Timer2_Tick, so a second roll cannot start while the
        ' timers are still running.
        CmdWuerfeln.Enabled = False
        CmdNeu.Enabled = False
        SpieleSound()
    End Sub

    Private Sub DiesenWuerfelVerschieben(intAuswahl As Integer)

        ' This pairs slots i and i+5. For example, clicking Pic2 hides 2 and shows 7, and clicking
        ' Pic7 hides 7 and shows 2.
        If intAuswahl <= 5 Then
            ZeichneWuerfel(intAuswahl).Visible = False
            ZeichneWuerfel(intAuswahl + 5).Visible = True
        Else
            ZeichneWuerfel(intAuswahl).Visible = False
            ZeichneWuerfel(intAuswahl - 5).Visible = True
        End If

        Dim intF As Integer
        ' intZ becomes 1 if any slot from 1 to 5 is still visible, that is, if at least one die is
        ' still in the cup.
        Dim intZ As Integer = 0
        For intF = 1 To 5
            If ZeichneWuerfel(intF).Visible = True Then intZ = 1
        Next
        LblInfo.Text = ""
        If intZ = 0 Then
            CmdWuerfeln.Enabled = False
            LblInfo.Text = "Kein Würfel im Becher."
        Else
            CmdWuerfeln.Enabled = True
        End If

    End Sub


    Private Sub SpieleSound()
        ' Any failure to play the sound is ignored, so the roll proceeds silently.
        Try
            My.Computer.Audio.Play("RATTLE.WAV", AudioPlayMode.Background)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        NeuWuerfeln()
        WuerfelAnzeigen()
    End Sub

    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Timer1 is stopped before the final draw, so no later fast tick can replace the result
        ' shown here.
        Timer1.Stop()
        Timer2.Stop()
        NeuWuerfeln()
        WuerfelAnzeigen()
        CmdWuerfeln.Enabled = True
        CmdNeu.Enabled = True
        ' Clearing the flag only now lets the player move dice once the final values are on
        ' screen.
        booGesperrt = False
        ' Moving focus back to the roll button lets the keyboard start the next roll right away.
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

    Private Sub Pic7_Click(sender As Object, e As EventArgs) Handles Pic7.Click
        If booGesperrt = True Then Exit Sub
        DiesenWuerfelVerschieben(7)
    End Sub

    Private Sub Pic8_Click(sender As Object, e As EventArgs) Handles Pic8.Click
        If booGesperrt = True Then Exit Sub
        DiesenWuerfelVerschieben(8)
    End Sub

    Private Sub Pic9_Click(sender As Object, e As EventArgs) Handles Pic9.Click
        If booGesperrt = True Then Exit Sub
        DiesenWuerfelVerschieben(9)
    End Sub

    Private Sub Pic10_Click(sender As Object, e As EventArgs) Handles Pic10.Click
        If booGesperrt = True Then Exit Sub
        DiesenWuerfelVerschieben(10)
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        ' The dice are put back first, so the new round starts from the reset layout rather than
        ' continuing the current one.
        WuerfelZurueckLegen()
        WeiterWuerfeln()
    End Sub

End Class
