''' <summary>
''' Declares the public class FrmHangMan with an empty body.
''' </summary>
Public Class FrmHangMan
End Class
