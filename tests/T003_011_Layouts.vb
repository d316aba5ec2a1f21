''' <summary>
''' 003, 008, 009 and 011 offer only their window: it opens with its layout and the pictures
''' from the program's resources.
''' </summary>
Module T003_011_Layouts
    ''' <summary>
    ''' Shows the form, checks that it has controls and at least one picture with an image anywhere
    ''' in its control tree, then closes it.
    ''' </summary>
    Private Sub PruefeFenster(frm As Form)
        frm.Show()
        ' DoEvents lets the new window's pending messages run before the checks.
        Application.DoEvents()
        Erwarte(frm.Visible And frm.Controls.Count > 0, frm.GetType().FullName & " öffnet nicht")
        Dim bilder = Alle(frm).OfType(Of PictureBox)().Where(Function(p) p.Image IsNot Nothing)
        Erwarte(bilder.Any(), frm.GetType().FullName & " zeigt keine Bilder")
        frm.Close()
    End Sub

    Private Function Alle(ctrl As Control) As IEnumerable(Of Control)
        ' Depth-first: each control is followed by all its descendants, so pictures inside panels
        ' or group boxes are found.
        Return ctrl.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Alle(c)))
    End Function

    Sub Einsiedler()
        Dim frm = Global.einsiedler.My.MyProject.Forms.Form1
        PruefeFenster(frm)
        Gleich("S&pielanleitung", frm.CmdAnleitung.Text, "CmdAnleitung")
        Gleich("&Neues Spiel", frm.CmdStart.Text, "CmdStart")
        Gleich("B&eenden", frm.CmdEnde.Text, "CmdEnde")
    End Sub

    Sub Summenwuerfeln()
        PruefeFenster(summen_wuerfeln.My.MyProject.Forms.Form1)
    End Sub

    Sub Quiz()
        PruefeFenster(Global.quiz.My.MyProject.Forms.Form1)
    End Sub

    Sub Flaggenspiel()
        PruefeFenster(flaggen_spiel.My.MyProject.Forms.Form1)
    End Sub
End Module
