Imports System.Runtime.InteropServices
Public Class cGaldaLinPanel
    Public RacewayCover As Boolean
    Public RacewayPartNumber As String = "MPRC"
    Public FrameON_Counter As Integer
    Public FrameOptions As String
    Public FrameOptionDescriptions As String
    Public GTable_Counter As Integer
    Public FrameON_Level() As Integer
    Public TopTrimOption As New cSifDataStructure.SIFDataStructure
    Public TopTrimON_Counter As Integer
    Public TopTrimOptions As String
    Public TopTrimOptiondescriptions As String
    Public TopTrim_Gtable_Counter As Integer
    Public TopTrimON_Level() As Integer
    Public sifData As New cSifDataStructure.SIFDataStructure

    Private Panel_Color As System.Drawing.Color
    Private Panel_ColorACAD As String
    Private Panel_Height As PanelHeights
    Private Panel_PartNumber As String
    Private Panel_Type As PanelTypes
    Private Door_Handle As DoorHandles = DoorHandles.Lever_NoLock
    Private Top_Trim As TopTrims = TopTrims.N
    Private Panel_TopTrim_Partnumber As String
    Private Panel_TopTrim_Option As Boolean
    Private Panel_Visible As Boolean
    Private Panel_DoorRightSwing As Boolean
    Private Panel_DoorKnob As Boolean
    Private Panel_Index As Integer
    Private Panel_TopCap As String
    Private StackCount As Integer
    Private StackOn_Top As Integer
    Private Panel_Complete As Boolean
    Private Panel_TypeDescr As String

#Region "Properties"
    Public ReadOnly Property typeName() As String
        Get
            Return strPanelTypeName
        End Get
    End Property

    Public Property TypeDescription() As String
        Get
            Return Panel_TypeDescr
        End Get
        Set(ByVal value As String)
            Panel_TypeDescr = value
        End Set
    End Property

    Public Property Complete() As Boolean
        Get
            Return Panel_Complete
        End Get
        Set(ByVal value As Boolean)
            Panel_Complete = value
        End Set
    End Property

    Public Property PanelColor() As System.Drawing.Color
        Get
            Return Panel_Color
        End Get
        Set(ByVal value As System.Drawing.Color)
            Panel_Color = value
        End Set
    End Property

    Public Property PanelACADColor() As String
        Get
            Return Panel_ColorACAD
        End Get
        Set(ByVal value As String)
            Panel_ColorACAD = value
        End Set
    End Property

    Public Property DoorSwingRight() As Boolean
        Get
            Return Panel_DoorRightSwing
        End Get
        Set(ByVal value As Boolean)
            Panel_DoorRightSwing = value
        End Set
    End Property

    Public Property DoorKnob() As Boolean
        Get
            Return Panel_DoorKnob
        End Get
        Set(ByVal value As Boolean)
            Panel_DoorKnob = value
        End Set
    End Property

    Public Property StackOnCount() As Integer
        Get
            Return StackCount
        End Get
        Set(ByVal value As Integer)
            StackCount = value
        End Set
    End Property

    Public Property StackOnTop() As Integer
        Get
            Return StackOn_Top
        End Get
        Set(ByVal value As Integer)
            StackOn_Top = value
        End Set
    End Property

    Public Property Index() As Integer
        Get
            Return Panel_Index
        End Get
        Set(ByVal value As Integer)
            Panel_Index = value
        End Set
    End Property

    Public Property PartNumber() As String
        Get
            Return Panel_PartNumber
        End Get
        Set(ByVal value As String)
            Panel_PartNumber = value
        End Set
    End Property

    Public Property Visible() As Boolean
        Get
            Return Panel_Visible
        End Get
        Set(ByVal value As Boolean)
            Panel_Visible = value
        End Set
    End Property

    Public Property TopTrimOptionComplete() As Boolean
        Get
            Return Panel_TopTrim_Option
        End Get
        Set(ByVal value As Boolean)
            Panel_TopTrim_Option = value
        End Set
    End Property

    Public Property TopTrimPartnumber() As String
        Get
            Return Panel_TopTrim_Partnumber
        End Get
        Set(ByVal value As String)
            Panel_TopTrim_Partnumber = value
        End Set
    End Property

    Public Property TopTrim() As TopTrims
        Get
            Return Top_Trim
        End Get
        Set(ByVal value As TopTrims)
            Top_Trim = value
            ' Choosing N clears the top trim data, and TopTrimOption becomes Nothing. Readers must
            ' check for Nothing, because choosing T or S afterwards does not create a new
            ' TopTrimOption.
            If Top_Trim = TopTrims.N Then
                TopTrimON_Counter = 0
                TopTrimOption = Nothing
                TopTrimOptiondescriptions = Nothing
            End If
        End Set
    End Property

    Public Property DoorHandle() As DoorHandles
        Get
            Return Door_Handle
        End Get
        Set(ByVal value As DoorHandles)
            Door_Handle = value
        End Set
    End Property

    Public Property pHeight() As PanelHeights
        Get
            Return Panel_Height
        End Get
        Set(ByVal value As PanelHeights)
            Panel_Height = value
        End Set
    End Property

    Public ReadOnly Property pHeightSTR() As String
        Get
            Return mPanelInfo.ConvertPanelHeight_PH_STR(Panel_Height)
        End Get
    End Property

    Public Property pHeightTotal() As PanelHeights
        Get
            Return mPanelInfo.TotalHeight
        End Get
        Set(ByVal value As PanelHeights)
            mPanelInfo.TotalHeightSTR = mPanelInfo.ConvertPanelHeight_PH_STR(value)
            mPanelInfo.TotalHeight = value
        End Set
    End Property

    Public Property pHeightTotalSTR() As String
        Get
            Return mPanelInfo.TotalHeightSTR
        End Get
        Set(ByVal value As String)
            MsgBox("The property 'pHeightTotalSTR' is Read-Only." & vbCr & "Use the 'pHeightTotalSTR' property instead.", MsgBoxStyle.Exclamation, "  Can't Modify Property")
        End Set
    End Property

    Public Property Type() As PanelTypes
        Get
            Return Panel_Type
        End Get
        Set(ByVal value As PanelTypes)
            Panel_Type = value
            ' Setting Type overwrites the colour for power, modular power, add-on, over and door
            ' panels. Set a custom colour after Type. Every other type keeps its current colour.
            Select Case Panel_Type
                Case PanelTypes.Power_Panel, PanelTypes.Modular_Power_Panel, PanelTypes.AddOn
                    PanelColor = cColor.panelColordefault
                    Panel_ColorACAD = "008"
                Case PanelTypes.Over_Panel
                    PanelColor = cColor.tileColorGlazed
                    Panel_ColorACAD = "131"
                Case PanelTypes.Door_Panel
                    PanelColor = cColor.tileColorWood
                    Panel_ColorACAD = "044"
                Case PanelTypes.PT_None
                Case PanelTypes.Standard_Panel
            End Select
        End Set
    End Property
#End Region

#Region "Methods"
    ''' <summary> Add a stack-on panel on top of the base panel (at most 4) </summary>
    Public Sub AddOn_Add(ByVal StackOnHeight As PanelHeights, ByVal PanelType As PanelTypes)
        ' cPanel(0) is the base panel and holds the stack count for the whole stack. Stack-ons
        ' live in cPanel(1) to cPanel(4), which is the same range SLTableCounter scans.
        If cPanel(0).StackOnCount >= 4 Then Exit Sub

        Dim stackIndex As Integer
        Dim stackHeight As PanelHeights = StackOnHeight

        ' The count goes up before it is used as an index, so the first stack-on goes to cPanel(1)
        ' and never overwrites the base at cPanel(0).
        cPanel(0).StackOnCount += 1
        stackIndex = cPanel(0).StackOnCount
        cPanel(stackIndex).Type = PanelType
        cPanel(stackIndex).pHeight = stackHeight
        cPanel(stackIndex).PartNumber = mPanelInfo.FindPartNumber_Panel(PanelType, mPanelInfo.ConvertPanelHeight_PH_STR(stackHeight), "XX")
        typeChanged = True
    End Sub

    ''' <summary> The total height of the first two stack-on panels </summary>
    Public Function Find_TotalHeight_StackOns() As PanelHeights
        ' Both heights are parsed as Short, so a height text that is not numeric throws. The sum
        ' goes back through the converter, so it must be a height the converter knows. cPanel(2)
        ' is read even when only one stack-on exists.
        Dim totalHeight As Short = CShort(cPanel(1).pHeightSTR) + CShort(cPanel(2).pHeightSTR)
        Return mPanelInfo.ConvertPanelHeight_STR_PH(CStr(totalHeight))
    End Function

    ''' <summary> The total height of all stack-on panels as text </summary>
    Public Function Find_TotalHeight_StackOnsSTR() As String
        Dim stackIndex As Integer
        Dim totalHeight As Short

        ' StackOnCount is read from this instance, while AddOn_Add keeps the count on cPanel(0).
        ' With a count of 0 the loop is skipped and "0" is returned. A sum above 32767 throws
        ' OverflowException.
        For stackIndex = 1 To StackOnCount
            totalHeight += CShort(cPanel(stackIndex).pHeightSTR)
        Next

        Return CStr(totalHeight)
    End Function
#End Region

#Region "Enum"

    ''' <summary>
    ''' There is no 0 member, which is why Door_Handle starts at Lever_NoLock.
    ''' </summary>
    Enum DoorHandles
        Ball = 1
        Lever_Deadbolt = 2
        Lever_NoLock = 3
        None = 9
    End Enum

    Enum TopTrims
        T = 1
        S = 2
        ''' <summary>
        ''' N is 0, so a TopTrims value that was never set reads as N.
        ''' </summary>
        N = 0
    End Enum

    'The panel Types that are available
    Enum PanelTypes
        PT_None
        Standard_Panel
        Power_Panel
        Modular_Power_Panel
        Super_Panel
        Door_Panel
        AddOn
        Over_Panel
        Glazed_Panel
        Cable_LayIn
    End Enum


    'Panel Height Multiples
    Enum PanelHeights
        PH_0 = 0
        PH_8 = 11
        PH_15 = 18
        PH_38 = 45
        PH_76 = 90
        PH_66 = 78
        PH_91 = 97
        PH_107 = 114
        PH_130 = 141
        PH_152 = 169
        PH_168 = 186
        PH_183 = 204
        PH_206 = 231
    End Enum

#End Region

End Class

''' <summary>
''' This class controls the HMI type used for creating
''' the dropdown items.  
''' </summary>
''' <remarks>This should be similar to the structure "item type" that is used in the HMI.</remarks>
Public Class cTypeStructure
#Region "Structures"
    Public iType() As ItemType
    Public oType() As OptionType
    Public itemTypeCount As Integer = -1

    Public Structure ItemType
        Implements System.IComparable


        ''' <summary>  The name "Item"  </summary>
        Public IT As String
        ''' <summary> Item Type Part Number "Tile Part Number" or "Address"  </summary>
        Public ITP As String
        ''' <summary> Item Type Description   </summary>
        Public ITD As String
        ''' <summary>  The name "Row"  </summary>
        Public IOR As Integer
        ''' <summary> Not Currently Used </summary>
        Public ISD As Integer
        ''' <summary> Height  </summary>
        Public IHT As String
        ''' <summary> Not Currently Used  </summary>
        Public IFR As String
        ''' <summary> Not Currently Used </summary>
        Public IFS As String
        ''' <summary> Image (Picture Box)</summary>
        Public IMG As String
        ''' <summary> Component Group (Picture Box) </summary>
        Public ICG As String
        ''' <summary> Option Type Structure </summary>
        Public SO() As OptionType
        ''' <summary>  "ITEND"  </summary>
        Public itEND As String

        ''' <summary>
        ''' Items sort by row (IOR) first, and ISD only breaks ties. Passing anything other than an
        ''' ItemType makes CType throw.
        ''' </summary>
        Public Function CompareTo(ByVal obj As Object) As Integer Implements IComparable.CompareTo
            Dim other As ItemType = CType(obj, ItemType)
            Dim i As Integer = Me.IOR.CompareTo(other.IOR)
            If i <> 0 Then Return i
            Return Me.ISD.CompareTo(other.ISD)
        End Function

    End Structure

    Public Structure OptionType
        ''' <summary> The tile level </summary>
        Public ISL As String
        ''' <summary> Option Group </summary>
        Public IOG As String
        ''' <summary> Option Number </summary>
        Public ION As String
        ''' <summary> Option Description </summary>
        Public IOD As String
        ''' <summary> Option Price </summary>
        Public IOP As String

        ''' <summary> "ISLEND" </summary>
        Public soEND As String
    End Structure
#End Region


#Region "Properties"
    ''' <summary> Determine if we are sorting the list in Ascending or descending order</summary>
    Public Enum Direction
        Descending = -1
        Ascending = 1
    End Enum

    Private myDirection As Direction

    Public Sub New()
        ' A new instance sorts ascending unless sortBydeir is changed.
        sortBydeir = Direction.Ascending
    End Sub

    ''' <summary> Property to set the sort direction</summary>
    Public Property sortBydeir() As Direction  ' -1 for Descending, 1 for ascendant
        Get
            Return myDirection
        End Get
        Set(ByVal value As Direction)
            myDirection = value
        End Set
    End Property
#End Region

#Region "Methods"
    Public SLCounter As Integer
    Private SLCounter_Tile As Integer
    Private SLCounter_AddOn As Integer

    ''' <summary> Check the SL values and return the highest SL counted </summary>
    ''' <returns> The highest SL count of the tiles and the Add-Ons </returns>
    ''' <remarks></remarks>
    Public Function FindSLCounter() As Integer
        SLCounter_Tile = SLTableCounter(False)
        SLCounter_AddOn = SLTableCounter(True)

        ' Returns the larger of the two counts, so one array length fits both tiles and add-ons.
        If SLCounter_Tile > SLCounter_AddOn Then Return SLCounter_Tile Else Return SLCounter_AddOn
    End Function

    ''' <summary> Load the ItemType </summary>
    ''' <remarks>This should be used after using the Parsing method and all the details have been Serialized</remarks>
    Public Sub LoadItemType(ByVal I As Integer, ByVal tp As String, ByVal td As String, _
                            ByVal vt As Integer, ByVal sd As Integer, _
                            ByVal H As String, Optional ByVal placeHold As Boolean = False, Optional ByVal Stacking As Boolean = False)
        ' itemTypeCount starts at -1, so the first item lands at index 0. Each call grows the
        ' array by one and keeps earlier items.
        itemTypeCount += 1
        ReDim Preserve iType(itemTypeCount)

        Dim SL As Integer

        ' SLCounter, SLCounter_Tile and SLCounter_AddOn must be set before this runs:
        ' FindSLCounter fills the last two, and its return value belongs in SLCounter.
        If Not Stacking Then
            If cTile(I).TileON_Counter > 0 Then LoadOptionType(I)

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
                ' A placeholder gets no options, even though LoadOptionType already ran for it
                ' above.
                If placeHold Then
                    .SO = Nothing
                ElseIf cTile(I).TileON_Counter > 0 Then 'Copy the Option Structure into the ItemType
                    ' Every item gets an SO array of the same length, SLCounter + 1, with index 0
                    ' unused. Slots past this tile's level count are padded with empty entries.
                    ' Example: SLCounter 5 and SLCounter_Tile 3 copy oType(1..3) and leave SO(4)
                    ' and SO(5) empty.
                    iType(itemTypeCount).SO = New OptionType(SLCounter) {}
                    For SL = 1 To SLCounter
                        If SL > SLCounter_Tile Then
                            .SO(SL) = Nothing 'Add nothing once you have copied all the SL values that come with a tile
                        Else
                            ' OptionType is a Structure, so this copies the value, and a later
                            ' ReDim of oType does not change it.
                            .SO(SL) = oType(SL) 'copy these records into the item-types
                        End If
                    Next
                Else
                    .SO = Nothing
                End If
                .itEND = "IT"
            End With
        Else
            If cPanel(I).FrameON_Counter > 0 Then LoadOptionType(I, True)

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
                ElseIf cPanel(I).FrameON_Counter > 0 Then 'Copy the Option Structure into the ItemType
                    iType(itemTypeCount).SO = New OptionType(SLCounter) {}
                    For SL = 1 To SLCounter
                        If SL > SLCounter_AddOn Then
                            .SO(SL) = Nothing 'Add nothing once you have copied all the SL values that come with an Add-On
                        Else
                            .SO(SL) = oType(SL) 'copy these records into the item-types
                        End If
                    Next
                Else
                    .SO = Nothing
                End If
                .itEND = "IT"
            End With
        End If
    End Sub

    ''' <summary> Sort the Item Type Structure first by the order row then by the ISD value </summary>
    Public Sub SortItemTypeStructure()
        ' Array.Sort is not stable, so items with equal IOR and ISD may change order. A Nothing
        ' iType throws ArgumentNullException.
        Array.Sort(iType)
        If myDirection = Direction.Descending Then Array.Reverse(iType)
    End Sub


    ''' <summary>
    ''' Check the SL values and return the highest SL counted
    ''' </summary>
    ''' <param name="Stacking">True to count the Add-Ons, False to count the tiles</param>
    ''' <returns>Type count for array dimension</returns>
    ''' <remarks></remarks>
    Public Function SLTableCounter(Optional ByVal Stacking As Boolean = False) As Integer
        Dim I As Integer 'Tile or Panel Count
        Dim tSL As Integer
        Dim SL As Integer
        If Not Stacking Then 'If we are getting the Counter for Tile
            ' Tile positions 0 to 14 are scanned. Only placed tiles with at least one option level
            ' count. With none, the result is 0.
            For I = 0 To 14 'Look at all the tile positions
                With cTile(I)
                    'does the exist and is there a Gtable Counter
                    If .Placed AndAlso .TileON_Counter > 0 Then
                        tSL = .TileON_Counter
                        If tSL > SL Then SL = tSL
                    End If
                End With
            Next
        Else 'If we are getting the Counter for Add-Ons
            For I = 1 To 4 'Look at all the Add-On positions
                With cPanel(I)
                    'does the exist and is there a frame Counter
                    If .Visible AndAlso .FrameON_Counter > 0 Then
                        tSL = .FrameON_Counter
                        If tSL > SL Then SL = tSL
                    End If
                End With
            Next
        End If
        Return SL
    End Function

    ''' <summary> Load the option levels of a tile or an Add-On into the Option Type array </summary>
    ''' <param name="I">Tile or Add-On Index</param>
    ''' <param name="Stacking">Optional Boolean for the AddOns</param>
    Public Sub LoadOptionType(ByVal I As Integer, Optional ByVal Stacking As Boolean = False)
        Dim SL As Integer
        Dim GT As Integer
        Dim ON_Count As Integer
        ON_Count = 1
        ' ReDim without Preserve wipes the options of the previous call, and index 0 stays unused.
        ' LoadItemType copies what it needs into SO before the next call.
        ReDim oType(SLCounter)

        If Not Stacking Then
            With cTile(I)
                ' Levels of every GTable row are laid end to end. Example: GTable_Counter 2 with
                ' levels 2 and 1 gives oType(1) = row 1 ISL "0", oType(2) = row 1 ISL "1",
                ' oType(3) = row 2 ISL "0". The total of all levels must not exceed SLCounter, or
                ' indexing oType throws IndexOutOfRangeException.
                For GT = 1 To .GTable_Counter 'Go through all the levels associated with the GTable
                    For SL = 1 To .TileON_Level(GT)
                        ' ISL is zero-based: level 1 is stored as "0".
                        oType(ON_Count).ISL = CStr(SL - 1)
                        oType(ON_Count).IOG = .sifData.OGs(GT, SL)
                        oType(ON_Count).ION = .sifData.ONs(GT, SL)
                        oType(ON_Count).IOD = .sifData.ODs(GT, SL)
                        oType(ON_Count).IOP = .sifData.OLs(GT, SL)
                        oType(ON_Count).soEND = "ISL"
                        ON_Count += 1
                    Next
                Next
            End With
        Else
            With cPanel(I)
                'Determine the level of standard features
                For GT = 1 To .GTable_Counter 'Go through all the levels associated with the GTable
                    For SL = 1 To .FrameON_Level(GT)
                        oType(ON_Count).ISL = CStr(SL - 1)
                        oType(ON_Count).IOG = .sifData.OGs(GT, SL)
                        oType(ON_Count).ION = .sifData.ONs(GT, SL)
                        oType(ON_Count).IOD = .sifData.ODs(GT, SL)
                        oType(ON_Count).IOP = .sifData.OLs(GT, SL)
                        oType(ON_Count).soEND = "ISL"
                        ON_Count += 1
                    Next
                Next
            End With
        End If
    End Sub
#End Region
End Class
