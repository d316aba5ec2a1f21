''' <summary>
''' Declares a public class that has no members, fields or methods of its own.
''' </summary>
Public Class FrmEinsiedler

End Class
