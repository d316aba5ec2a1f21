Imports kinder_sudoku

Module T002_Kindersudoku
    Private ReadOnly Property F As Form1
        Get
            Return kinder_sudoku.My.MyProject.Forms.Form1
        End Get
    End Property

    Private Function Liste(lst As ListBox) As List(Of Integer)
        Return lst.Items.Cast(Of String)().Select(Function(s) CInt(s)).ToList()
    End Function

    ''' <summary>Row one holds 1-4 once each and is shown; row two starts with other numbers.</summary>
    Private Sub PruefeReihen()
        Dim reihe0 = Liste(F.Lst0), reihe1 = Liste(F.Lst1)
        Erwarte(reihe0.OrderBy(Function(z) z).SequenceEqual({1, 2, 3, 4}), "Lst0: " & String.Join(",", reihe0))
        Erwarte(reihe1.OrderBy(Function(z) z).SequenceEqual({1, 2, 3, 4}), "Lst1: " & String.Join(",", reihe1))
        Erwarte(Not reihe0.Take(2).Contains(reihe1(0)) And Not reihe0.Take(2).Contains(reihe1(1)),
                $"Reihe zwei wiederholt Reihe eins: {String.Join(",", reihe0)} / {String.Join(",", reihe1)}")
        For i = 0 To 3
            Gleich(CStr(reihe0(i)), ModKinder.Zahlen(i).Text, $"Feld {i}")
        Next
    End Sub

    Sub Start()
        Gleich(1, Dialoge(Sub() F.Show()).Count, "Meldung beim Start")
        PruefeReihen()
    End Sub

    Sub NeuesSpiel()
        ' Before the mend about one start in six hung for good; forty in a row all complete.
        For intRunde = 1 To 40
            ModKinder.Zahlen(9).Text = "4"
            Gleich(1, Dialoge(Sub() F.MnuSpiel_neu.PerformClick()).Count, "Meldung beim neuen Spiel")
            Gleich("", ModKinder.Zahlen(9).Text, "Feld 9 nicht geleert")
            PruefeReihen()
        Next
    End Sub
End Module
