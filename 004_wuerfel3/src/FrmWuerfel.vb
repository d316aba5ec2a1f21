''' <summary>
''' Declares the public class FrmWuerfel, which defines no members here.
''' </summary>
Public Class FrmWuerfel

End Class
