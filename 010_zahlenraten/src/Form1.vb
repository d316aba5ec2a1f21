''' <summary>
''' Runs a number-guessing game on one form: a random number from 1 to 999 is drawn, and the player
''' builds a guess of up to three digits with digit buttons. Each digit button passes its caption to
''' ZahlenAnzeigen, which appends it to the input box. CmdRichtig submits the guess through
''' RichtigeZahl, which compares it with the shared intZufallszahl, counts the attempt, updates the
''' hint labels and clears the input. A correct guess enables CmdNeu, which calls StarteNeuesSpiel
''' to reset the counter and labels and draw a new number.
''' </summary>
Public Class Form1
    Private intZufallszahl As Integer
    ''' <summary>
    ''' Attempt counter for the current game, reset to 0 by StarteNeuesSpiel and shown in LblAnV.
    ''' </summary>
    Private intVersuche As Integer = 0
    Private strAnzeige As String
    ''' <summary>
    ''' Default prompt, restored after a valid digit, after CE and at each new game.
    ''' </summary>
    Private strStart = "Gib eine Zahl zwischen" & vbNewLine & "1 und 999 ein."

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cmd0.Text = "0"
        Cmd1.Text = "1"
        Cmd2.Text = "2"
        Cmd3.Text = "3"
        Cmd4.Text = "4"
        Cmd5.Text = "5"
        Cmd6.Text = "6"
        Cmd7.Text = "7"
        Cmd8.Text = "8"
        Cmd9.Text = "9"
        Cmd10.Text = "CE"
        CmdBeende.Text = "B&eenden"
        CmdRichtig.Text = "&Richtige Zahl?"
        CmdNeu.Text = "&Neues Spiel"
        LblKlein.Text = "Die gesuchte Zahl" & vbNewLine & "ist kleiner"
        LblGross.Text = "Die gesuchte Zahl" & vbNewLine & "ist größer"
        LblV.Text = "Versuche:"
        TxtEingabe.Text = ""
        Text = "Zahlen raten"
        CmdRichtig.Enabled = False
        CmdNeu.Enabled = False
        LblInfo.Text = strStart
        LblTest.Visible = False
        StarteNeuesSpiel()
    End Sub
    ''' <summary>
    ''' The digit is appended only while the box holds fewer than three characters, so input never
    ''' exceeds 999. For example, "12" plus "3" gives "123", and a further digit only shows the
    ''' error text.
    ''' </summary>
    Private Sub ZahlenAnzeigen(strZahl As String)
        Dim strAnzeige As String = TxtEingabe.Text
        Dim intLänge As Integer = Len(strAnzeige)
        ' Any digit press, even a rejected one, makes the guess submittable again.
        CmdRichtig.Enabled = True
        If intLänge >= 3 Then
            LblInfo.Text = "Fehlernummer 1"
        Else
            TxtEingabe.Text = strAnzeige & strZahl
            LblInfo.Text = strStart
        End If
    End Sub
    ''' <summary>
    ''' Parses the input and compares it with intZufallszahl. Lower guesses go to LblZahlK and
    ''' higher ones to LblZahlG, so each label shows the latest guess on that side.
    ''' </summary>
    Private Sub RichtigeZahl()
        Dim intZahl As Integer
        Dim strEing As String = TxtEingabe.Text
        'Versuche++
        intVersuche += 1
        LblAnV.Text = intVersuche
        Dim StrKlein As String = " ist zu klein!"
        Dim StrGross As String = " ist zu groß!"
        Dim Streine As String = "Gib eine andere Zahl ein."
        Dim StrGleich As String = " ist die gesuchte Zahl."
        Dim StrVersuche As String = " Versuche benötigt!"
        Try
            ' If the conversion throws, intZahl keeps its default 0 and the comparison below still
            ' runs.
            intZahl = Convert.ToInt32(strEing)
        Catch ex As Exception
            LblInfo.Text = ("Es ist ein schwerwiegender Fehler aufgetreten")
        End Try
        If intZahl = intZufallszahl Then
            LblAnV.Text = intVersuche
            LblInfo.Text = strStart
            ' Only a correct guess enables starting a new game.
            CmdNeu.Enabled = True
            LblInfo.Text = (strEing & StrGleich & vbNewLine & intVersuche & StrVersuche)
        ElseIf intZahl < intZufallszahl Then
            LblZahlK.Text = intZahl
            LblInfo.Text = (strEing & StrKlein & vbNewLine & Streine)
        ElseIf intZahl > intZufallszahl Then
            LblZahlG.Text = intZahl
            LblInfo.Text = (strEing & StrGross & vbNewLine & Streine)
        Else
            LblInfo.Text = ("Ein unbekannter Fehler")
        End If
        ' Clears the input and disables submission after every guess, so each guess counts once.
        Zuruecksetzen()
    End Sub
    Private Sub Zuruecksetzen()
        TxtEingabe.Text = ""
        CmdRichtig.Enabled = False
    End Sub
    Private Sub StarteNeuesSpiel()
        intVersuche = 0
        LblInfo.Text = strStart
        ' Initial bounds 0 and 1000 lie just outside the possible range 1 to 999.
        LblZahlG.Text = "1000"
        LblZahlK.Text = "0"
        LblAnV.Text = intVersuche
        CmdNeu.Enabled = False
        ErzeugeZufallszahl()
    End Sub
    Private Sub ErzeugeZufallszahl()
        Dim Generator As New Random
        ' Random.Next excludes its upper bound, so the result is 1 to 999.
        intZufallszahl = Generator.Next(1, 1000)
        ' LblTest is hidden at load, so the number is stored here but not shown.
        LblTest.Text = intZufallszahl
    End Sub

    Private Sub CmdBeende_Click(sender As Object, e As EventArgs) Handles CmdBeende.Click
        Me.Close()
    End Sub

    Private Sub Cmd0_Click(sender As Object, e As EventArgs) Handles Cmd0.Click
        ' Zero is ignored on an empty box, so a guess cannot start with 0 and the smallest guess
        ' is 1.
        If TxtEingabe.Text = "" Then
            Exit Sub
        End If
        ZahlenAnzeigen(Cmd0.Text)
    End Sub
    Private Sub Cmd1_Click(sender As Object, e As EventArgs) Handles Cmd1.Click
        ZahlenAnzeigen(Cmd1.Text)
    End Sub

    Private Sub Cmd2_Click(sender As Object, e As EventArgs) Handles Cmd2.Click
        ZahlenAnzeigen(Cmd2.Text)
    End Sub

    Private Sub Cmd3_Click(sender As Object, e As EventArgs) Handles Cmd3.Click
        ZahlenAnzeigen(Cmd3.Text)
    End Sub

    Private Sub Cmd4_Click(sender As Object, e As EventArgs) Handles Cmd4.Click
        ZahlenAnzeigen(Cmd4.Text)
    End Sub

    Private Sub Cmd5_Click(sender As Object, e As EventArgs) Handles Cmd5.Click
        ZahlenAnzeigen(Cmd5.Text)
    End Sub

    Private Sub Cmd6_Click(sender As Object, e As EventArgs) Handles Cmd6.Click
        ZahlenAnzeigen(Cmd6.Text)
    End Sub

    Private Sub Cmd7_Click(sender As Object, e As EventArgs) Handles Cmd7.Click
        ZahlenAnzeigen(Cmd7.Text)
    End Sub

    Private Sub Cmd8_Click(sender As Object, e As EventArgs) Handles Cmd8.Click
        ZahlenAnzeigen(Cmd8.Text)
    End Sub

    Private Sub Cmd9_Click(sender As Object, e As EventArgs) Handles Cmd9.Click
        ZahlenAnzeigen(Cmd9.Text)
    End Sub


    Private Sub Cmd10_Click(sender As Object, e As EventArgs) Handles Cmd10.Click
        TxtEingabe.Text = ""
        CmdRichtig.Enabled = False
        LblInfo.Text = strStart
    End Sub

    Private Sub CmdRichtig_Click(sender As Object, e As EventArgs) Handles CmdRichtig.Click
        ' Disabled before evaluating, and it stays off until the next digit press.
        CmdRichtig.Enabled = False
        RichtigeZahl()
    End Sub

    Private Sub CmdNeu_Click(sender As Object, e As EventArgs) Handles CmdNeu.Click
        StarteNeuesSpiel()
        CmdNeu.Enabled = False
    End Sub
End Class
