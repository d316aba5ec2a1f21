''' <summary>
''' Sets the window title, both button captions and two labels to fixed text when the form loads.
''' The web button asks the operating system's shell to open a fixed web address, ignores any error
''' from that launch, and closes the form either way. The other button only closes the form.
''' </summary>
Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CmdEnde.Text = "Fe&nster schließen"
        CmdWeb.Text = "Web-Seite"
        Me.Text = "Allgemeine Information"
        Label2.Text = "Spiele programmieren" & vbCrLf _
            & "mit Visual Studio 2026" & vbCrLf _
            & "VB.NET Grundkurs"
        Label1.Text = "Max Beispiel" & vbCrLf _
            & "Musterstraße 1" & vbCrLf _
            & "12345 Musterstadt" & vbCrLf _
            & "Germany"
    End Sub
    Private Sub CmdWeb_Click(sender As Object, e As EventArgs) Handles CmdWeb.Click
        Dim url As String = "https://www.spielekurs.example"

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
