''' <summary>
''' Empty public class that declares no fields, methods or state.
''' </summary>
Public Class Form1

End Class
