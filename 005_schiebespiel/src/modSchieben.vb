''' <summary>
''' Runs a 3×3 sliding puzzle of eight tile controls on Form1, using the list box LstPositionen as
''' the board: item index is the grid cell (0 to 8, row by row) and its text is the tile number
''' there, with "0" for the empty cell. LegePositionenFest shuffles the tiles into a solvable order,
''' places each control and appends the empty cell last. SchiebeDenSteinInPosition moves a clicked
''' tile if it borders the empty cell, swaps both list entries and calls AllesRichtig. AllesRichtig
''' ends the game once cells 0 to 7 hold 1 to 8.
''' </summary>
Module modSchieben
    ''' <summary>
    ''' Tile controls indexed by tile number; entries 1 to 8 are read as tiles and moved by setting
    ''' their Location.
    ''' </summary>
    Public AlleSteine As New ArrayList
    Private Property Location As Point
    Private intSteinPos As Integer
    Private intLeerPosition As Integer
    ''' <summary>
    ''' Counts successful moves only; it is shown in LblA and reset to 0 when the puzzle is solved.
    ''' </summary>
    Public intVersuche As Integer = 0
    ''' <summary>
    ''' Set back to True when the puzzle is solved; this module only writes it.
    ''' </summary>
    Public booGesperrt As Boolean = True
    Public Sub LegePositionenFest()
        Dim zufall As New Random
        Dim zahl As Integer
        ' Marks which tile numbers 1 to 8 have already been drawn; index 0 stays unused.
        Dim boo(8) As Boolean
        Dim a As Integer = 0
        With Form1
            .LstPositionen.Items.Clear()
            Do
                ' Next(1, 9) returns 1 to 8. A repeated number is discarded and drawn again, so
                ' the loop ends once all eight appear exactly once.
                zahl = zufall.Next(1, 9)
                If boo(zahl) = False Then
                    boo(zahl) = True
                    .LstPositionen.Items.Add(zahl.ToString)
                    a += 1
                End If
            Loop While a < 8
            ' With the empty square last, only an even number of tile pairs out of order can be
            ' solved. An odd number is made even by swapping the first two tiles.
            Dim intFehlstellungen As Integer = 0
            ' Counts every pair x < y where the earlier cell holds the higher number; for example,
            ' 2,1,3,...,8 has one such pair.
            For x As Integer = 0 To 6
                For y As Integer = x + 1 To 7
                    If Convert.ToInt32(.LstPositionen.Items(x)) > Convert.ToInt32(.LstPositionen.Items(y)) Then
                        intFehlstellungen += 1
                    End If
                Next
            Next
            If intFehlstellungen Mod 2 = 1 Then
                ' Inserting the first item at index 2 and then removing index 0 swaps the first
                ' two entries, which changes the count by exactly one.
                .LstPositionen.Items.Insert(2, .LstPositionen.Items(0))
                .LstPositionen.Items.RemoveAt(0)
            End If
            Dim b As Integer
            Dim c As Integer
            For b = 0 To .LstPositionen.Items.Count - 1
                c = Convert.ToInt32(.LstPositionen.Items(b))
                ' Cell b lies at column b Mod 3 and row b \ 3, with cells 105 pixels apart from
                ' (25, 40); cell 4, for instance, gets (130, 145). Cell 8 is left free.
                Select Case b
                    Case 0
                        AlleSteine.Item(c).Location = New Point(25, 40)
                    Case 1
                        AlleSteine.Item(c).Location = New Point(130, 40)
                    Case 2
                        AlleSteine.Item(c).Location = New Point(235, 40)
                    Case 3
                        AlleSteine.Item(c).Location = New Point(25, 145)
                    Case 4
                        AlleSteine.Item(c).Location = New Point(130, 145)
                    Case 5
                        AlleSteine.Item(c).Location = New Point(235, 145)
                    Case 6
                        AlleSteine.Item(c).Location = New Point(25, 250)
                    Case 7
                        AlleSteine.Item(c).Location = New Point(130, 250)
                End Select
            Next
            ' At the start of a game the empty cell is the bottom-right one, index 8.
            .LstPositionen.Items.Add("0")
            .LblInfo.Text = "Klicke auf den Spielstein," & vbNewLine & _
                            "den Du verschieben möchtest."
        End With
    End Sub
    ''' <summary>
    ''' intSteinNr is the tile number, not its cell. Both the tile's cell and the empty cell are
    ''' searched again on each call, so the list is the only board state.
    ''' </summary>
    Public Sub SchiebeDenSteinInPosition(ByVal intSteinNr)
        intSteinPos = -1
        With Form1
            Dim A As Integer
            Dim I As Integer
            For A = 0 To .LstPositionen.Items.Count - 1
                I = Convert.ToInt32(.LstPositionen.Items(A))
                If intSteinNr = I Then
                    intSteinPos = A
                    Exit For
                End If
            Next

            intLeerPosition = -1
            For A = 0 To .LstPositionen.Items.Count - 1
                If .LstPositionen.Items(A) = "0" Then
                    intLeerPosition = A
                    Exit For
                End If
            Next
            If intSteinNr = -1 Or intLeerPosition = -1 Then
                MessageBox.Show("Listeneintrag nicht gefunden!!")
            Else
                Dim booVerschoben As Boolean = False
                ' Each case allows only the cells directly left, right, above or below the empty
                ' cell; for empty cell 4 these are 1, 3, 5 and 7. The tile takes the empty cell's
                ' pixel position.
                Select Case intLeerPosition
                    Case 0
                        If intSteinPos = 1 Or intSteinPos = 3 Then
                            AlleSteine.Item(intSteinNr).Location = New Point(25, 40)
                            booVerschoben = True
                        End If
                    Case 1
                        If intSteinPos = 0 Or intSteinPos = 2 Or intSteinPos = 4 Then
                            AlleSteine.Item(intSteinNr).Location = New Point(130, 40)
                            booVerschoben = True
                        End If
                    Case 2
                        If intSteinPos = 1 Or intSteinPos = 5 Then
                            AlleSteine.Item(intSteinNr).Location = New Point(235, 40)
                            booVerschoben = True
                        End If
                    Case 3
                        If intSteinPos = 0 Or intSteinPos = 4 Or intSteinPos = 6 Then
                            AlleSteine.Item(intSteinNr).Location = New Point(25, 145)
                            booVerschoben = True
                        End If
                    Case 4
                        If intSteinPos = 1 Or intSteinPos = 3 Or intSteinPos = 5 Or intSteinPos = 7 Then
                            AlleSteine.Item(intSteinNr).Location = New Point(130, 145)
                            booVerschoben = True
                        End If
                    Case 5
                        If intSteinPos = 2 Or intSteinPos = 4 Or intSteinPos = 8 Then
                            AlleSteine.Item(intSteinNr).Location = New Point(235, 145)
                            booVerschoben = True
                        End If
                    Case 6
                        If intSteinPos = 7 Or intSteinPos = 3 Then
                            AlleSteine.Item(intSteinNr).Location = New Point(25, 250)
                            booVerschoben = True
                        End If
                    Case 7
                        If intSteinPos = 6 Or intSteinPos = 4 Or intSteinPos = 8 Then
                            AlleSteine.Item(intSteinNr).Location = New Point(130, 250)
                            booVerschoben = True
                        End If
                    Case 8
                        If intSteinPos = 7 Or intSteinPos = 5 Then
                            AlleSteine.Item(intSteinNr).Location = New Point(235, 250)
                            booVerschoben = True
                        End If
                End Select
                If booVerschoben Then
                    .LblInfo.Text = "Der Stein " & intSteinNr.ToString & _
                                    vbNewLine & _
                                    "wurde in die neue Positon bewegt!"
                    intVersuche += 1
                    .LblA.Text = intVersuche.ToString
                    ' Removing and then inserting at the same index replaces one entry in place.
                    ' The list keeps nine items, so the second index stays valid.
                    .LstPositionen.Items.RemoveAt(intSteinPos)
                    .LstPositionen.Items.Insert(intSteinPos, "0")
                    .LstPositionen.Items.RemoveAt(intLeerPosition)
                    .LstPositionen.Items.Insert(intLeerPosition, intSteinNr.ToString)
                Else
                    .LblInfo.Text = "Der Stein " & intSteinNr.ToString & _
                                    " kann nicht bewegt werden."
                End If
                ' Checked after every click, including clicks where the tile could not move.
                AllesRichtig()
            End If
        End With
    End Sub
    Private Sub AllesRichtig()
        'Merke : Das Rätsel ist nur dann gelöst,
        'wenn der letzte Wert noch die 0 ist!!!
        Dim booRichtig As Boolean = True
        Dim A As Integer
        Dim I As Integer
        With Form1.LstPositionen
            ' Only the first eight cells are compared with 1 to 8. When they all match, the last
            ' item can only be the "0", which is why the note above holds.
            For A = 0 To .Items.Count - 2
                I = Convert.ToInt32(.Items(A))
                If I <> A + 1 Then
                    booRichtig = False
                    Exit For
                End If
            Next

        End With
        If booRichtig Then
            MessageBox.Show("Du hast " & intVersuche.ToString & _
                            " Versuche benötigt!", "Schiebespiel")
            ' Re-enables starting a new game through both the button and the menu.
            Form1.CmdNeuesSpiel.Enabled = True
            Form1.MnuSpielNeues.Enabled = True
            booGesperrt = True
            intVersuche = 0
        End If
    End Sub
End Module
