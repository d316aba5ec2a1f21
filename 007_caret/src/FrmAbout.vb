Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The ampersand makes "n" the access key, so Alt+N triggers this button.
        CmdEnde.Text = "Fe&nster schließen"
        CmdWeb.Text = "Web-Seite"
        Me.Text = "Allgemeine Information"
        Label2.Text = "Spiele programmieren" & vbCrLf &
                      "mit Visual Studio 2026" & vbCrLf &
                      "VB.NET Grundkurs"
        Label1.Text = "Max Beispiel" & vbCrLf &
                      "Musterweg 1" & vbCrLf &
                      "12345 Musterstadt" & vbCrLf &
                      "Germany"
    End Sub

    Private Sub CmdWeb_Click(sender As Object, e As EventArgs) Handles CmdWeb.Click
        Dim url As String = "https://www.beispielautor.example"

        Try
            ' Starting through the shell lets the system's default handler open the web address
            ' instead of treating it as a program path.
            Dim startInfo As New ProcessStartInfo(url) With {
                .UseShellExecute = True
            }
            Process.Start(startInfo)
        Catch ex As Exception
        End Try

        ' The form closes whether or not the launch succeeded, because any exception from starting
        ' the process is caught and ignored.
        Me.Close()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub
End Class
