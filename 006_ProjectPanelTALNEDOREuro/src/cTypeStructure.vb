''' <summary>
''' Builds a list of item records, each carrying its own option levels, and sorts it. FindSLCounter
''' scans tiles and stack-on panels for the most option levels. That count, stored in SLCounter,
''' sets the size of the option arrays. LoadItemType appends one item to iType and calls
''' LoadOptionType to refill the shared oType buffer from a tile or a panel. It then copies that
''' buffer into the item's SO array. SortItemTypeStructure orders the finished list by IOR and then
''' ISD.
''' </summary>
Public Class cTypeStructure
    Public iType() As ItemType
    Public oType() As OptionType
    ''' <summary>
    ''' Starts at -1, so the first LoadItemType call grows iType to a single element and writes it
    ''' at index 0.
    ''' </summary>
    Public itemTypeCount As Integer = -1

    ''' <summary>
    ''' Must hold the option-level count before LoadItemType or LoadOptionType runs, since both size
    ''' their arrays from it.
    ''' </summary>
    Public SLCounter As Integer
    ''' <summary>
    ''' Set only by FindSLCounter; gives the number of SO entries that get copied from oType for
    ''' tile items.
    ''' </summary>
    Private SLCounter_Tile As Integer
    Private SLCounter_AddOn As Integer

    Private myDirection As Direction
    Public Enum Direction As Integer
        Descending = -1
        Ascending = 1
    End Enum

    Public Sub New()
        sortBydeir = Direction.Ascending
    End Sub

    Public Property sortBydeir As Direction
        Get
            Return myDirection
        End Get
        Set(value As Direction)
            myDirection = value
        End Set
    End Property

    Public Sub LoadItemType(ByVal I As Integer, ByVal tp As String, ByVal td As String, ByVal vt As Integer, ByVal sd As Integer, _
                                   ByVal H As String, Optional ByVal placeHold As Boolean = False,
                                   Optional ByVal Stacking As Boolean = False)
        'determine SOptionTypes
        itemTypeCount += 1
        ' ReDim Preserve grows the array by one and keeps the items already loaded.
        ReDim Preserve iType(itemTypeCount)

        If Not Stacking Then
            If cTile(I).TileON_Counter > 0 Then
                ' Overwrites oType, so each item's options must be copied into SO before the next
                ' item is loaded.
                LoadOptionType(I)
            End If
            With iType(itemTypeCount)
                .IT = "Item" : .ITP = tp : .ITD = td : .IOR = vt : .ISD = sd : .IHT = H
                .IFR = "" : .IFS = "" : .IMG = "" : .ICG = "" 'extra fields for tradeshows
                If placeHold Then
                    .SO = Nothing
                ElseIf cTile(I).TileON_Counter > 0 Then
                    ' SO runs from 0 to SLCounter, but only indexes from 1 up are filled. For
                    ' example, with SLCounter 5 and SLCounter_Tile 3, SO(1) to SO(3) come from
                    ' oType and SO(4) and SO(5) are left as Nothing.
                    ReDim .SO(SLCounter)
                    For c As Integer = 1 To SLCounter
                        If c > SLCounter_Tile Then
                            .SO(c) = Nothing
                        Else
                            .SO(c) = oType(c)
                        End If
                    Next
                Else
                    .SO = Nothing
                End If
                .itEND = "IT"
            End With
        Else
            ' find if option exists for this tile
            If cPanel(I).FrameON_Counter > 0 Then
                ' Same steps as the tile branch, but it reads the panel's frame counters and caps
                ' the copy at SLCounter_AddOn.
                LoadOptionType(I, True)
                'option collection individually needed
            End If
            With iType(itemTypeCount)
                .IT = "Item" : .ITP = tp : .ITD = td : .IOR = vt : .ISD = sd : .IHT = H
                .IFR = "" : .IFS = "" : .IMG = "" : .ICG = "" 'extra fields for tradeshows
                If placeHold Then
                    .SO = Nothing
                ElseIf cPanel(I).FrameON_Counter > 0 Then
                    ReDim .SO(SLCounter)
                    For c As Integer = 1 To SLCounter
                        If c > SLCounter_AddOn Then
                            .SO(c) = Nothing
                        Else
                            .SO(c) = oType(c)
                        End If
                    Next
                Else
                    .SO = Nothing
                End If
                .itEND = "IT"
            End With
        End If

    End Sub

    ''' <summary>
    ''' One item record. SO holds its option levels, and CompareTo sets its place when sorted.
    ''' </summary>
    Public Structure ItemType
        Implements IComparable

        Public IT As String   'Item Title
        Public ITP As String
        Public ITD As String
        Public IOR As Integer
        Public ISD As Integer
        Public IHT As String   ' HEIGHT
        Public IFR As String 'From  tradeshow
        Public IFS As String ' FindSIte Tradeshow
        Public IMG As String 'ICON tradeshows
        Public ICG As String
        Public SO() As OptionType 'Style Level
        Public itEND As String   'Style End

        Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
            Dim result As Integer
            ' CType throws if obj is not an ItemType.
            Dim compareitemType As itemType = CType(obj, itemType)

            ' Sort for order as given by vtypes list in project engineer setup
            result = IOR.CompareTo(compareitemType.IOR)
            If result <> 0 Then
                Return result
            End If

            ' Sort for description order as given by ISD, set in sif_sql module
            Return ISD.CompareTo(compareitemType.ISD)

        End Function
    End Structure

    Public Sub SortItemTypeStructure()
        ' Ascending by IOR, then by ISD. Needs at least one LoadItemType call first, because
        ' before that iType is Nothing and Array.Sort throws.
        Array.Sort(iType)
    End Sub


    ''' <summary>
    ''' Stores both per-source maxima for LoadItemType's copy limits and returns the larger one,
    ''' which is meant for SLCounter.
    ''' </summary>
    Public Function FindSLCounter() As Integer
        SLCounter_Tile = SLTableCounter()
        SLCounter_AddOn = SLTableCounter(True)
        If SLCounter_Tile > SLCounter_AddOn Then
            Return SLCounter_Tile
        Else : Return SLCounter_AddOn
        End If

    End Function
    ''' <summary>
    ''' The function name serves as a running maximum, starting at 0, so the result is 0 when no
    ''' placed tile or visible panel has options.
    ''' </summary>
    Public Function SLTableCounter(Optional ByVal Stacking As Boolean = False) As Integer
        'calculate the number of option levels for any item.
        ' This value is used in constructing the dynamic arrays oType and iType
        Dim i As Integer
        Dim j As Integer

        If Not Stacking Then
            ' Checks tiles 0 to 14, counting only those that are placed.
            For i = 0 To 14                 'Start this array at 0
                With cTile(i)
                    If .Placed AndAlso .TileON_Counter > 0 Then 'this tile requires options
                        j = .TileON_Counter
                        If j > SLTableCounter Then SLTableCounter = j
                    End If
                End With
            Next i
        Else
            ' Checks stack-on slots 1 to 4, skipping slot 0, and counts only visible panels.
            For i = 1 To 4                 'current StackOn was Placed in an array
                With cPanel(i)
                    If .Visible AndAlso .FrameON_Counter > 0 Then
                        j = .FrameON_Counter
                        If j > SLTableCounter Then SLTableCounter = j
                    End If
                End With
            Next i
        End If
    End Function
    ''' <summary>
    ''' Writes one entry per option level, walking groups in order with OCounter running on across
    ''' them. For example, groups with 2 and 1 levels give ISL "0", "1", "0" in oType(1) to
    ''' oType(3).
    ''' </summary>
    Public Sub LoadOptionType(ByVal I As Integer, Optional ByVal Stacking As Boolean = False) 'Tile = Stacking
        'This routine loads the dynamic array optionType

        Dim ListG As Integer    'Column Group Counter 1
        Dim ListL As Integer    'Option Level Counter
        Dim OCounter As Integer = 1
        ' Holds indexes 0 to SLCounter and filling starts at 1, so the levels summed over all
        ' groups must not be more than SLCounter.
        ReDim oType(SLCounter)
        If Not Stacking Then
            With cTile(I)
                For ListG = 1 To .GTable_Counter
                    For ListL = 1 To .TileON_Level(ListG)

                        ' ISL stores the level number starting from zero, as a string.
                        oType(OCounter).ISL = CStr(ListL - 1)
                        oType(OCounter).IOG = .sifData.OGs(ListG, ListL)
                        oType(OCounter).ION = .sifData.ONs(ListG, ListL)
                        oType(OCounter).IOD = .sifData.ODs(ListG, ListL)
                        oType(OCounter).IOP = .sifData.OLs(ListG, ListL)
                        oType(OCounter).soEND = "ISL"
                        OCounter += 1

                    Next ListL
                Next ListG
            End With
        Else ' Stacking
            With cPanel(I)
                For ListG = 1 To .GTable_Counter
                    For ListL = 1 To .FrameON_Level(ListG)
                        oType(OCounter).ISL = CStr(ListL - 1)
                        oType(OCounter).IOG = .sifdata.OGs(ListG, ListL)
                        oType(OCounter).ION = .sifdata.ONs(ListG, ListL)
                        oType(OCounter).IOD = .sifdata.ODs(ListG, ListL)
                        oType(OCounter).IOP = .sifdata.OLs(ListG, ListL)
                        oType(OCounter).soEND = "ISL"
                        OCounter += 1

                    Next ListL
                Next ListG
            End With
        End If
    End Sub

    Public Structure OptionType '- List of options for an item
        Public ISL As String
        Public IOG As String
        Public ION As String
        Public IOD As String
        Public IOP As String
        Public soEND As String   'Style End
    End Structure


End Class
