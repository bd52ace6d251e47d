''' <summary>
''' Collects the items of one panel type for its .typ file, each with its option list in SO, and
''' the panel-type records an import reads. oType is a scratch list for the item being loaded.
''' </summary>
Public Class cTypeStructure
    Public iType() As ItemType
    Public oType() As OptionType
    ''' <summary>
    ''' Starts at -1 so the first LoadItemType writes index 0.
    ''' </summary>
    Public itemTypeCount As Integer = -1
    Public SLCounter As Integer
    Private SLCounter_Tile As Integer
    Private SLCounter_AddOn As Integer

    Public Structure OptionType
        Dim ISL As String
        Dim IOG As String
        Dim ION As String
        Dim IOD As String
        Dim IOP As String
        Dim soEND As String
    End Structure

    ''' <summary>
    ''' A special element's notes, written to the .typ only when Special is set.
    ''' </summary>
    Public Structure SpecialType
        Dim Special As Boolean
        Dim IXX As String
        Dim INL As String
        Dim INE As String
    End Structure

    Public Structure ItemType
        Implements IComparable
        Dim IT As String
        Dim ITP As String
        Dim ITD As String
        Dim SP As SpecialType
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
        ''' Orders by IOR, then by ISD when IOR is equal.
        ''' </summary>
        Public Function CompareTo(ByVal obj As Object) As Integer Implements System.IComparable.CompareTo
            Dim other As ItemType = obj
            Dim result As Integer = IOR.CompareTo(other.IOR)
            If result = 0 Then result = ISD.CompareTo(other.ISD)
            Return result
        End Function
    End Structure

    ''' <summary>
    ''' One panel type of an imported SIF: its product lines and its type lines.
    ''' </summary>
    Public Structure PanelType
        Dim PN As String
        Dim PD As String
        Dim PL As String
        Dim WT As String
        Dim VO As String
        Dim TPN As String
        Dim TPD As String
        Dim TFR As String
        Dim TMC As String
        Dim THT As String
        Dim TTH As String
    End Structure

    ''' <summary>
    ''' Caches the tile and add-on option maxima that LoadItemType uses and returns the larger.
    ''' </summary>
    Public Function FindSLCounter() As Integer
        SLCounter_Tile = SLTableCounter()
        SLCounter_AddOn = SLTableCounter(True)
        If SLCounter_Tile > SLCounter_AddOn Then Return SLCounter_Tile
        Return SLCounter_AddOn
    End Function

    ''' <summary>
    ''' Appends one item: tile cTile(I), or add-on cPanel(I) when Stacking. A Special tile also
    ''' carries its special notes.
    ''' </summary>
    Public Sub LoadItemType(ByVal I As Integer, ByVal tp As String, ByVal td As String, _
                            ByVal vt As Integer, ByVal sd As Integer, ByVal H As String, _
                            ByVal placeHold As Boolean, ByVal Stacking As Boolean, ByVal Special As Boolean)
        Dim Counter As Integer
        Dim SLMax As Integer
        itemTypeCount += 1
        ReDim Preserve iType(itemTypeCount)
        If Stacking Then
            Counter = cPanel(I).FrameON_Counter
            SLMax = SLCounter_AddOn
        Else
            Counter = cTile(I).TileON_Counter
            SLMax = SLCounter_Tile
        End If
        If Counter > 0 Then LoadOptionType(I, Stacking)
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
            If Special And Not Stacking Then
                .SP.Special = True
                .SP.IXX = cTile(I).Specials.sCustomerRequest
                .SP.INL = cTile(I).Specials.sSIFNote
                .SP.INE = cTile(I).Specials.sReportNote
            End If
            If placeHold Or Counter = 0 Then
                .SO = Nothing
            Else
                ReDim .SO(SLCounter)
                For I1 As Integer = 1 To SLCounter
                    If I1 <= SLMax Then .SO(I1) = oType(I1)
                Next I1
            End If
            .itEND = "IT"
        End With
    End Sub

    Public Sub SortItemTypeStructure()
        Array.Sort(iType)
    End Sub

    ''' <summary>
    ''' The largest option counter among placed tiles 0 to 14, or among visible add-ons 1 to 4.
    ''' </summary>
    Public Function SLTableCounter(Optional ByVal Stacking As Boolean = False) As Integer
        Dim I As Integer
        Dim ST As Integer = 0
        If Not Stacking Then
            For I = 0 To 14
                If cTile(I).Placed AndAlso cTile(I).TileON_Counter > ST Then ST = cTile(I).TileON_Counter
            Next
        Else
            For I = 1 To 4
                If cPanel(I).Visible AndAlso cPanel(I).FrameON_Counter > ST Then ST = cPanel(I).FrameON_Counter
            Next
        End If
        Return ST
    End Function

    ''' <summary>
    ''' Flattens the groups and levels of tile (or add-on) I into oType from slot 1 upward.
    ''' </summary>
    Public Sub LoadOptionType(ByVal I As Integer, Optional ByVal Stacking As Boolean = False)
        Dim IG As Integer, I1 As Integer
        Dim I2 As Integer = 1
        Dim Groups As Integer
        Dim Levels() As Integer
        Dim sif As PanelBuilderLib.cSifDataStructure.SIFDataStructure
        ReDim oType(SLCounter)
        If Stacking Then
            Groups = cPanel(I).GTable_Counter : Levels = cPanel(I).FrameON_Level : sif = cPanel(I).sifData
        Else
            Groups = cTile(I).GTable_Counter : Levels = cTile(I).TileON_Level : sif = cTile(I).sifData
        End If
        For IG = 1 To Groups
            For I1 = 1 To Levels(IG)
                oType(I2).ISL = CStr(I1 - 1)
                oType(I2).IOG = sif.OGs(IG, I1)
                oType(I2).ION = sif.ONs(IG, I1)
                oType(I2).IOD = sif.ODs(IG, I1)
                oType(I2).IOP = sif.OLs(IG, I1)
                oType(I2).soEND = "ISL"
                I2 += 1
            Next I1
        Next IG
    End Sub

End Class
