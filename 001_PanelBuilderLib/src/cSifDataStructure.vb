''' <summary>
''' Declares a nested structure that groups seven string fields with five two-dimensional string
''' arrays; the class adds no other members.
''' </summary>
Public Class cSifDataStructure



    ''' <summary>
    ''' Array fields start as Nothing until dimensioned.
    ''' </summary>
    Public Structure SIFDataStructure
        Dim PD As String
        Dim PL As String
        Dim WT As String
        Dim PZ As String
        Dim IM As String
        Dim CG As String
        Dim VO As String
        ''' <summary>
        ''' Assigning this structure copies the array references only, so both copies share and
        ''' change the same arrays.
        ''' </summary>
        Dim ONs(,) As String
        Dim ODs(,) As String
        Dim OGs(,) As String
        Dim OLs(,) As String
        Dim OriginalON(,) As String

    End Structure

End Class
