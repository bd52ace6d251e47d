''' <summary>
''' The nested PriceLine structure holds the PD and PL text plus option arrays that getPL sizes to
''' ON_Count.
''' </summary>
Public Class cPriceLineInfoStructure
    Structure PriceLine
        Dim PD As String
        Dim PL As String
        Dim ON_Count As Integer
        Dim ONs() As String
        Dim ODs() As String
        Dim OGs() As String
        Dim OLs() As String

    End Structure


End Class
