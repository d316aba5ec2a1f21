''' <summary>
''' About window that fills its title, button captions and two info labels in code on loading; one
''' button tries to open a web page, and both buttons close the form.
''' </summary>
Public Class FrmAbout

    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CmdEnde.Text = "Fe&nster schließen"
        CmdWeb.Text = "Web-Seite"
        Me.Text = "Allgemeine Information"
        Label2.Text = $"Spiele programmieren{vbCrLf}mit Visual Studio 2026{vbCrLf}VB.NET Grundkurs"
        Label1.Text = $"Max Mustermann{vbCrLf}Beispielweg 1{vbCrLf}12345 Musterstadt{vbCrLf}Germany"

    End Sub

    Private Sub CmdWeb_Click(sender As Object, e As EventArgs) Handles CmdWeb.Click

        Dim url As String
        url = "https://www.kursautor.example"
        Try ' eventuell auf einem Rechner kein Browser vorhanden
            ' UseShellExecute makes the shell open the URL in the default browser; any failure is
            ' swallowed, and the form closes either way.
            Dim startInfo As New ProcessStartInfo(url) With {
                                   .UseShellExecute = True}
            Process.Start(startInfo)

        Catch ex As Exception
            ' keine Reaktion
        End Try
        Me.Close()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click

        Me.Close()

    End Sub

End Class
