''' <summary>
''' Declares a public class that has no fields, methods or event handlers.
''' </summary>
Public Class Form1

End Class
