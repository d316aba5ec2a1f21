' Sets up the sliding-puzzle window and routes its buttons, menu items, the F1 key and clicks on
' the tile pictures to a few shared routines. On load it fills AlleSteine with the tile controls
' and sets the button texts and tooltips. Starting a game, from the button or the menu, resets the
' move counter and clears the booGesperrt lock before the start positions are laid out. Tile
' clicks reach SchiebeDenSteinInPosition only while that lock is False. Ending asks for
' confirmation first, and the manual is a PDF opened from the program folder.
Option Strict On
Option Explicit On
Imports System.Media
Public Class Form1
    Private Tipp As New ToolTip

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            ZeigeSpielAnleitung()
        End If
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Tiles are added in the order Pic0 to Pic8, so each control's place in AlleSteine follows
        ' the number in its name when the list starts empty, e.g. Pic3 is added fourth.
        AlleSteine.Add(Pic0)
        AlleSteine.Add(Pic1)
        AlleSteine.Add(Pic2)
        AlleSteine.Add(Pic3)
        AlleSteine.Add(Pic4)
        AlleSteine.Add(Pic5)
        AlleSteine.Add(Pic6)
        AlleSteine.Add(Pic7)
        AlleSteine.Add(Pic8)

        'Alle Schaltflächen und Anzeigefelder leeren, aus dem Vorgängerprogramm könnten sie noch gefüllt  sein
        CmdBeenden.Text = "B&eenden"
        CmdNeuesSpiel.Text = "&Neues Spiel"
        LblInfo.Text = "Klicke auf >Neues Spiel<" & vbCrLf &
                "um das Spiel zu beginnen!"
        LblA.Text = "0"

        ' Values are milliseconds: a balloon appears after one second of hovering, stays for five
        ' seconds, and takes half a second to switch to a neighbouring control.
        Tipp.AutoPopDelay = 5000
        Tipp.InitialDelay = 1000
        Tipp.ReshowDelay = 500
        Tipp.IsBalloon = True
        Tipp.ShowAlways = False
        Tipp.SetToolTip(CmdBeenden, "Das Spiel beenden")
        Tipp.SetToolTip(CmdNeuesSpiel, "Das Schiebespiel beginnen")
        Tipp.SetToolTip(picAnleitung, "Klicken um die Spielanteitung im PDF-Format zu öffnen")
        Tipp.SetToolTip(LblA, "Anzahl der Schiebebewegungen")
    End Sub

    'Schaltflächen:

    Private Sub CmdNeuesSpiel_Click(sender As Object, _
                                    e As EventArgs) Handles CmdNeuesSpiel.Click
        StarteSpiel()
    End Sub
    ''' <summary>
    ''' Shared by the button and the menu so both start a game the same way. The counter and its
    ''' label are reset together so the display matches from the first move. Both start controls are
    ''' disabled before the positions are computed.
    ''' </summary>
    Private Sub StarteSpiel()
        intVersuche = 0 'Versuchszähler auf 0 setzen
        LblA.Text = "0"

        'Tastensperre aufheben
        booGesperrt = False

        'Schaltfläche sperren
        CmdNeuesSpiel.Enabled = False
        MnuSpielNeues.Enabled = False

        'Startposition der Steine berechnen
        LegePositionenFest()
    End Sub

    Private Sub CmdBeenden_Click(sender As Object, e As EventArgs) Handles CmdBeenden.Click
        BeendeDasSpiel()
    End Sub
    ''' <summary>
    ''' Asks before closing because ending a running game loses it.
    ''' </summary>
    Private Sub BeendeDasSpiel()
        Dim strMsg, strTitel As String
        Dim flgButtons As MessageBoxButtons
        Dim intDefault As MessageBoxDefaultButton
        Dim flgIcon As MessageBoxIcon
        Dim meldungsfenster As DialogResult

        'Warnung beim Spielverlust:
        strMsg = "Bist Du sicher," & vbCrLf &
                "dass Du das Spiel beenden möchtest?"
        strTitel = "Spiel beenden"
        flgButtons = MessageBoxButtons.YesNo
        ' Button2 is No, so pressing Enter keeps the game open instead of closing it.
        intDefault = MessageBoxDefaultButton.Button2
        flgIcon = MessageBoxIcon.Question

        'Akustisches Signal, fängt Fehlermeldung ab, wenn kein Audio-Output angeschlossen ist
        Try
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Question)
        Catch ex As Exception
        End Try

        meldungsfenster = MessageBox.Show(strMsg, strTitel, flgButtons, flgIcon, intDefault)

        ' Only an explicit Yes closes the form; No or closing the dialog leaves everything as it
        ' was.
        If meldungsfenster = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub ZeigeSpielAnleitung()
        Try
            ' Starting a file path opens it with the program registered for PDF files. A missing
            ' file or no associated viewer raises an exception, which is shown to the player as a
            ' message box.
            Process.Start(System.IO.Path.Combine(Application.StartupPath, "schiebespiel.pdf"))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '**************************************************************************
    '*** Steine bewegen:
    Private Sub Pic1_Click(sender As Object,
                           e As EventArgs) Handles Pic1.Click
        ' Each handler passes its own fixed number from 1 to 8. Pic0 has no click handler here, so
        ' clicking it does nothing.
        If booGesperrt = False Then
            SchiebeDenSteinInPosition(1)
        End If
    End Sub
    Private Sub Pic2_Click(sender As Object,
                           e As EventArgs) Handles Pic2.Click
        If booGesperrt = False Then
            SchiebeDenSteinInPosition(2)
        End If
    End Sub
    Private Sub Pic3_Click(sender As Object,
                           e As EventArgs) Handles Pic3.Click
        If booGesperrt = False Then
            SchiebeDenSteinInPosition(3)
        End If
    End Sub
    Private Sub Pic4_Click(sender As Object,
                           e As EventArgs) Handles Pic4.Click
        If booGesperrt = False Then
            SchiebeDenSteinInPosition(4)
        End If
    End Sub
    Private Sub Pic5_Click(sender As Object,
                           e As EventArgs) Handles Pic5.Click
        If booGesperrt = False Then
            SchiebeDenSteinInPosition(5)
        End If
    End Sub
    Private Sub Pic6_Click(sender As Object,
                           e As EventArgs) Handles Pic6.Click
        If booGesperrt = False Then
            SchiebeDenSteinInPosition(6)
        End If
    End Sub
    Private Sub Pic7_Click(sender As Object,
                           e As EventArgs) Handles Pic7.Click
        If booGesperrt = False Then
            SchiebeDenSteinInPosition(7)
        End If
    End Sub
    Private Sub Pic8_Click(sender As Object,
                           e As EventArgs) Handles Pic8.Click
        If booGesperrt = False Then
            SchiebeDenSteinInPosition(8)
        End If
    End Sub

    '*******************************************************************************
    '*** Menu:
    Private Sub MnuSpielNeues_Click(sender As Object, e As EventArgs) Handles MnuSpielNeues.Click
        ' Same entry point as the button, so the menu also disables both start controls.
        StarteSpiel()
    End Sub
    Private Sub MnuInfoSpielanleitung_Click(sender As Object, e As EventArgs) Handles MnuInfoSpielanleitung.Click
        ZeigeSpielAnleitung()
    End Sub

    Private Sub MnuSpielBeenden_Click(sender As Object, e As EventArgs) Handles MnuSpielBeenden.Click
        BeendeDasSpiel()
    End Sub

    Private Sub PicAnleitung_Click(sender As Object, e As EventArgs) Handles picAnleitung.Click
        ZeigeSpielAnleitung()
    End Sub
End Class
