''' <summary>
''' Declares a public class named Form1 that defines no members or behavior.
''' </summary>
Public Class Form1
End Class
