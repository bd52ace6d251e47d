''' <summary>
''' Builds a growable array of item records, each filled from one indexed tile (cTile) or, when
''' Stacking is set, one panel (cPanel), and then sorts the items by IOR and then ISD. FindSLCounter
''' scans the placed tiles and visible panels for their largest ON counters and keeps both maxima,
''' which LoadItemType later uses as cut-offs. SLCounter is read here but never assigned, so it must
''' be set before LoadItemType runs, because both the shared oType buffer and each item's SO array
''' are sized from it. oType is a scratch buffer that is rebuilt for every item, and each item
''' copies its rows straight away.
''' </summary>
Public Class cTypeStructure
    Public iType() As ItemType
    Public oType() As OptionType
    ''' <summary>
    ''' -1 means no items yet; LoadItemType increments this before use, so the first item lands at
    ''' index 0 and iType always has itemTypeCount + 1 entries.
    ''' </summary>
    Public itemTypeCount As Integer = -1
    Public SLCounter As Integer

    Public Sub New()
        sortBydeir = Direction.Ascending
    End Sub

    Public Enum Direction
        Descending = -1
        Ascending = 1
    End Enum

    Public Structure OptionType
        Dim ISL As String
        Dim IOG As String
        Dim ION As String
        Dim IOD As String
        Dim IOP As String
        Dim soEND As String
    End Structure

    Public Structure ItemType
        Implements IComparable
        Dim IT As String
        Dim ITP As String
        Dim ITD As String
        Dim IOR As Integer
        Dim ISD As Integer
        Dim IHT As String
        Dim IFR As String
        Dim IFS As String
        Dim IMG As String
        Dim ICG As String
        Dim SO() As OptionType
        Dim itEND As String

        ''' <summary>
        ''' Orders items by IOR, and by ISD when IOR ties; for example (IOR 2, ISD 5) against (IOR
        ''' 2, ISD 3) gives a positive result, so the second item sorts first.
        ''' </summary>
        Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
            Dim other As ItemType = obj
            Dim result As Integer
            result = IOR.CompareTo(other.IOR)
            If result = 0 Then
                result = ISD.CompareTo(other.ISD)
            End If
            Return result
        End Function
    End Structure

    Private myDirection As Direction
    Public Property sortBydeir() As Direction
        Get
            Return (myDirection)
        End Get
        Set(ByVal Value As Direction)
            myDirection = Value
        End Set
    End Property

    Private SLCounter_Tile As Integer
    Private SLCounter_AddOn As Integer
    ''' <summary>
    ''' Stores the largest tile and panel ON counters for LoadItemType's cut-offs and returns the
    ''' larger one; for example a tile maximum of 3 and a panel maximum of 5 returns 5.
    ''' </summary>
    Public Function FindSLCounter() As Integer
        SLCounter_Tile = SLTableCounter()
        SLCounter_AddOn = SLTableCounter(True)
        If SLCounter_Tile > SLCounter_AddOn Then Return (SLCounter_Tile)
        Return (SLCounter_AddOn)
    End Function

    Public Sub LoadItemType(ByVal I As Integer, ByVal tp As String, ByVal td As String, _
                            ByVal vt As Integer, ByVal sd As Integer, ByVal H As String, _
                            Optional ByVal placeHold As Boolean = False, _
                            Optional ByVal Stacking As Boolean = False)
        itemTypeCount += 1
        ' Grows iType by one slot and keeps the items already loaded.
        ReDim Preserve iType(itemTypeCount)
        If Not Stacking Then
            ' oType is rebuilt from this tile's tables even for a placeholder, so afterwards it
            ' always holds the rows of the latest item loaded.
            If cTile(I).TileON_Counter > 0 Then Call LoadOptionType(I)
            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
                .IOR = vt
                .ISD = sd
                .IHT = H
                .IFR = ""
                .IFS = ""
                .IMG = ""
                .ICG = ""
                If placeHold Then
                    .SO = Nothing
                Else
                    If cTile(I).TileON_Counter > 0 Then
                        ' SO gets SLCounter + 1 slots, and index 0 stays empty because oType rows
                        ' start at 1.
                        iType(itemTypeCount).SO = New OptionType(SLCounter) {}
                        For I1 As Integer = 1 To SLCounter
                            ' Rows past the largest tile count are blanked instead of copied, so
                            ' with SLCounter 5 and SLCounter_Tile 3, slots 4 and 5 stay empty.
                            If I1 > SLCounter_Tile Then
                                .SO(I1) = Nothing
                            Else
                                .SO(I1) = oType(I1)
                            End If
                        Next I1
                    Else
                        .SO = Nothing
                    End If
                End If
                .itEND = "IT"
            End With
        Else
            If cPanel(I).FrameON_Counter > 0 Then Call LoadOptionType(I, True)
            With iType(itemTypeCount)
                .IT = "Item"
                .ITP = tp
                .ITD = td
                .IOR = vt
                .ISD = sd
                .IHT = H
                .IFR = ""
                .IFS = ""
                .IMG = ""
                .ICG = ""
                If placeHold Then
                    .SO = Nothing
                Else
                    If cPanel(I).FrameON_Counter > 0 Then
                        iType(itemTypeCount).SO = New OptionType(SLCounter) {}
                        For I1 As Integer = 1 To SLCounter
                            ' Uses the same cut-off as the tile branch, based on the largest panel
                            ' count.
                            If I1 > SLCounter_AddOn Then
                                .SO(I1) = Nothing
                            Else
                                .SO(I1) = oType(I1)
                            End If
                        Next I1
                    Else
                        .SO = Nothing
                    End If
                End If
                .itEND = "IT"
            End With

        End If
    End Sub

    ''' <summary>
    ''' Array.Sort relies on CompareTo, so the items end up ascending by IOR and then ISD, and for
    ''' Descending the whole array is reversed afterwards. iType is Nothing until the first
    ''' LoadItemType call. Array.Sort is not stable, so items with equal IOR and ISD may change
    ''' order.
    ''' </summary>
    Public Sub SortItemTypeStructure()
        Array.Sort(iType)
        If sortBydeir = Direction.Descending Then Array.Reverse(iType)
    End Sub

    ''' <summary>
    ''' Returns the largest ON counter among placed tiles 0 to 14, or among visible panels 1 to 4
    ''' when Stacking is set, and returns 0 when none qualify.
    ''' </summary>
    Public Function SLTableCounter(Optional ByVal Stacking As Boolean = False) As Integer
        Dim I As Integer
        Dim aSLCounter As Integer
        Dim ST As Integer = 0
        If Not Stacking Then
            For I = 0 To 14
                With cTile(I)
                    If .Placed Then
                        If .TileON_Counter > 0 Then
                            aSLCounter = .TileON_Counter
                            If aSLCounter > ST Then ST = aSLCounter
                        End If
                    End If
                End With
            Next
        Else
            For I = 1 To 4
                With cPanel(I)
                    If .Visible Then
                        If .FrameON_Counter > 0 Then
                            aSLCounter = .FrameON_Counter
                            If aSLCounter > ST Then ST = aSLCounter
                        End If
                    End If
                End With
            Next
        End If
        Return (ST)
    End Function

    Public Sub LoadOptionType(ByVal I As Integer, Optional ByVal Stacking As Boolean = False)
        Dim IG As Integer, I1 As Integer
        Dim I2 As Integer = 1
        ' Reallocates oType with empty SLCounter + 1 slots and discards the previous item's rows.
        ReDim oType(SLCounter)
        If Not Stacking Then
            With cTile(I)
                ' Flattens the group tables in order, first every level of group 1 and then group
                ' 2 and so on, into consecutive slots from 1; for example, groups with 2 and 1
                ' levels fill slots 1 to 3.
                For IG = 1 To .GTable_Counter
                    For I1 = 1 To .TileON_Level(IG)

                        ' ISL holds the zero-based level within its group, stored as text.
                        oType(I2).ISL = I1 - 1
                        oType(I2).IOG = .sifData.OGs(IG, I1)
                        oType(I2).ION = .sifData.ONs(IG, I1)
                        oType(I2).IOD = .sifData.ODs(IG, I1)
                        oType(I2).IOP = .sifData.OLs(IG, I1)
                        oType(I2).soEND = "ISL"
                        I2 += 1
                    Next I1
                Next IG
            End With
        Else
            With cPanel(I)
                ' Uses the same flattening as the tile branch, with FrameON_Level giving each
                ' group's level count.
                For IG = 1 To .GTable_Counter
                    For I1 = 1 To .FrameON_Level(IG)

                        oType(I2).ISL = I1 - 1
                        oType(I2).IOG = .sifData.OGs(IG, I1)
                        oType(I2).ION = .sifData.ONs(IG, I1)
                        oType(I2).IOD = .sifData.ODs(IG, I1)
                        oType(I2).IOP = .sifData.OLs(IG, I1)
                        oType(I2).soEND = "ISL"
                        I2 += 1
                    Next I1
                Next IG
            End With

        End If

    End Sub

End Class
