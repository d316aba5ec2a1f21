Imports schiebe_spiel

Module T005_Schiebespiel
    Private ReadOnly Property F As Form1
        Get
            Return schiebe_spiel.My.MyProject.Forms.Form1
        End Get
    End Property

    Private Function Stein(intNr As Integer) As PictureBox
        Return CType(modSchieben.AlleSteine(intNr), PictureBox)
    End Function

    Private Function Platz(intZelle As Integer) As Point
        ' Cells are numbered row by row on a 3 x 3 grid, 105 pixels apart, starting at (25, 40).
        ' Cell 5 is column 2, row 1, so its tile sits at (235, 145).
        Return New Point(25 + 105 * (intZelle Mod 3), 40 + 105 * (intZelle \ 3))
    End Function

    Private Function Zellen() As List(Of Integer)
        ' Item i holds the number of the tile in cell i, and 0 for the empty cell.
        Return F.LstPositionen.Items.Cast(Of String)().Select(Function(s) CInt(s)).ToList()
    End Function

    ''' <summary>With the empty cell last, only an even number of tile pairs out of order can be solved.</summary>
    Private Function Loesbar(z As List(Of Integer)) As Boolean
        ' Counts inversions among cells 0 to 7: for each i, the later cells up to cell 7 that hold
        ' a smaller number. For 2,1,3,4,5,6,7,8,0 the sum is 1, which is odd, so that board cannot
        ' be solved.
        Return Enumerable.Range(0, 8).Sum(Function(i) z.Skip(i + 1).Take(7 - i).Count(Function(n) n < z(i))) Mod 2 = 0
    End Function

    Sub Start()
        F.Show()
        Erwarte(F.LblInfo.Text.StartsWith("Klicke auf >Neues Spiel<"), "Start-Text: " & F.LblInfo.Text)
        Gleich("0", F.LblA.Text, "Zähler")
        ' The tooltip component is read from the form's private field Tipp.
        Gleich("Das Spiel beenden", Privat(Of ToolTip)(F, "Tipp").GetToolTip(F.CmdBeenden), "Tooltip")
    End Sub

    Sub NeuesSpiel()
        For Each starte As Action In {Sub() F.CmdNeuesSpiel.PerformClick(), Sub() F.MnuSpielNeues.PerformClick()}
            ' Set to 5 so that the reset to 0 by a new game can be seen.
            modSchieben.intVersuche = 5
            ' Both are disabled during a game; the menu item starts the second one.
            F.CmdNeuesSpiel.Enabled = True
            F.MnuSpielNeues.Enabled = True
            starte()
            Dim z = Zellen()
            ' The first eight cells must hold 1 to 8 once each, and the empty cell must be last.
            Erwarte(z.Take(8).OrderBy(Function(n) n).SequenceEqual(Enumerable.Range(1, 8)) And z(8) = 0, "LstPositionen: " & String.Join(",", z))
            For intZelle = 0 To 7
                Gleich(Platz(intZelle), Stein(z(intZelle)).Location, $"Stein {z(intZelle)}")
            Next
            Gleich(0, modSchieben.intVersuche, "Zähler")
            Erwarte(Not F.CmdNeuesSpiel.Enabled And Not F.MnuSpielNeues.Enabled, "Neues Spiel während des Spiels frei")
        Next
        ' Every start can be solved.
        For intRunde = 1 To 20
            ' Re-enabled each round, because starting a game disables the button.
            F.CmdNeuesSpiel.Enabled = True
            F.CmdNeuesSpiel.PerformClick()
            ' Each of twenty random starts must be solvable.
            Erwarte(Loesbar(Zellen()), "Nicht lösbar: " & String.Join(",", Zellen()))
        Next
    End Sub

    Sub SteinSchieben()
        ' The empty cell is 8: the tile in cell 0 is far from it and stays.
        Dim z = Zellen()
        Klick(Stein(z(0)))
        Erwarte(F.LblInfo.Text.EndsWith("kann nicht bewegt werden."), "Ferner Stein nicht abgelehnt: " & F.LblInfo.Text)
        Gleich(Platz(0), Stein(z(0)).Location, "Ferner Stein bewegt")
        ' A refused move does not count as a try.
        Gleich(0, modSchieben.intVersuche, "Zähler nach abgelehntem Zug")
        ' The tile in cell 5 borders it and moves down.
        Klick(Stein(z(5)))
        Gleich(Platz(8), Stein(z(5)).Location, "Nachbarstein nicht bewegt")
        ' The tile's number moves to cell 8, and cell 5 becomes empty.
        Gleich(z(5), Zellen()(8), "LstPositionen(8)")
        Gleich(0, Zellen()(5), "LstPositionen(5)")
        Gleich("1", F.LblA.Text, "Zähler")
    End Sub

    Sub Geloest()
        ' One move from the solution: tile 8 in cell 8, the empty cell 7.
        F.LstPositionen.Items.Clear()
        For Each s In {"1", "2", "3", "4", "5", "6", "7", "0", "8"}
            F.LstPositionen.Items.Add(s)
        Next
        Stein(8).Location = Platz(8)
        ' There are six tries before the winning move, so the message must report 7.
        modSchieben.intVersuche = 6
        Dim texte = Dialoge(Sub() Klick(Stein(8)))
        Gleich(Platz(7), Stein(8).Location, "Stein 8")
        Erwarte(texte.Count = 1 AndAlso texte(0) = "Du hast 7 Versuche benötigt!", "Meldung: " & String.Join("|", texte))
        Erwarte(F.CmdNeuesSpiel.Enabled And F.MnuSpielNeues.Enabled, "Neues Spiel nach dem Lösen gesperrt")
        ' The board is locked until the next game.
        Dim ort = Stein(5).Location
        ' After the puzzle is solved, a click on any tile must leave it where it is.
        Klick(Stein(5))
        Gleich(ort, Stein(5).Location, "Stein bewegt nach dem Lösen")
        F.CmdNeuesSpiel.PerformClick()
        Gleich("0", F.LblA.Text, "Zähler im neuen Spiel")
    End Sub

    Sub Spielanleitung()
        ' Here the instructions use the full path in the output folder, unlike the bare file name
        ' in 001.
        PruefeAnleitung(IO.Path.Combine(Application.StartupPath, "schiebespiel.pdf"),
                        Sub() Klick(F.picAnleitung), Sub() F.MnuInfoSpielanleitung.PerformClick(), Sub() TasteF1(F))
    End Sub

    Sub Beenden()
        ' Runs last for this game, since the Yes answer disposes the form.
        PruefeBeenden(F, Sub() F.CmdBeenden.PerformClick(), Sub() F.MnuSpielBeenden.PerformClick())
    End Sub
End Module
