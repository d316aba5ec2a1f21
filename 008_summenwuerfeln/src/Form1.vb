''' <summary>
''' Declares a public class whose body defines no fields or methods.
''' </summary>
Public Class Form1

End Class
