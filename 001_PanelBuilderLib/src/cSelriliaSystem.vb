''' <summary>
''' The Selrilia system object the TLE designer keeps in mDeclare.cSelrilia. No caller uses a
''' member of it yet.
''' </summary>
Public Class cSelriliaSystem

End Class
