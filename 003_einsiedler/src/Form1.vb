''' <summary>
''' On load, gives three buttons German captions whose "&amp;" marks the Alt shortcut letter, e.g.
''' Alt+E.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CmdEnde.Text = "B&eenden"
        CmdAnleitung.Text = "S&pielanleitung"
        CmdStart.Text = "&Neues Spiel"
    End Sub

End Class
