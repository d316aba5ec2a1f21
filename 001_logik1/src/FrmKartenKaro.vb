''' <summary>
''' Form class whose body declares no members, fields or event handlers.
''' </summary>
Public Class FrmKartenKaro
End Class
