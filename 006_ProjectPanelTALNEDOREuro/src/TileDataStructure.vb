''' <summary>
''' The type of InsertTile's Row_Data local, which reads none of its members.
''' </summary>
Public Class TileDataStructure
End Class
