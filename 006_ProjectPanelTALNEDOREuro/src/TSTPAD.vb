' A draggable button standing for one panel tile. It keeps the tile's settings as enum-typed
' properties. Setting Type picks the button color and Tag, derives ACADColor from that color
' through cColor.FindACAD_Color, and sets the caption from mTileInfo's type text. Setting
' TileHeight resizes the control. Moving the mouse over picOption builds a tooltip of option
' numbers and descriptions from sifData. The BaseBoard color depends on FinishStyle at the moment
' Type is set, so FinishStyle must be assigned first.
Imports PanelBuilderLib

Public Class TSTPAD
    Inherits DragButtonLib.DragButton

    ''' <summary>
    ''' Each value is also the control's pixel height, because the TileHeight setter copies it to
    ''' Me.Height; for example, TH_76 makes the button 90 high.
    ''' </summary>
    Enum TileHeights
        ''  TH_0
        TH_0 = 1
        ''  TH_15
        TH_15 = 18
        ''  TH_38
        TH_38 = 45
        ''  TH_76
        TH_76 = 90
    End Enum

    ''' <summary>
    ''' None is 0, so Tile_WhiteBoardOption starts as None; this class only stores and returns it.
    ''' </summary>
    Enum WhiteBoardOptions
        None
        NN
        NT
    End Enum

#Region "Tile properties - Golbal varibles"

    ''' <summary>
    ''' Type reads this when the tile is BaseBoard to choose a color; None (0) is also the field's
    ''' initial value.
    ''' </summary>
    Enum TileFinishStyles
        ''  V
        V = 1
        ''  M
        M = 2
        ''  L
        L = 3
        ''  None
        None = 0
    End Enum

    ''' <summary>
    ''' The backing field has no initializer, so a new tile reads as none (0) until AccessDoorFinish
    ''' is set.
    ''' </summary>
    Enum TileAccessDoorFinish
        S = 1
        N = 2
        none = 0
    End Enum

    Enum TileArchitecturalStyles
        E = 1
        P = 2
        ''  None
        None = 0
    End Enum

    Enum TileGlazingStyles
        S = 1
        D = 2
        ''  None
        None = 0
    End Enum

    Enum TileAccessDoorStyles
        ''  S    
        S = 1
        ''  D
        D = 2
        ''  None
        None = 0
    End Enum

    Enum TilePowerApplications
        ''  A    
        A = 1
        ''  B
        B = 2
        ''  D
        D = 3
        ''  None
        None = 0
    End Enum

    Enum TilePatterns
        ''  None
        None = 0
        ''  SquareSolo = 1
        SquareSolo = 1
        ''  SquareCollective = 2
        SquareCollective = 2
        ''  SquarePortal = 3
        SquarePortal = 3
        ''  Louvered = 4
        Louvered = 4
    End Enum
    ''' <summary>
    ''' Numbering has gaps (5 to 7, 18 and 22 are unused), and the back variants sit at 10, 11 and
    ''' 21; the Type setter groups each back variant with its front type.
    ''' </summary>
    Enum TileTypes
        None_PT = 0 'Not type for ploting
        Acoustic = 1
        Tackable = 2
        Access_Door = 3
        Power = 4
        Glazed = 8
        Open = 9
        Accessory = 12
        Perforated = 13
        Architectural = 14
        Wood = 15
        Laminate = 16
        BaseBoard = 17
        Whiteboard = 19

        Architectural_Glazed = 20
        Glazed_Back = 10
        Open_Back = 11
        Architectural_Glazed_Back = 21
        Painted = 23
    End Enum
    ''' <summary>
    ''' PanelOutside is 0, so both location fields start as PanelOutside until assigned.
    ''' </summary>
    Enum PanelLocations
        PanelInside = 1
        PanelOutside = 0
        Panel2sides = 2
    End Enum

    ''' <summary>
    ''' There is no zero member, so the field is initialized to One_Cut_Out to keep it on a defined
    ''' value.
    ''' </summary>
    Enum PowerCutOuts
        One_Cut_Out = 1
        Two_Cut_Out = 2
    End Enum
    'interal   'Shared types/Enumerations in a DLL are PUBLIC  'Tile_Structute data type needs to have PUBLIC variables in order to be read by other assemblies
    Public sifData As cSifDataStructure.SIFDataStructure
#End Region

    ''' <summary>
    ''' There is no initializer here; the constructor writes TH_38 straight into this field.
    ''' </summary>
    Private Tile_Height As TileHeights
    ''' <summary>
    ''' Tile_PlaceType is independent of Tile_Type; Place_Type changes no color, tag or caption.
    ''' </summary>
    Private Tile_Type, Tile_PlaceType As TileTypes
    Private Tile_Patterns As TilePatterns = TilePatterns.None
    Private Tile_Glazing_Styles As TileGlazingStyles = TileGlazingStyles.None
    Private Tile_Architectural_Styles As TileArchitecturalStyles = TileArchitecturalStyles.None
    Private Tile_FinishStyle As TileFinishStyles = TileFinishStyles.None
    Private Tile_TilePowerApplications As TilePowerApplications = TilePowerApplications.None
    Private Tile_AccessDoorStyle As TileAccessDoorStyles = TileAccessDoorStyles.None
    Private Tile_VerticalPosition As Integer
    Private Tile_PowerCutOut As PowerCutOuts = PowerCutOuts.One_Cut_Out
    Private Tile_Imported As Boolean
    Private Tile_pLocaction As PanelLocations
    Private Tile_Locaction As PanelLocations
    Private Tile_TileAccessDoorFinish As TileAccessDoorFinish
    Private Tile_WhiteBoardOption As WhiteBoardOptions

    Public Property WhiteBoardOption() As WhiteBoardOptions
        Get
            Return Tile_WhiteBoardOption
        End Get
        Set(ByVal value As WhiteBoardOptions)
            Tile_WhiteBoardOption = value
        End Set
    End Property
    Public Property AccessDoorFinish() As TileAccessDoorFinish
        Get
            Return Tile_TileAccessDoorFinish
        End Get
        Set(ByVal value As TileAccessDoorFinish)
            Tile_TileAccessDoorFinish = value
        End Set
    End Property
    ''' <summary>
    ''' PlacedLocation and PanelLocation use separate fields, and neither updates the other.
    ''' </summary>
    Public Property PlacedLocation() As PanelLocations
        Get
            Return Tile_pLocaction
        End Get
        Set(ByVal value As PanelLocations)
            Tile_pLocaction = value
        End Set
    End Property
    Public Property PanelLocation() As PanelLocations
        Get
            Return Tile_Locaction
        End Get
        Set(ByVal value As PanelLocations)
            Tile_Locaction = value
        End Set
    End Property
    Public Property Imported() As Boolean
        Get
            Return Tile_Imported
        End Get
        Set(ByVal value As Boolean)
            Tile_Imported = value
        End Set
    End Property
    Public Property PowerCutOut() As PowerCutOuts
        Get
            Return Tile_PowerCutOut
        End Get
        Set(ByVal value As PowerCutOuts)
            Tile_PowerCutOut = value
        End Set
    End Property
    Public Property VeritcalPosition() As Integer
        Get
            Return Tile_VerticalPosition
        End Get
        Set(ByVal value As Integer)
            Tile_VerticalPosition = value
        End Set
    End Property
    Public Property Patterns() As TilePatterns
        Get
            Return Tile_Patterns
        End Get
        Set(ByVal value As TilePatterns)
            Tile_Patterns = value
        End Set
    End Property
    Public Property GlazingStyles() As TileGlazingStyles
        Get
            Return Tile_Glazing_Styles
        End Get
        Set(ByVal value As TileGlazingStyles)
            Tile_Glazing_Styles = value
        End Set
    End Property
    Public Property ArchitecturalStyles() As TileArchitecturalStyles
        Get
            Return Tile_Architectural_Styles
        End Get
        Set(ByVal value As TileArchitecturalStyles)
            Tile_Architectural_Styles = value
        End Set
    End Property
    Public Property AccessDoorStyle() As TileAccessDoorStyles
        Get
            Return Tile_AccessDoorStyle
        End Get
        Set(ByVal value As TileAccessDoorStyles)
            Tile_AccessDoorStyle = value
        End Set
    End Property
    Public Property PowerApplication() As TilePowerApplications
        Get
            Return Tile_TilePowerApplications
        End Get
        Set(ByVal value As TilePowerApplications)
            Tile_TilePowerApplications = value
        End Set
    End Property
    Public Property FinishStyle() As TileFinishStyles
        Get
            Return Tile_FinishStyle
        End Get
        Set(ByVal value As TileFinishStyles)
            Tile_FinishStyle = value
        End Set
    End Property

    ''' <summary>
    ''' Use this property rather than the field, because only the setter resizes the control.
    ''' </summary>
    Public Property TileHeight() As TileHeights
        Get
            Return Tile_Height
        End Get
        Set(ByVal value As TileHeights)
            Tile_Height = value
            Me.Height = Tile_Height
        End Set
    End Property
    Public ReadOnly Property HeightSTR() As String
        Get
            ' The enum value is passed to mTileInfo, which supplies the display text.
            Return mTileInfo.ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property
    Public Property Place_Type() As TileTypes
        Get
            Return Tile_PlaceType
        End Get
        Set(ByVal value As TileTypes)
            Tile_PlaceType = value
        End Set
    End Property
    ''' <summary>
    ''' The setter updates the appearance first and stores the value after. Power has no Case, so
    ''' setting it keeps the previous tile's ButtonColor and Tag.
    ''' </summary>
    Public Property Type() As TileTypes
        Get
            Return Tile_Type
        End Get
        Set(ByVal value As TileTypes)
            Select Case value
                Case TileTypes.None_PT
                    Me.ButtonColor = cColor.tileColorNone
                    Me.Tag = ""
                ' Only Acoustic, Tackable and Access_Door set Tag to "Fabric"; every other listed
                ' type clears it to "".
                Case TileTypes.Acoustic, TileTypes.Tackable
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.Tag = "Fabric"
                Case TileTypes.Access_Door
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.Tag = "Fabric"
                Case TileTypes.Glazed, TileTypes.Glazed_Back, TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Back
                    Me.ButtonColor = cColor.tileColorGlazed
                    Me.Tag = ""
                Case TileTypes.Open, TileTypes.Open_Back
                    Me.ButtonColor = cColor.tileColorOpen
                    Me.Tag = ""
                Case TileTypes.Accessory
                    Me.ButtonColor = cColor.tileColorSteel
                    Me.Tag = ""
                Case TileTypes.Architectural
                    Me.ButtonColor = cColor.tileColorFundation
                    Me.Tag = ""
                Case TileTypes.Whiteboard
                    Me.ButtonColor = cColor.tileColorWhiteboard
                    Me.Tag = ""
                Case TileTypes.Laminate
                    Me.ButtonColor = cColor.tileColorLaminate
                    Me.Tag = ""
                Case TileTypes.Wood
                    Me.ButtonColor = cColor.tileColorWood
                    Me.Tag = ""
                Case TileTypes.Perforated
                    Me.ButtonColor = cColor.tileColorPerforated
                    Me.Tag = ""
                ' The color follows the finish at the time Type is set: V gives wood, L gives
                ' laminate, and M or None gives steel. Changing FinishStyle afterward does not
                ' recolor the button until Type is assigned again.
                Case TileTypes.BaseBoard
                    If Tile_FinishStyle = TileFinishStyles.V Then
                        Me.ButtonColor = cColor.tileColorWood
                    ElseIf Tile_FinishStyle = TileFinishStyles.L Then
                        Me.ButtonColor = cColor.tileColorLaminate
                    ElseIf Tile_FinishStyle = TileFinishStyles.M Then
                        Me.ButtonColor = cColor.tileColorSteel
                    Else
                        Me.ButtonColor = cColor.tileColorSteel
                    End If
                    Me.Tag = ""
                Case TileTypes.Painted
                    Me.ButtonColor = cColor.tileColorSteel
                    Me.ACADColor = cColor.FindACAD_Color(Me.ButtonColor)
                    Me.Tag = ""
            End Select
            ' The value must be stored before the caption line, because TypeSTR reads Tile_Type;
            ' the other order would show the old type's text.
            Tile_Type = value
            ' ACADColor is derived from whatever ButtonColor is now, including a color kept from
            ' an earlier type.
            Me.ACADColor = cColor.FindACAD_Color(Me.ButtonColor)   'Getting ACADColor
            Caption = TypeSTR
        End Set
    End Property
    ReadOnly Property TypeSTR() As String
        Get
            ' mTileInfo turns the stored type into the caption text, so the caption can only show
            ' what Tile_Type holds.
            Return mTileInfo.ConvertTileType_TT_STR(Tile_Type)
        End Get
    End Property

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Tile_Height = TileHeights.TH_38
        ' Going through the property gives a new tile the fabric color, the "Fabric" tag, an
        ' ACADColor and its caption.
        Me.Type = TileTypes.Acoustic
    End Sub
    Private Sub picOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseMove

        ' The tooltip is filled when options are counted or the tile is marked Complete; otherwise
        ' it is cleared to an empty string.
        If TileON_Counter > 0 Or Complete Then
            ToolTip.ToolTipTitle = PartNumber
            Dim i As Integer, j As Integer
            Dim s, c As String

            ' The header row uses the same OptionsOnToolTip formatting as the data rows, so the
            ' columns line up under the dashed rule.
            s = OptionsOnToolTip(1, "Option", "Description")
            s += "-----------------------------------------------------"
            ' The text opens with sifData.PD followed by a blank line, then the header.
            c = sifData.PD + vbCr + vbCr

            c = c + s + vbCr
            ' Both loops are 1-based. For group i they read TileON_Level(i) entries from
            ' sifData.ONs and ODs, so those arrays must hold every (i, j) visited. If
            ' GTable_Counter is 0, only the header is shown.
            For i = 1 To cTile(Index).GTable_Counter
                For j = 1 To cTile(Index).TileON_Level(i)
                    c = c + OptionsOnToolTip(TileON_Counter, sifData.ONs(i, j), sifData.ODs(i, j))
                Next
            Next i
            ' The tooltip is attached to the control that raised the event, which is picOption
            ' here.
            ToolTip.SetToolTip(CType(sender, Control), c)
        Else
            ToolTip.SetToolTip(CType(sender, Control), "")
        End If

    End Sub

End Class
