' Runs a card-swap round on Form1. IniArray gathers picture boxes and check boxes into
' index-addressed lists. ZahlenGenerieren draws six distinct card numbers into ListBox1, with a
' copy in ListBox2. WerteAendern swaps two positions in ListBox2, and the drawing routines map
' each listed number to a card image. IniArray must run before any drawing, and ZahlenGenerieren
' before WerteAendern; the booGezogen flags are shared by both draws and cleared at the start of
' each.
Imports System.Windows.Forms
Imports System.Math
Module ModLogik_1
    Public KartenNr As New ArrayList()
    Public ZeichneKarte As New ArrayList()
    Public Markiert As New ArrayList()  'Checkboxen
    ''' <summary>
    ''' Indexed by drawn value, with one flag for each value from 0 to 10, wide enough for both the
    ''' card draw and the position draw.
    ''' </summary>
    Public booGezogen(10) As Boolean
    Public intPosition(1) As Int32      'scheint hier richtig zu liegen
    Public SpielKarten() As Karten
    Public Structure Karten
        Dim strFarbe As String
        Dim intWert As Integer
    End Structure
    Dim intRandom As New Random()

    ''' <summary>
    ''' List order matters: index n in each list is control number n, so KartenNr(k) holds the image
    ''' for card number k and KartenNr(11) serves as the card back.
    ''' </summary>
    Public Sub IniArray()

        With Form1
            ZeichneKarte.Add(.PictureBox0)
            ZeichneKarte.Add(.PictureBox1)
            ZeichneKarte.Add(.PictureBox2)
            ZeichneKarte.Add(.PictureBox3)
            ZeichneKarte.Add(.PictureBox4)
            ZeichneKarte.Add(.PictureBox5)
            Markiert.Add(.CheckBox0)
            Markiert.Add(.CheckBox1)
            Markiert.Add(.CheckBox2)
            Markiert.Add(.CheckBox3)
            Markiert.Add(.CheckBox4)
            Markiert.Add(.CheckBox5)
        End With

        With FrmKartenKaro
            KartenNr.Add(.PictureBox0)
            KartenNr.Add(.PictureBox1)
            KartenNr.Add(.PictureBox2)
            KartenNr.Add(.PictureBox3)
            KartenNr.Add(.PictureBox4)
            KartenNr.Add(.PictureBox5)
            KartenNr.Add(.PictureBox6)
            KartenNr.Add(.PictureBox7)
            KartenNr.Add(.PictureBox8)
            KartenNr.Add(.PictureBox9)
            KartenNr.Add(.PictureBox10)
            KartenNr.Add(.PictureBox11)
        End With
    End Sub

    Public Sub KartenZuweisung() 'Deck mit 10 Karten

        Dim intIndex As Int32
        Dim karten(9) As Karten

        For intIndex = 0 To 9
            karten(intIndex).intWert = intIndex
            karten(intIndex).strFarbe = "Karo"
        Next

        SpielKarten = karten 'Übergabe an Array der Struktur
    End Sub

    Public Sub ZeichneRueckseiten()
        Dim intIndex As Int32
        For intIndex = 0 To 5
            ZeichneKarte(intIndex).Image = KartenNr(11).Image
        Next
    End Sub

    Public Sub ZahlenGenerieren()
        Dim intIndex As Int32 = 0
        Dim intZahl As Integer = 0

        For intCnt As Int32 = 0 To 9
            booGezogen(intCnt) = False
        Next

        With Form1
            .ListBox1.Items.Clear()
            .ListBox2.Items.Clear()

            Do
                ' Random.Next excludes the upper bound, so numbers come from 1 to 9, and Zufall
                ' skips flagged ones, giving six different numbers.
                intZahl = Zufall(1, 10)    'Deck mit 10 Karten
                booGezogen(intZahl) = True
                .ListBox1.Items.Add(CStr(intZahl))
                ' ListBox2 starts as an exact copy of ListBox1; only ListBox2 is later swapped, so
                ' ListBox1 keeps the original order.
                .ListBox2.Items.Add(.ListBox1.Items(intIndex))
                intIndex += 1
            Loop Until intIndex > 5
        End With

    End Sub

    Public Sub WerteAendern()
        Dim strZeichenkette(1) As String

        For intCnt As Int32 = 0 To 9
            booGezogen(intCnt) = False
        Next

        With Form1
            For intCnt As Int32 = 0 To 1
                ' Positions 0 to 5 match the six list entries; the flags cleared above make the
                ' two picks differ, e.g. 2 and 4.
                intPosition(intCnt) = Zufall(0, 6)    'Deck mit 6 Karten
                booGezogen(intPosition(intCnt)) = True
                strZeichenkette(intCnt) = .ListBox1.Items(intPosition(intCnt))
            Next

            .Label4.Text = "Position  " & intPosition(0) & "  Nummer  " & strZeichenkette(0)
            .Label5.Text = "Position  " & intPosition(1) & "  Nummer  " & strZeichenkette(1)

            ' Swap by remove-and-insert: if positions 2 and 4 hold 7 and 3, ListBox2 ends with 3
            ' at index 2 and 7 at index 4, with the other entries unchanged.
            .ListBox2.Items.RemoveAt(intPosition(0))
            .ListBox2.Items.Insert(intPosition(0), strZeichenkette(1))
            .ListBox2.Refresh()

            .ListBox2.Items.RemoveAt(intPosition(1))
            .ListBox2.Items.Insert(intPosition(1), strZeichenkette(0))
            .ListBox2.Refresh()
        End With
    End Sub
    ' Erzeugt Zufallszahl
    Private Function Zufall(ByVal intTief As Integer,
                                 ByVal intHoch As Integer) As Int32

        Dim intZahl As Integer
        ' Redraws until the value is unflagged, since False compares equal to 0; the range must
        ' still contain an unflagged value or the loop does not end.
        Do
            intZahl = intRandom.Next(intTief, intHoch)
        Loop Until booGezogen(intZahl) = 0
        Return intZahl        'Funktionswert Grafik
    End Function

    Public Sub ZeichneKarten()
        With Form1
            For intCnt As Int32 = 0 To .ListBox2.Items.Count - 1
                ' Entries are number strings, and each number selects its image in KartenNr, so
                ' this shows the swapped order.
                Dim intZahl As Int32 = Convert.ToInt32(.ListBox2.Items(intCnt))
                ZeichneKarte(intCnt).Image = KartenNr(intZahl).Image
            Next
        End With
    End Sub
    Public Sub ZeichneKartenRichtig()

        With Form1
            For intCnt As Int32 = 0 To .ListBox1.Items.Count - 1
                Dim intZahl As Int32 = Convert.ToInt32(.ListBox1.Items(intCnt))
                ZeichneKarte(intCnt).Image = KartenNr(intZahl).Image
            Next
        End With
    End Sub
End Module
