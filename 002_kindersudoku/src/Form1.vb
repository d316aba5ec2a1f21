''' <summary>
''' On load, collects sixteen picture boxes into Felder and sixteen labels into Zahlen in matching
''' order, places each label over its box, then calls BeginneDasSpiel; the menu item calls
''' BeginneEinNeuesSpiel.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Add Felder to collection
        Felder.Add(Pic0)
        ' Felder(i) and Zahlen(i) are paired by index in the loop below, so both lists must be
        ' filled in the same order.
        Felder.Add(Pic1)
        Felder.Add(Pic2)
        Felder.Add(Pic3)
        Felder.Add(Pic4)
        Felder.Add(Pic5)
        Felder.Add(Pic6)
        Felder.Add(Pic7)
        Felder.Add(Pic8)
        Felder.Add(Pic9)
        Felder.Add(Pic10)
        Felder.Add(Pic11)
        Felder.Add(Pic12)
        Felder.Add(Pic13)
        Felder.Add(Pic14)
        Felder.Add(Pic15)


        Zahlen.Add(Lbl0)
        Zahlen.Add(Lbl1)
        Zahlen.Add(Lbl2)
        Zahlen.Add(Lbl3)
        Zahlen.Add(Lbl4)
        Zahlen.Add(Lbl5)
        Zahlen.Add(Lbl6)
        Zahlen.Add(Lbl7)
        Zahlen.Add(Lbl8)
        Zahlen.Add(Lbl9)
        Zahlen.Add(Lbl10)
        Zahlen.Add(Lbl11)
        Zahlen.Add(Lbl12)
        Zahlen.Add(Lbl13)
        Zahlen.Add(Lbl14)
        Zahlen.Add(Lbl15)


        'Label Left und Top setzen
        For zi = 0 To 15
            'hier muss das Label auf den Kasten gesetzt werden
            Zahlen(zi).Left = Felder(zi).Left + 10
            ' A box at Left 40, Top 40 gets its label at 50, 50.
            Zahlen(zi).Top = Felder(zi).Top + 10
            Felder(zi).BackColor = Color.White
            ' Read after the box is set, so the label is white too.
            Zahlen(zi).BackColor = Felder(zi).BackColor
        Next zi

        ' Runs only once both lists are filled and placed.
        BeginneDasSpiel()

    End Sub

    Private Sub MnuSpiel_neu_Click(sender As Object, e As EventArgs) Handles MnuSpiel_neu.Click
        BeginneEinNeuesSpiel()
    End Sub

End Class
