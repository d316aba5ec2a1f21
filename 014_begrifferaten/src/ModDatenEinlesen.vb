' Both routines read begriffe_1.txt line by line and add each line as an item to the LstAlle list
' on Form1's default instance. They differ only in where they look for the file. Any error is
' shown in a message box rather than passed to the caller.
Imports System.IO

Module ModDatenEinlesen
    ''' <summary>
    ''' Captured once when the module initializes and used only to build the absolute path in
    ''' LeseDatenAlternative.
    ''' </summary>
    Dim strApplicatonPath As String = Application.StartupPath

    Sub LeseDatenAusDatei()
        Dim strAktZeile As String
        Dim fsDatei As FileStream
        Dim srDatei As StreamReader
        Dim strDateiName As String = "begriffe_1.txt"

        Try
            ' The relative name resolves against the current working directory, which may differ
            ' from the program's folder.
            fsDatei = New FileStream(strDateiName, FileMode.Open)
            srDatei = New StreamReader(fsDatei)
            With Form1
                ' Peek returns -1 at the end of the stream, so an empty file adds no items.
                Do Until srDatei.Peek() = -1
                    strAktZeile = srDatei.ReadLine()
                    .LstAlle.Items.Add(strAktZeile)
                Loop
            End With
            srDatei.Close()
        Catch ex As Exception
            MessageBox.Show("Fehler:" + vbNewLine + ex.Message, "Begriffe raten", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Sub LeseDatenAlternative()
        Dim strAktZeile As String
        Dim fsDatei As FileStream
        Dim srDatei As StreamReader
        Dim strDateiName As String = Path.Combine(strApplicatonPath, "begriffe_1.txt")

        Try
            fsDatei = New FileStream(strDateiName, FileMode.Open)
            srDatei = New StreamReader(fsDatei)
            With Form1
                Do Until srDatei.Peek() = -1
                    strAktZeile = srDatei.ReadLine()
                    .LstAlle.Items.Add(strAktZeile)
                Loop
            End With
            srDatei.Close()
        Catch ex As Exception
            MessageBox.Show("Fehler:" + vbNewLine + ex.Message, "Begriffe raten", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Module
