''' <summary>
''' One TLE panel or stacked add-on. The base sits in mDeclare.cPanel slot 0 and add-ons in slots
''' 1 to 4; slot 0 holds the StackOnCount for the whole stack. Also known to the code as
''' cMELNORA_EuroPanel and cRenneNiaPanel (project import aliases).
''' </summary>
Public Class cTLE_EuroPanel
    Inherits PanelBuilderLib.cPanelInfo

    Public sifData As PanelBuilderLib.cSifDataStructure.SIFDataStructure
    Public panelPriceLine As cPriceLineInfoStructure.PriceLine
    Public ToptrimPriceLine As cPriceLineInfoStructure.PriceLine
    Public Flattened As Boolean
    Public KP_080 As Boolean
    Public sDoorSwing As String

    Private Panel_Height As PanelHeights
    Private Panel_Type As PanelTypes
    Private Panel_FrameStyle As PanelFrameStyles
    Private Door_Handle As DoorHandles = DoorHandles.Lever_NoLock
    Private Panel_TopTrim As PanelTopTrim = PanelTopTrim.N
    Private Panel_TopTrim_Partnumber As String
    Private Panel_TFR As String
    Private Panel_TopTrim_Option As Boolean

#Region "   ENUM"
    ' Heights are pixels of the designer, 3 to the inch, as the tiles' TileHeights:
    ' PHA_ are the add-on frames, PH_ the base frames and stacked totals.
    Enum PanelHeights
        PH_0 = 0
        PHA_15 = 18
        PHA_23 = 28
        PHA_30 = 36
        PHA_38 = 45
        PHA_45 = 54
        PHA_53 = 63
        PHA_61 = 72
        PHA_76 = 90
        PH_76 = 90
        PH_91 = 108
        PH_106 = 126
        PH_130 = 153
        PH_144 = 171
        PH_152 = 180
        PH_167 = 198
        PH_182 = 216
        PH_190 = 225
        PH_205 = 243
        PH_228 = 270
        PH_243 = 288
    End Enum

    Enum PanelTypes
        PT_None = 0
        Standard = 1
        Segmented = 2
        SegmentedRail = 3
        Semi_Segmented = 4
        Symmetric = 5
        Non_Symmetric = 6
        Door = 7
    End Enum

    Enum PanelFrameStyles
        None = 0
        E
        H
        U
        W
        X
        Y
    End Enum

    Enum PanelTopTrim
        N
        P
        W
    End Enum

    Enum DoorHandles
        Ball = 1
        Lever_Deadbolt = 2
        Lever_NoLock = 3
        None = 9
    End Enum
#End Region

    Public Property Type() As PanelTypes
        Get
            Return Panel_Type
        End Get
        Set(value As PanelTypes)
            Panel_Type = value
        End Set
    End Property

    Public Property pHeight() As PanelHeights
        Get
            Return Panel_Height
        End Get
        Set(value As PanelHeights)
            Panel_Height = value
        End Set
    End Property

    Public ReadOnly Property pHeightSTR() As String
        Get
            Return mPanelInfo.ConvertPanelHeight_PH_STR(Panel_Height, Panel_Type)
        End Get
    End Property

    ''' <summary>
    ''' The stack's total height is one value for the whole panel, kept in mPanelInfo.
    ''' </summary>
    Public Property pHeightTotal() As PanelHeights
        Get
            Return mPanelInfo.TotalHeight
        End Get
        Set(value As PanelHeights)
            mPanelInfo.TotalHeightSTR = mPanelInfo.ConvertPanelHeight_PH_STR(value, Panel_Type)
            mPanelInfo.TotalHeight = value
        End Set
    End Property

    Public ReadOnly Property pHeightTotalSTR() As String
        Get
            Return mPanelInfo.TotalHeightSTR
        End Get
    End Property

    Public Property panelFrameStyle() As PanelFrameStyles
        Get
            Return Panel_FrameStyle
        End Get
        Set(value As PanelFrameStyles)
            Panel_FrameStyle = value
        End Set
    End Property

    Public Property TopTrim() As PanelTopTrim
        Get
            Return Panel_TopTrim
        End Get
        Set(value As PanelTopTrim)
            Panel_TopTrim = value
        End Set
    End Property

    Public Property DoorHandle() As DoorHandles
        Get
            Return Door_Handle
        End Get
        Set(value As DoorHandles)
            Door_Handle = value
        End Set
    End Property

    Public Property TopTrimOptionComplete() As Boolean
        Get
            Return Panel_TopTrim_Option
        End Get
        Set(value As Boolean)
            Panel_TopTrim_Option = value
        End Set
    End Property

    Public Property TopTrimPartnumber() As String
        Get
            Return Panel_TopTrim_Partnumber
        End Get
        Set(value As String)
            Panel_TopTrim_Partnumber = value
        End Set
    End Property

    Public Property TFR() As String
        Get
            Return Panel_TFR
        End Get
        Set(value As String)
            Panel_TFR = value
        End Set
    End Property

    ''' <summary>
    ''' Appends one add-on to the stack counted on cPanel(0): the first goes to slot 1. No more
    ''' than four add-ons are taken.
    ''' </summary>
    Public Sub AddOn_Add(ByVal StackOnHeight As PanelHeights, ByVal PanelType As PanelTypes, ByVal AddOnTo_KP_080 As Boolean)
        Dim AddOnCount As Integer

        If mDeclare.cPanel(0).StackOnCount > 3 Then Exit Sub

        mDeclare.cPanel(0).StackOnCount = mDeclare.cPanel(0).StackOnCount + 1
        AddOnCount = mDeclare.cPanel(0).StackOnCount

        With mDeclare.cPanel(AddOnCount)
            .Type = PanelType
            .pHeight = StackOnHeight
            .KP_080 = AddOnTo_KP_080
            .Index = AddOnCount
            .PartNumber = mPanelInfo.FindPartNumber_Panel(PanelType, .pHeightSTR, "xx", AddOnCount)
        End With
        mDeclare.typeChanged = True
    End Sub

    ''' <summary>
    ''' Sums the heights (cm) of add-ons 1 to StackOnCount; "0" with none. Call it on cPanel(0).
    ''' </summary>
    Public Function Find_TotalHeight_StackOnsSTR() As String
        Dim i As Integer
        Dim TotalHeight As Integer

        For i = 1 To Me.StackOnCount
            TotalHeight += CInt(mDeclare.cPanel(i).pHeightSTR)
        Next i

        Return CStr(TotalHeight)
    End Function
End Class
