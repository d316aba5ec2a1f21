''' <summary>
''' Builds the opening rows of a four-by-four children's sudoku. Each row's numbers go into a list
''' box on Form1 and are shown in sixteen cell controls. Row one is a random permutation of 1 to 4,
''' and row two is derived from it. The shared booVorhanden marks track which numbers a row already
''' holds, so ZahlenZuruecksetzen must run before each row.
''' </summary>
Module ModKinder
    Public intRandom As New Random
    Public bGesperrt(15) As Boolean
    Public intEinblenden As Integer = 3
    Public Felder As New ArrayList ' Ansammlung aller angelegten Objekte | Alle 16 Sudokufelder
    Public Zahlen As New ArrayList ' Die in den Feldern eingeblendeten Zahlen
    ''' <summary>
    ''' Indexed by the numbers 1 to 4; slot 0 is cleared but never set, because Zufallszahl is only
    ''' asked for values from 1 up to an exclusive 5.
    ''' </summary>
    Private booVorhanden(4) As Boolean
    Private booAbbruch As Boolean = False

    Public Sub BeginneDasSpiel()
        FuelleListe0()
        ZahlenAnzeigen()
        FuelleListe1()
    End Sub

    Private Sub ZahlenZuruecksetzen()
        For X As Integer = 0 To 4
            booVorhanden(X) = False
        Next
    End Sub

    ''' <summary>
    ''' Each Zufallszahl call marks its number, so four calls after the reset yield a permutation of
    ''' 1 to 4.
    ''' </summary>
    Private Sub FuelleListe0()
        Dim intZahl As Integer
        Dim intIndex As Integer = 0
        With Form1.Lst0
            .Items.Clear()
            ZahlenZuruecksetzen()
            Do 'Erste Reihe mit Zahlen füllen
                intZahl = Zufallszahl(1, 5)
                .Items.Add($"{intZahl}")
                intIndex += 1
            Loop While intIndex < 4
        End With
    End Sub

    ''' <summary>
    ''' Redraws from Random.Next, whose upper bound is exclusive, until it hits an unmarked number,
    ''' then marks it; at least one number in range must be unmarked or it keeps drawing.
    ''' </summary>
    Private Function Zufallszahl(intTief As Integer, intHoch As Integer) As Integer
        Dim intZahl As Integer
        Do
            intZahl = intRandom.Next(intTief, intHoch)
            If Not booVorhanden(intZahl) Then
                booVorhanden(intZahl) = True
                Exit Do
            End If
        Loop
        Return intZahl
    End Function

    Private Sub FuelleListe1()
        Dim intZahl As Integer
        Dim intIndex As Integer = 0
        With Form1
            booAbbruch = False
            .Lst1.Items.Clear()
            ZahlenZuruecksetzen()
            Do 'Zweite Reihe mit Zahlen füllen
                ' Example with row one 3,1,4,2: this cell must be 4 or 2, so row two's first half
                ' always holds the pair from row one's second half.
                intZahl = Zufallszahl(1, 5)
                ' The first two cells of row two may not repeat the two numbers above them. A
                ' number drawn and rejected here is unmarked again.
                If intZahl <> Convert.ToInt16(.Lst0.Items.Item(0)) And
                intZahl <> Convert.ToInt16(.Lst0.Items.Item(1)) Then
                    booVorhanden(intZahl) = True
                    .Lst1.Items.Add($"{intZahl}")
                    Exit Do
                End If
                booVorhanden(intZahl) = False
            Loop While intIndex < 4
            ' Adds the one number that is neither of the two above nor already in this row, e.g. 2
            ' after 4 in the example, completing that pair.
            ZahlEintragen(1)

            'Falls die letzte Zahl nicht mit ersten zweien übereinstimmt, bricht der Vorgang ab.
            'Dann in Sub FuelleListe1() neu aufrufen.

            Do 'Dritte Reihe mit Zahlen füllen
                ' The unmarked numbers now equal row one's first two cells, which never match its
                ' last two, so the first draw is accepted; in the example 1 and 3 remain.
                intZahl = Zufallszahl(1, 5)
                If intZahl <> Convert.ToInt16(.Lst0.Items.Item(2)) And
                intZahl <> Convert.ToInt16(.Lst0.Items.Item(3)) Then
                    booVorhanden(intZahl) = True
                    .Lst1.Items.Add($"{intZahl}")
                    Exit Do
                End If
                intIndex = intIndex + 1
                If intIndex >= 50 Then
                    booAbbruch = True
                    Exit Do
                End If
            Loop While intIndex < 4
            If booAbbruch Then
                MsgBox("Abbruch")
                FuelleListe1()
            End If
            ' Appends whichever number is still unmarked, giving e.g. 4,2,3,1.
            LetzteZahl(1)
        End With
    End Sub

    Private Sub ZahlEintragen(intListe As Integer)
        Dim intZ As Integer
        With Form1
            Select Case intListe
                Case 1
                    ' Schauen, welche Zahlen noch fehlen. 
                    For X As Integer = 1 To 4
                        If X <> Convert.ToInt16(.Lst0.Items.Item(0)) And
                              X <> Convert.ToInt16(.Lst0.Items.Item(1)) And
                              X <> Convert.ToInt16(.Lst1.Items.Item(0)) Then
                            booVorhanden(X) = True
                            .Lst1.Items.Add($"{X}")
                            Exit For
                        End If
                    Next
                Case 2
                    intZ = 0
                    Do
                        intZ += 1
                    Loop While intZ <= 3
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Takes the lowest unmarked number from 1 to 4, shows a message, and appends it to the list
    ''' chosen by intListe; if every number is marked nothing is added.
    ''' </summary>
    Private Sub LetzteZahl(ByVal intListe As Integer)
        With Form1
            For X As Integer = 1 To 4
                If Not booVorhanden(X) Then
                    MsgBox("Letzte Zahl")
                    Select Case intListe
                        Case 1
                            .Lst1.Items.Add($"{X}")
                        Case 2
                            .Lst2.Items.Add($"{X}")
                        Case 3
                            .Lst3.Items.Add($"{X}")
                    End Select
                    Exit For
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Blanks all 16 cells, then shows only row one in cells 0 to 3; row two stays unshown in Lst1,
    ''' since BeginneDasSpiel fills it after this call.
    ''' </summary>
    Public Sub ZahlenAnzeigen()
        For X As Integer = 0 To 15
            Zahlen(X).Text = ""
        Next X

        With Form1
            For X As Integer = 0 To 3
                Zahlen.Item(X).Text = .Lst0.Items.Item(X)
            Next
        End With
    End Sub

    ''' <summary>
    ''' Gives each of the 16 cells a white background, copies it to the number label, clears the
    ''' text and sets its lock flag before drawing new rows.
    ''' </summary>
    Public Sub BeginneEinNeuesSpiel()
        For X As Integer = 0 To 15
            Felder(X).BackColor = Color.White
            Zahlen(X).BackColor = Felder(X).BackColor
            Zahlen(X).Text = ""
            bGesperrt(X) = True
        Next
        BeginneDasSpiel()
    End Sub

End Module
