''' <summary>
''' Declares no members, so it adds nothing beyond its type name.
''' </summary>
Public Class Class1

End Class
