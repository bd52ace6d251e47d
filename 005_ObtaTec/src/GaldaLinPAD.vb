''' <summary>
''' A draggable button that stands for one panel tile, keeping its type, height, finish, glazing,
''' style, pattern, location and whiteboard choices as enum properties over private fields. Setting
''' Type or FinishStyle recolours the button, sets its Tag, and derives ACADColor from the chosen
''' ButtonColor through cColor. Setting TileHeight resizes the control. Caption and the height and
''' type strings come from mTileInfo conversions of the stored enums. Hovering over picOption builds
''' a tooltip from the option numbers and descriptions in sifData, bounded by per-level counts read
''' from mDeclare.cTile at this button's Index.
''' </summary>
Public Class GaldaLinPAD
    Inherits DragButtonLib.DragButton


#Region "Enums"
    ''' <summary>
    ''' Values run without gaps from 1 to 35, and None_PT = 0 is what an unset Tile_Type or
    ''' Tile_PlaceType holds. The Type setter sorts these values into colour groups.
    ''' </summary>
    Enum TileTypes As Integer
        None_PT = 0 'No Pattern
        Acoustic = 1
        Acoustic_Base = 2
        Tackable = 3
        Access_Door = 4
        Power = 5
        Split_Access_Door = 6
        Glazed_Centered = 7
        Glazed_Double = 8
        Pass_Through = 9
        Accessory = 10
        Grill = 11
        Grill_Base = 12
        Whiteboard = 13
        Veneer = 14
        Veneer_Base = 15
        Architectural_Glazed = 16
        Architectural = 17
        Architectural_Access_Door = 18
        Acoustic_Square = 19
        Acoustic_Base_Square = 20
        Tackable_Square = 21
        Access_Cover = 22
        Communications = 23
        Power_Square = 24
        Communications_Square = 25
        Pass_Through_Back = 26
        Architectural_Glazed_Back = 27
        Glazed_Centered_Back = 28
        Glazed_Double_Back = 29
        Special = 30
        Painted = 31
        Painted_Base = 32
        Laminate = 33
        Laminate_Base = 34
        CableModule = 35
    End Enum
    ''' <summary>
    ''' Each value is the number in the member's name plus an added amount, e.g. TH_30 is 36 and
    ''' TH_130 is 153, while TH_0 is 1 rather than 0. The TileHeight setter copies this value
    ''' straight into the control's Height.
    ''' </summary>
    Enum TileHeights As Integer
        TH_0 = 1
        TH_8 = 8 + 3
        TH_15 = 15 + 3
        TH_16 = 16 + 3
        TH_30 = 30 + 6
        TH_38 = 38 + 7
        TH_53 = 53 + 10
        TH_61 = 61 + 11
        TH_66 = 66 + 12
        TH_76 = 76 + 14
        TH_79 = 79 + 12
        TH_91 = 91 + 16
        TH_94 = 94 + 14
        TH_107 = 107 + 19
        TH_114 = 114 + 21
        TH_130 = 130 + 23
    End Enum
    ''' <summary>
    ''' None = 0 is also the field's starting value. Only W and F change the button colour when
    ''' assigned.
    ''' </summary>
    Enum TileFinishStyles As Integer
        F = 1
        W = 2
        M = 3
        None = 0   'Painted System
    End Enum

    Enum TileGlazingStyles As Integer
        S = 1
        D = 2
        None = 0
    End Enum
    Enum TileArchitecturalStyles As Integer
        E = 1
        P = 2
        None = 0
    End Enum

    ''' <summary>
    ''' The values are not in declaration order (Louvered is 4 and Standard is 6), so each member
    ''' keeps exactly the number written here.
    ''' </summary>
    Enum TilePatterns As Integer
        Dot_Solo = 1
        Circle = 2
        Standard = 6
        Louvered = 4
        None = 0  'Default
    End Enum
    ''' <summary>
    ''' PanelOutside is 0, so a new tile's PanelLocation and PlacedLocation both start as outside.
    ''' </summary>
    Enum PanelLocations As Integer
        PanelInside = 1    '----
        PanelOutside = 0
        Panel2sides = 2   ' || 
    End Enum
    Enum WhiteBoardOptions As Integer
        None = 0
        NN = 1
        NT = 2
        SN = 3
        ST = 4
    End Enum
#End Region
    Public sifData As New PanelBuilderLib.cSifDataStructure.SIFDataStructure() 'This structure is for any data that needs to be saved but not part of the SIF DXF format.

#Region "Properties"

    Public Property WhiteBoardOption() As WhiteBoardOptions
        Get
            Return Tile_WhiteBoardOption
        End Get
        Set(ByVal value As WhiteBoardOptions)
            Tile_WhiteBoardOption = value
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
    ''' <summary>
    ''' PlacedLocation and PanelLocation use separate fields, and setting one never changes the
    ''' other.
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
    Public Property VeritcalPosition() As Integer
        Get
            Return Tile_VerticalPosition
        End Get
        Set(ByVal value As Integer)
            Tile_VerticalPosition = value
        End Set

    End Property
    Public Property FinishStyle() As TileFinishStyles
        Get
            Return Tile_FinishStyle
        End Get
        Set(ByVal value As TileFinishStyles)
            Tile_FinishStyle = value
            ' W gives the wood colour with an empty Tag, and F gives fabric with Tag "Fabric". M
            ' and None leave ButtonColor and Tag as they were, but ACADColor is still recomputed
            ' from the current ButtonColor.
            If Tile_FinishStyle = TileFinishStyles.W Then
                ButtonColor = cColor.tileColorWood
                Me.Tag = ""
            ElseIf Tile_FinishStyle = TileFinishStyles.F Then
                ButtonColor = cColor.tileColorFabric
                Me.Tag = "Fabric"
            End If
            ACADColor = cColor.FindACAD_Color(ButtonColor)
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

    Public Property TileHeight() As TileHeights
        Get
            Return Tile_Height
        End Get
        Set(ByVal value As TileHeights)
            Tile_Height = value
            ' The enum value becomes the control height directly, e.g. TH_16 makes the button 19
            ' high.
            Me.Height = Tile_Height
        End Set
    End Property
    Public ReadOnly Property HeightSTR() As String
        Get
            ' The text comes from mTileInfo's conversion of the stored height enum, not from the
            ' control's current Height.
            Return mTileInfo.ConvertTileHeight_TH_STR((Tile_Height))
        End Get
    End Property

    Private Tile_Height As TileHeights
    Private Tile_Type As TileTypes
    ''' <summary>
    ''' The Type setter never touches this field, so Place_Type can differ from Type.
    ''' </summary>
    Private Tile_PlaceType As TileTypes

    Private Tile_Patterns As TilePatterns = TilePatterns.None
    Private Tile_Glazing_Styles As TileGlazingStyles
    Private Tile_Architectural_Styles As TileArchitecturalStyles
    Private Tile_FinishStyle As TileFinishStyles = TileFinishStyles.None
    Private Tile_VerticalPosition As Integer
    Private Tile_Locaction As PanelLocations
    Private Tile_pLocaction As PanelLocations
    Private Tile_Imported As Boolean
    Private Tile_WhiteBoardOption As WhiteBoardOptions

#End Region

    Public ReadOnly Property TypeSTR() As String
        Get
            ' This reads Tile_Type, so it reflects a new type only after the Type setter has
            ' stored it.
            Return mTileInfo.ConvertTileType_TT_STR(Tile_Type)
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
    Public Property Type() As TileTypes
        Get
            Return Tile_Type
        End Get
        Set(ByVal value As TileTypes)

            'Initialize Colors on important conditions
            Select Case value
                ' These square and fabric-family types are always fabric, whatever FinishStyle
                ' holds.
                Case TileTypes.Acoustic_Square, TileTypes.Acoustic_Base_Square, TileTypes.Tackable_Square, TileTypes.Power_Square, TileTypes.Communications_Square, TileTypes.Access_Cover, TileTypes.Communications, TileTypes.Power, TileTypes.Acoustic, TileTypes.Acoustic_Base, TileTypes.Tackable
                    ButtonColor = cColor.tileColorFabric
                    Me.Tag = "Fabric"
                ' Doors follow the finish in place at the time of the call, so FinishStyle must be
                ' set before Type for a wood door. A later FinishStyle of W or F recolours the
                ' door again anyway.
                Case TileTypes.Access_Door, TileTypes.Split_Access_Door
                    If Tile_FinishStyle = TileFinishStyles.W Then
                        ButtonColor = cColor.tileColorWood
                        Me.Tag = ""
                    Else
                        ButtonColor = cColor.tileColorFabric
                        Me.Tag = "Fabric"
                    End If

                Case TileTypes.Architectural_Glazed, TileTypes.Glazed_Centered, TileTypes.Glazed_Double, TileTypes.Architectural_Glazed_Back, TileTypes.Glazed_Centered_Back, TileTypes.Glazed_Double_Back
                    ButtonColor = cColor.tileColorGlazed
                    Me.Tag = ""
                Case TileTypes.Pass_Through, TileTypes.Pass_Through_Back
                    ButtonColor = cColor.tileColorOpen
                    Me.Tag = ""
                Case TileTypes.Grill, TileTypes.Grill_Base, TileTypes.Accessory, TileTypes.Painted, TileTypes.Painted_Base, TileTypes.CableModule
                    ButtonColor = cColor.tileColorSteel
                    Me.Tag = ""
                Case TileTypes.Architectural, TileTypes.Architectural_Access_Door
                    ButtonColor = cColor.tileColorFundation
                    Me.Tag = ""
                Case TileTypes.Whiteboard
                    ButtonColor = cColor.tileColorWhiteboard
                    Me.Tag = ""
                Case TileTypes.Laminate, TileTypes.Laminate_Base, TileTypes.Veneer, TileTypes.Veneer_Base
                    ButtonColor = cColor.tileColorWood
                    Me.Tag = ""
                Case TileTypes.Special
                    ButtonColor = cColor.tileColorSpecial
                    Me.Tag = ""

            End Select
            ' This runs even when no case matched (e.g. None_PT), and then it keeps the previous
            ' ButtonColor and Tag.
            ACADColor = cColor.FindACAD_Color(ButtonColor)
            ' The field is stored before Caption is set because TypeSTR reads Tile_Type. In the
            ' other order the caption would show the previous type.
            Tile_Type = value
            Me.Caption = TypeSTR
        End Set
    End Property
    Sub New()

        InitializeComponent()

    End Sub

    Private Sub picOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseMove
        ' The tooltip is shown when at least one option has been counted or the tile is marked
        ' Complete. Otherwise it is cleared so old text does not stay.
        If TileON_Counter > 0 Or [Complete] Then
            ToolTip.ToolTipTitle = PartNumber
            Dim myToolTip As String
            ' The header row is formatted by the same helper as the option rows, with a count of 1
            ' and the column titles, followed by a dashed rule.
            Dim myHeader As String = mMain.OptionsOnToolTip(1, "Option", "Description") & "-----------------------------------------------------"
            myToolTip = sifData.PD & vbCr & vbCr & myHeader & vbCr

            ' Both loops start at 1. For each level i up to GTable_Counter, TileON_Level(i)
            ' entries are added; e.g. a counter of 2 with levels 3 and 1 gives rows (1,1), (1,2),
            ' (1,3), (2,1). sifData.ONs and ODs must be sized to at least these bounds.
            For i As Integer = 1 To mDeclare.cTile(Index).GTable_Counter
                For j As Integer = 1 To mDeclare.cTile(Index).TileON_Level(i)
                    myToolTip &= mMain.OptionsOnToolTip(TileON_Counter, sifData.ONs(i, j), sifData.ODs(i, j))
                Next
            Next
            ' The tooltip is attached to sender, the picOption control that raised the event.
            ToolTip.SetToolTip(sender, myToolTip)
        Else
            ToolTip.SetToolTip(sender, "")
        End If

    End Sub


End Class
