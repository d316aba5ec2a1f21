''' <summary>
''' About dialog that sets its captions and labels in code on load, then closes either directly or
''' after trying to open the course web page.
''' </summary>
Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CmdEnde.Text = "Fe&nster schließen"
        Me.CmdWeb.Text = "Web-Seite"
        Me.Text = "Allgemeine Information"
        Me.Label2.Text = "Spiele programmieren" & vbNewLine & "mit Visual Studio 2026" & vbNewLine & "VB.NET Grundkurs"
        Me.Label1.Text = "Max Mustermann" & vbNewLine & "Beispielweg 1" & vbNewLine & "12345 Musterstadt" & vbNewLine & "Germany"
    End Sub

    Private Sub CmdWeb_Click(sender As Object, e As EventArgs) Handles CmdWeb.Click
        Dim url As String = "https://www.spielekurs.example"
        Try
            Dim psi As New ProcessStartInfo(url)
            ' UseShellExecute lets the shell open the URL in the default browser; starting a URL
            ' without it fails.
            psi.UseShellExecute = True
            Process.Start(psi)
        Catch ex As Exception
        End Try
        ' Launch errors are swallowed, so the dialog closes either way.
        Me.Close()
    End Sub

    Private Sub CmdEnde_Click(sender As Object, e As EventArgs) Handles CmdEnde.Click
        Me.Close()
    End Sub
End Class
