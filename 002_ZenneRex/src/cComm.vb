''' <summary>
''' Empty class with no fields, methods or other members declared.
''' </summary>
Public Class cComm

End Class
