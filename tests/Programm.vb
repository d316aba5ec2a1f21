Imports System.Reflection

''' <summary>
''' Runs every test once, in this order: the games keep their state in modules that are filled
''' once when a Form1 default instance loads, so each program's tests share that instance.
''' </summary>
Module Programm
    ''' <summary>
    ''' These counts of passed and failed tests are printed by Main at the end, and by the hang
    ''' watchdog before it ends the process.
    ''' </summary>
    Private intBestanden As Integer
    Private intFehlgeschlagen As Integer

    Sub Main()
        ' 001, 007 and 014 open their documents from the working folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        ' Each tuple holds a printed name and a test. The lambda entries read Wuerfel3Spiel.Value
        ' and WuerfelbecherSpiel.Value only when that test runs, not when the array is built.
        For Each test In New (String, Action)() {
            ("001 Start", AddressOf T001_Logik1.Start),
            ("001 Neues Spiel", AddressOf T001_Logik1.NeuesSpiel),
            ("001 Karten wählen", AddressOf T001_Logik1.KartenWaehlen),
            ("001 Karten tauschen", AddressOf T001_Logik1.KartenTauschen),
            ("001 Spielanleitung", AddressOf T001_Logik1.Spielanleitung),
            ("001 Informationen", AddressOf T001_Logik1.Informationen),
            ("001 Beenden", AddressOf T001_Logik1.Beenden),
            ("002 Start", AddressOf T002_Kindersudoku.Start),
            ("002 Neues Spiel", AddressOf T002_Kindersudoku.NeuesSpiel),
            ("003 Start", AddressOf T003_011_Layouts.Einsiedler),
            ("004 Start", Sub() Wuerfel3Spiel.Value.Start()),
            ("004 Würfeln", Sub() Wuerfel3Spiel.Value.Wuerfeln()),
            ("004 Würfel halten", Sub() Wuerfel3Spiel.Value.WuerfelHalten()),
            ("004 Neue Runde und Beenden", Sub() Wuerfel3Spiel.Value.NeueRundeUndBeenden()),
            ("005 Start", AddressOf T005_Schiebespiel.Start),
            ("005 Neues Spiel", AddressOf T005_Schiebespiel.NeuesSpiel),
            ("005 Stein schieben", AddressOf T005_Schiebespiel.SteinSchieben),
            ("005 Gelöst", AddressOf T005_Schiebespiel.Geloest),
            ("005 Spielanleitung", AddressOf T005_Schiebespiel.Spielanleitung),
            ("005 Beenden", AddressOf T005_Schiebespiel.Beenden),
            ("006 Start", AddressOf T006_Finde25.Start),
            ("006 Vorschau", AddressOf T006_Finde25.Vorschau),
            ("006 Drei Quadrate", AddressOf T006_Finde25.DreiQuadrate),
            ("006 Spielstufen", AddressOf T006_Finde25.Spielstufen),
            ("006 Spielstufe 2", AddressOf T006_Finde25.SpielstufeZwei),
            ("006 Informationen", AddressOf T006_Finde25.Informationen),
            ("007 Start", AddressOf T007_Caret.Start),
            ("007 Neues Spiel", AddressOf T007_Caret.NeuesSpiel),
            ("007 Karte ablegen", AddressOf T007_Caret.KarteAblegen),
            ("007 Talon", AddressOf T007_Caret.Talon),
            ("007 Spielanleitung", AddressOf T007_Caret.Spielanleitung),
            ("007 Informationen", AddressOf T007_Caret.Informationen),
            ("007 Spiel beenden", AddressOf T007_Caret.Beenden),
            ("008 Start", AddressOf T003_011_Layouts.Summenwuerfeln),
            ("009 Start", AddressOf T003_011_Layouts.Quiz),
            ("010 Start", AddressOf T010_Zahlenraten.Start),
            ("010 Ziffern", AddressOf T010_Zahlenraten.Ziffern),
            ("010 Richtige Zahl", AddressOf T010_Zahlenraten.RichtigeZahl),
            ("010 Neues Spiel und Beenden", AddressOf T010_Zahlenraten.NeuesSpielUndBeenden),
            ("011 Start", AddressOf T003_011_Layouts.Flaggenspiel),
            ("012 Start", Sub() WuerfelbecherSpiel.Value.Start()),
            ("012 Würfeln", Sub() WuerfelbecherSpiel.Value.Wuerfeln()),
            ("012 Würfel halten", Sub() WuerfelbecherSpiel.Value.WuerfelHalten()),
            ("012 Neue Runde und Beenden", Sub() WuerfelbecherSpiel.Value.NeueRundeUndBeenden()),
            ("013 Zahlen anzeigen", AddressOf T013_Rechensudoku.ZahlenAnzeigen),
            ("013 Alles richtig", AddressOf T013_Rechensudoku.AllesRichtig),
            ("013 Fehler", AddressOf T013_Rechensudoku.Fehler),
            ("013 Informationen", AddressOf T013_Rechensudoku.Informationen),
            ("014 Start", AddressOf T014_Begrifferaten.Start),
            ("014 Erster Begriff", AddressOf T014_Begrifferaten.ErsterBegriff),
            ("014 Buchstaben", AddressOf T014_Begrifferaten.Buchstaben),
            ("014 Runde verloren", AddressOf T014_Begrifferaten.RundeVerloren),
            ("014 Zwanzig Runden", AddressOf T014_Begrifferaten.ZwanzigRunden),
            ("014 Menü", AddressOf T014_Begrifferaten.Menue),
            ("014 Beenden", AddressOf T014_Begrifferaten.Beenden)}
            ' Each test runs under Pruefe, so an exception fails only that test and the loop goes
            ' on to the next one.
            Pruefe(test.Item1, test.Item2)
        Next
        Console.WriteLine($"{intBestanden} passed, {intFehlgeschlagen} failed")
        ' The exit code is 0 only when no test failed; Environment.Exit ends the process even
        ' while game forms are still open.
        Environment.Exit(If(intFehlgeschlagen = 0, 0, 1))
    End Sub

    Private Sub Pruefe(strName As String, test As Action)
        ' A game that hangs ends the whole run as a failure.
        Using wache As New Threading.Timer(Sub()
                                                ' Runs once, on a thread-pool thread, 90000 ms after
                                                ' the test starts (the period is Timeout.Infinite);
                                                ' the hanging test is counted as one more failure in
                                                ' the totals.
                                                Console.WriteLine($"FAIL {strName}: hängt")
                                                Console.WriteLine($"{intBestanden} passed, {intFehlgeschlagen + 1} failed")
                                                ' Exit works from this thread even while the UI
                                                ' thread is stuck inside the test.
                                                Environment.Exit(1)
                                            End Sub, Nothing, 90000, Threading.Timeout.Infinite)
            Try
                ' Erwarte, Gleich and WarteBis report a failure by throwing, and that lands in the
                ' Catch below.
                test()
                intBestanden += 1
                Console.WriteLine($"ok   {strName}")
            Catch ex As Exception
                intFehlgeschlagen += 1
                Console.WriteLine($"FAIL {strName}: {ex}")
            End Try
        End Using
    End Sub
End Module

''' <summary>
''' What a player does: click, type, wait for the timers, answer the dialogs.
''' </summary>
Module Hilfen
    ''' <summary>
    ''' Instance plus NonPublic reaches the protected On... methods of Control and private instance
    ''' fields such as Tipp or msgbox_text.
    ''' </summary>
    Private Const Geschuetzt As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    Public Sub Erwarte(booBedingung As Boolean, strWas As String)
        If Not booBedingung Then Throw New Exception(strWas)
    End Sub

    Public Sub Gleich(erwartet As Object, ist As Object, strWas As String)
        ' Object.Equals also compares types. Gleich("1", LblV.Text, ...) passes for the text "1",
        ' but Gleich(1, "1", ...) fails because an Integer never equals a String.
        If Not Object.Equals(erwartet, ist) Then Throw New Exception($"{strWas}: erwartet <{erwartet}>, ist <{ist}>")
    End Sub

    ''' <summary>Raises Click as a mouse click does, also on pictures and labels.</summary>
    Public Sub Klick(ctrl As Control)
        ' Invoking the protected OnClick raises Click the way the control does for a mouse click,
        ' so it also reaches PictureBox and Label, which have no PerformClick.
        GetType(Control).GetMethod("OnClick", Geschuetzt).Invoke(ctrl, {EventArgs.Empty})
    End Sub

    Public Sub Taste(frm As Form, zeichen As Char)
        ' OnKeyPress is invoked on the form itself, so the form's KeyPress handlers run no matter
        ' which control has focus.
        GetType(Control).GetMethod("OnKeyPress", Geschuetzt).Invoke(frm, {New KeyPressEventArgs(zeichen)})
    End Sub

    Public Sub TasteF1(frm As Form)
        GetType(Control).GetMethod("OnKeyDown", Geschuetzt).Invoke(frm, {New KeyEventArgs(Keys.F1)})
    End Sub

    ''' <summary>Lets the form's timers run until the condition holds.</summary>
    Public Sub WarteBis(bedingung As Func(Of Boolean), Optional intMs As Integer = 10000)
        ' The deadline comes from the optional limit, 10000 ms by default; the preview test passes
        ' 6000 to outlast its 4000 ms timer.
        Dim ende = Date.Now.AddMilliseconds(intMs)
        Do Until bedingung()
            If Date.Now > ende Then Throw New TimeoutException("Die Bedingung trat nicht ein.")
            ' DoEvents processes the queued messages on this thread, which is what lets the form's
            ' WinForms timers tick; without it the condition could never change. The 5 ms sleep
            ' keeps the loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Public Function Privat(Of T)(obj As Object, strFeld As String) As T
        ' GetField with these flags searches the object's runtime type for a non-public instance
        ' field; CType then converts the field's value to T.
        Return CType(obj.GetType().GetField(strFeld, Geschuetzt).GetValue(obj), T)
    End Function

    ''' <summary>
    ''' Runs the action and answers every modal window it opens: with imDialog where given, else
    ''' with the answer. Returns the texts of the message boxes in the order they came.
    ''' </summary>
    Public Function Dialoge(aktion As Action, Optional antwort As DialogResult = DialogResult.OK,
                            Optional imDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim texte As New List(Of String)
        ' A WinForms timer on the test thread: its ticks still arrive while a modal ShowDialog
        ' runs its own message loop, so the dialog is answered from inside the call that opened
        ' it.
        Dim uhr As New Timer With {.Interval = 50}
        AddHandler uhr.Tick, Sub()
                                 ' Only modal forms are handled. ToList copies them first, because
                                 ' answering a form closes it and changes OpenForms.
                                 For Each frm In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                     If imDialog IsNot Nothing Then
                                         ' imDialog must close the form itself; a form it leaves
                                         ' open is passed to it again on the next tick, 50 ms
                                         ' later.
                                         imDialog(frm)
                                     Else
                                         ' Mono's message box keeps its text in this field.
                                         texte.Add(Privat(Of String)(frm, "msgbox_text"))
                                         ' Setting DialogResult on a modal form closes it and
                                         ' makes ShowDialog return this value.
                                         frm.DialogResult = antwort
                                     End If
                                 Next
                             End Sub
        uhr.Start()
        Try
            aktion()
        Finally
            ' Disposed in Finally, so no later dialog is answered by this timer, even when the
            ' action throws.
            uhr.Dispose()
        End Try
        ' The list is empty when no message box opened; callers check the count, for example
        ' exactly one for each way of opening the instructions.
        Return texte
    End Function

    ''' <summary>Informationen > Allgemeines: the about box shows its texts; both buttons close it.</summary>
    Public Sub PruefeAbout(menue As ToolStripMenuItem)
        ' Each button gets its own opening of the about box: the dialog handler reads all the
        ' control texts, then clicks that button to close the box.
        For Each strKnopf In {"CmdEnde", "CmdWeb"}
            Dim strTexte As String = Nothing
            Dialoge(Sub() menue.PerformClick(), imDialog:=Sub(frm)
                                                              strTexte = String.Join("|", frm.Controls.Cast(Of Control)().Select(Function(c) c.Text))
                                                              CType(frm.Controls(strKnopf), Button).PerformClick()
                                                          End Sub)
            ' strTexte stays Nothing when no modal window appeared, and that also fails this
            ' check.
            Erwarte(strTexte IsNot Nothing AndAlso strTexte.Contains("VB.NET Grundkurs") AndAlso strTexte.Contains("Fe&nster schließen"),
                    "FrmAbout zeigt seine Texte nicht: " & strTexte)
        Next
    End Sub

    ''' <summary>Beenden asks first: No keeps the game open, Yes closes it.</summary>
    Public Sub PruefeBeenden(frm As Form, beenden As Action, Optional beendenImMenue As Action = Nothing)
        ' The first attempt is answered No: exactly one question mentioning "beenden" must appear,
        ' and the form must stay open.
        Dim texte = Dialoge(beenden, DialogResult.No)
        Erwarte(texte.Count = 1 AndAlso texte(0).Contains("beenden"), "Keine Frage vor dem Beenden")
        Erwarte(frm.Visible AndAlso Not frm.IsDisposed, "Nein hat das Spiel geschlossen")
        ' The second attempt uses the menu item when one is given, so both ways of ending are
        ' tried; the Yes answer must dispose the form.
        Dialoge(If(beendenImMenue, beenden), DialogResult.Yes)
        Erwarte(frm.IsDisposed, "Ja hat das Spiel nicht geschlossen")
    End Sub

    ''' <summary>
    ''' The instructions lie where the game opens them (the working or the output folder). Mono
    ''' hands no file to a viewer, so each way of opening them shows the game's error text.
    ''' </summary>
    Public Sub PruefeAnleitung(strPfad As String, ParamArray oeffnen() As Action)
        ' A relative path is resolved against the working folder that Main sets to the output
        ' folder; the file must exist and be larger than 1000 bytes.
        Erwarte(IO.File.Exists(strPfad) AndAlso New IO.FileInfo(strPfad).Length > 1000, "Anleitung fehlt: " & strPfad)
        For Each oeffne In oeffnen
            Gleich(1, Dialoge(oeffne).Count, "Meldung der Spielanleitung")
        Next
    End Sub
End Module
