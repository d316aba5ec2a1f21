''' <summary>
''' Declares a public class whose body here defines no members, fields or methods.
''' </summary>
Public Class FrmWuerfel

End Class
