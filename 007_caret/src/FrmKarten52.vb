''' <summary>
''' Declares a public class that adds no members or behavior here.
''' </summary>
Public Class FrmKarten52

End Class
