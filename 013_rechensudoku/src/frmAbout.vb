''' <summary>
''' Fills the dialog's captions and information text when it loads. The web button tries to open a
''' page through the shell and then closes the dialog, and the close button just closes it.
''' </summary>
Public Class FrmAbout

    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CmdEnde.Text = "Fe&nster schließen"
        CmdWeb.Text = "Web-Seite"
        Me.Text = "Allgemeine Information"
        Label2.Text = "Spiele programmieren" & vbCrLf &
                      "mit Visual Studio 2026" & vbCrLf &
                      "VB.NET Grundkurs"
        Label1.Text = "Max Mustermann" & vbCrLf &
                      "Beispielweg 1" & vbCrLf &
                      "12345 Musterstadt" & vbCrLf &
                      "Germany"
    End Sub

    Private Sub CmdWeb_Click(sender As Object, e As EventArgs) Handles CmdWeb.Click

        Dim url As String = "https://www.autoren-webseite.example"
        ' Any exception from starting the process is caught, so the dialog closes either way.
        Try
            Process.Start(New ProcessStartInfo(url) With {.UseShellExecute = True})
        Catch ex As Exception
        End Try
        Me.Close()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub

End Class
