' Represents one panel tile as a visual element. The enums define its height codes, material
' families and options, and the properties keep those choices in private fields. Setting Type is
' the central step: it picks the button colour and tag from the material family, derives the ACAD
' colour and caption, and writes the part description into sifData. FinishStyle and
' WhiteBoardOption are read by that setter, so they must be set before Type for its results to
' reflect them. Moving the mouse over the option picture builds a tooltip from sifData's part
' description and its tables of option numbers and descriptions.
Imports PanelBuilderLib.cSifDataStructure

Public Class TormeNex

    ''' <summary>
    ''' Holds special-order data for one tile; every value, including the list price, is kept as
    ''' text.
    ''' </summary>
    Structure SelriliaSpecials
        Dim special As Boolean
        Dim sWidth As String
        Dim sCustomerRequest As String
        Dim sListPrice As String
        Dim sPartDescription As String
        Dim sSIFNote As String
        Dim sReportNote As String
    End Structure

    ''' <summary>
    ''' A member's numeric value is not the number in its name but the sum shown, and TileHeight
    ''' copies that value into Height. For example, TH_15 is 15 + 3 = 18, TH_45 is 15 + 30 + 9 = 54,
    ''' and TH_0 is 1.
    ''' </summary>
    Enum TileHeights
        TH_0 = 1
        TH_15 = 15 + 3                          '18
        TH_23 = 23 + 5 '28
        TH_30 = 30 + 6 '36
        TH_38 = 38 + 7 '45
        TH_45 = 15 + 30 + 9
        TH_53 = 23 + 30 + 10   '63
        TH_61 = 30 + 30 + 12 '72
        TH_76 = 38 + 38 + 14  '90
        TH_91 = 45 + 45 + 18  '108
        TH_114 = 53 + 53 + 29 '135
        TH_40 = 40 + 20        '60
        TH_60 = 60 + 28  '88
        TH_80 = 60 + 46  '106
        TH_90 = 90 + 33  '123
        TH_120 = 90 + 33 + 28   '151
    End Enum

    ''' <summary>
    ''' Values are explicit and not in declaration order: 24 to 26 come after 34, and 36 to 38 run
    ''' downward. Comparisons by range or ordering on this enum therefore do not follow the listed
    ''' order.
    ''' </summary>
    Enum TileTypes
        None_PT = 0
        Acoustic = 1
        Acoustic_Corridor = 2
        Acoustic_FloorFlush = 3
        Fabric = 4
        Fabric_Corridor = 5
        Fabric_FloorFlush = 6
        Wood = 7
        Wood_Corridor = 8
        BaseBoard = 9
        Acoustic_PowerComm = 10
        Fabric_PowerComm = 11
        Wood_PowerComm = 12
        International_PowerComm = 13
        Accessory = 14
        Whiteboard = 15
        Glazed = 16
        Glazed_Corridor = 17
        Double_Glazed = 18
        Double_Glazed_Corridor = 19
        Architectural_Glazed = 20
        Architectural_Glazed_Corridor = 21
        Double_Architectural_Glazed = 22
        Double_Architectural_Glazed_Corridor = 23
        Glazed_Back = 27
        Glazed_Corridor_Back = 28
        Double_Glazed_Back = 29
        Double_Glaze_Corridor_Back = 30
        Architectural_Glazed_Back = 31
        Architectural_Glazed_Corridor_Back = 32
        Double_Architectural_Glazed_Back = 33
        Double_Architectural_Glazed_Corridor_Back = 34
        Architectural = 24
        Architectural_Corridor = 25
        Architectural_FloorFlush = 26
        Acoustic_FloorFlush_Corridor = 38
        Fabric_FloorFlush_Corridor = 37
        Architectural_FloorFlush_Corridor = 36
        BaseBoard_Corridor = 39
        Metal = 40
        Metal_Corridor = 41
        Metal_FloorFlush = 42
        Metal_FloorFlush_Corridor = 43
        Metal_PowerComm = 44

        Wood_Power_FloorFlush = 45
        Laminate_FloorFlush = 46
        Laminate_FloorFlush_Corridor = 47

    End Enum

    Enum PanelLocations
        PanelInside = 1
        ''' <summary>
        ''' PanelOutside is 0, so a location field that has never been set reads as PanelOutside.
        ''' </summary>
        PanelOutside = 0
        Panel2sides = 2
    End Enum

    Enum PowerConfigurations
        Power = 1
        Power_Comm = 2
        Comm = 3
        None = 0
    End Enum
    Enum InternationalPowerConfigurations
        PowerCutOut_4_NoComm = 1
        PowerCutOut_4_1Comm = 2
        Comm_1_CutOut = 3
        Power_2_CutOut = 4
        Times_2_PowerCutOut_2 = 5
        None = 0
    End Enum

    Enum TileFinishStyles
        F = 1
        W = 2
        M = 3
        None = 0
    End Enum

    Enum TileFrameStyles
        S = 1
        W = 2
        N = 0
    End Enum

    Enum GlazingFinishStyles
        None = 0
        Clear = 5
        Frost = 6
    End Enum

    Enum TilePatterns
        SquareSolo = 201
        Louvered = 304
        LouverSolo = 305
        DotSolo = 401
        LargeDot = 402
        None = 0
    End Enum

    Enum WhiteBoardOptions
        None = 0
        NN = 1
        NT = 2

    End Enum

    ''' <summary>
    ''' Starts at 0, which is not a TileHeights member, until the constructor assigns TH_38.
    ''' </summary>
    Private Tile_Height As TileHeights
    ''' <summary>
    ''' Type and Place_Type are stored separately; only the Type setter changes colour, tag and part
    ''' description.
    ''' </summary>
    Private Tile_Type, Tile_PlaceType As TileTypes
    Private Tile_Patterns As TilePatterns = TilePatterns.None
    Private Tile_FinishStyle As TileFinishStyles = TileFinishStyles.None
    Private Tile_PowerConfiguration As PowerConfigurations = PowerConfigurations.Power

    Private Tile_InternationalPowerConfigurations As InternationalPowerConfigurations = InternationalPowerConfigurations.None

    Private TIle_TileFrameStyle As TileFrameStyles = TileFrameStyles.N
    Private Tile_GlazingFinishStyle As GlazingFinishStyles = GlazingFinishStyles.None
    Private Tile_VerticalPosition As Integer
    Private Tile_Imported As Boolean
    Private Tile_pLocaction, Tile_Locaction As PanelLocations
    ''' <summary>
    ''' Created by its field initializer, which runs before the constructor body, so the Type setter
    ''' called from New can already write PD.
    ''' </summary>
    Public sifData As SIFDataStructure = New PanelBuilderLib.cSifDataStructure.SIFDataStructure
    Private Tile_WhiteBoardOption As WhiteBoardOptions


    Property WhiteBoardOption() As WhiteBoardOptions
        Get
            Return Tile_WhiteBoardOption
        End Get
        Set(ByVal Value As WhiteBoardOptions)
            Tile_WhiteBoardOption = Value
        End Set
    End Property

    Property PlacedLocation() As PanelLocations
        Get
            Return Tile_pLocaction
        End Get
        Set(ByVal Value As PanelLocations)
            Tile_pLocaction = Value
        End Set
    End Property


    Property PanelLocation() As PanelLocations
        Get
            Return Tile_Locaction
        End Get
        Set(ByVal Value As PanelLocations)
            Tile_Locaction = Value
        End Set
    End Property

    Property Imported() As Boolean
        Get
            Return Tile_Imported
        End Get
        Set(ByVal Value As Boolean)
            Tile_Imported = Value
        End Set
    End Property


    Property VeritcalPosition() As Integer
        Get
            Return Tile_VerticalPosition
        End Get
        Set(ByVal Value As Integer)
            Tile_VerticalPosition = Value
        End Set
    End Property


    Property GlazingFinish() As GlazingFinishStyles
        Get
            Return Tile_GlazingFinishStyle
        End Get
        Set(ByVal Value As GlazingFinishStyles)
            Tile_GlazingFinishStyle = Value
        End Set
    End Property

    Property TileFrameStyle() As TileFrameStyles
        Get
            Return TIle_TileFrameStyle
        End Get
        Set(ByVal Value As TileFrameStyles)
            TIle_TileFrameStyle = Value
        End Set
    End Property

    Property InterationalPowerConfiguration() As InternationalPowerConfigurations
        Get
            Return Tile_InternationalPowerConfigurations
        End Get
        Set(ByVal Value As InternationalPowerConfigurations)
            Tile_InternationalPowerConfigurations = Value
        End Set
    End Property

    Property PowerConfiguration() As PowerConfigurations
        Get
            Return Tile_PowerConfiguration
        End Get
        Set(ByVal Value As PowerConfigurations)
            Tile_PowerConfiguration = Value
        End Set

    End Property

    Property FinishStyle() As TileFinishStyles
        Get
            Return Tile_FinishStyle
        End Get
        Set(ByVal Value As TileFinishStyles)
            Tile_FinishStyle = Value
            ' Only the tag changes here. The Type setter chooses the button colour and reads this
            ' finish for baseboards, and a later Type assignment may overwrite this tag.
            If Value = TileFinishStyles.F Then Tag = "Fabric"

        End Set
    End Property
    Property Patterns() As TilePatterns
        Get
            Return Tile_Patterns
        End Get
        Set(ByVal Value As TilePatterns)
            Tile_Patterns = Value
        End Set
    End Property
    Property TileHeight() As TileHeights
        Get
            Return Tile_Height
        End Get
        Set(ByVal Value As TileHeights)
            Tile_Height = Value
            ' Pushes the enum's numeric value into the element's Height; for example, TH_38 gives
            ' 45.
            Height = Tile_Height
        End Set
    End Property

    ReadOnly Property HeightSTR() As String
        Get
            Return ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property

    Property Place_Type() As TileTypes
        Get
            Return Tile_PlaceType
        End Get
        Set(ByVal Value As TileTypes)
            ' Plain store with no colour, tag or description update, unlike Type.
            Tile_PlaceType = Value
        End Set
    End Property
    Property Type() As TileTypes
        Get
            Return Tile_Type
        End Get
        Set(ByVal Value As TileTypes)

            ' Colour and tag are chosen before the type is stored. A value that matches no case,
            ' such as None_PT, leaves the previous ButtonColor and Tag in place.
            Select Case Value
                Case TileTypes.Acoustic, TileTypes.Acoustic_Corridor, TileTypes.Acoustic_FloorFlush, _
                   TileTypes.Fabric, TileTypes.Fabric_Corridor, TileTypes.Fabric_FloorFlush, _
                   TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, _
                   TileTypes.Fabric_FloorFlush_Corridor, TileTypes.Acoustic_FloorFlush_Corridor

                    ButtonColor = mDeclare.cColor.tileColorFabric
                    Tag = "Fabric"

                Case TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Corridor, _
                 TileTypes.Double_Architectural_Glazed, TileTypes.Double_Architectural_Glazed_Corridor, _
                 TileTypes.Double_Architectural_Glazed_Back, TileTypes.Double_Architectural_Glazed_Corridor_Back, _
                 TileTypes.Architectural_Glazed_Back, TileTypes.Architectural_Glazed_Corridor_Back

                    ButtonColor = mDeclare.cColor.tileColorGlazed
                    Tag = "Architectural Glazed"

                Case TileTypes.Glazed, TileTypes.Glazed_Corridor, TileTypes.Double_Glazed, _
                     TileTypes.Double_Glazed_Corridor, TileTypes.Glazed_Back, _
                     TileTypes.Glazed_Corridor_Back, TileTypes.Double_Glazed_Back, TileTypes.Double_Glaze_Corridor_Back
                    ButtonColor = mDeclare.cColor.tileColorGlazed
                    Tag = "Glazed"

                Case TileTypes.Metal, TileTypes.Metal_Corridor, TileTypes.Metal_FloorFlush, _
                    TileTypes.Metal_FloorFlush_Corridor, TileTypes.Metal_PowerComm, TileTypes.Accessory
                    ButtonColor = mDeclare.cColor.tileColorSteel
                    Tag = ""

                Case TileTypes.Architectural, TileTypes.Architectural_Corridor, _
                    TileTypes.Architectural_FloorFlush, TileTypes.Architectural_FloorFlush_Corridor
                    ButtonColor = mDeclare.cColor.tileColorFundation
                    Tag = "Architectural"

                Case TileTypes.BaseBoard, TileTypes.BaseBoard_Corridor
                    ' Depends on FinishStyle having been set first; with finish None, the colour
                    ' and tag stay as they were.
                    If Tile_FinishStyle = TileFinishStyles.F Then
                        ButtonColor = mDeclare.cColor.tileColorFabric
                        Tag = "Fabric"

                    ElseIf Tile_FinishStyle = TileFinishStyles.M Then
                        ButtonColor = mDeclare.cColor.tileColorSteel
                        Tag = ""

                    ElseIf Tile_FinishStyle = TileFinishStyles.W Then
                        ButtonColor = mDeclare.cColor.tileColorWood
                        Tag = ""

                    End If

                Case TileTypes.Whiteboard
                    ButtonColor = mDeclare.cColor.tileColorWhiteboard
                    Tag = ""

                Case TileTypes.Wood, TileTypes.Wood_Corridor, TileTypes.Wood_PowerComm, TileTypes.International_PowerComm, TileTypes.Wood_Power_FloorFlush
                    ButtonColor = mDeclare.cColor.tileColorWood
                    Tag = ""

                Case TileTypes.Laminate_FloorFlush, TileTypes.Laminate_FloorFlush_Corridor
                    ButtonColor = mDeclare.cColor.tileColorLaminate
                    Tag = ""


            End Select

            ' Stored after the colour is chosen but before Caption is set, because TypeSTR reads
            ' Tile_Type.
            Tile_Type = Value

            ' The ACAD colour is always derived from the button colour just set, which keeps the
            ' two in step.
            ACADColor = mDeclare.cColor.FindACAD_Color(ButtonColor)
            Caption = TypeSTR

            Dim s As String = " Element"
            ' Else binds to the inner If: a whiteboard with option NT gets ", With Tray.", any
            ' other option gets ", No Tray.", and other types keep just " Element".
            If Tile_Type = TileTypes.Whiteboard Then If Tile_WhiteBoardOption <> WhiteBoardOptions.NT Then s &= ", No Tray." Else s &= ", With Tray."

            ' Example: a whiteboard with option NN gives PD = Caption & " Element, No Tray.".
            sifData.PD = Caption & s


        End Set
    End Property

    Public ReadOnly Property TypeSTR() As String
        Get
            Return ConvertTileType_TT_STR(Tile_Type)
        End Get
    End Property

    ''' <summary>
    ''' Declared as a field rather than a property, so callers can assign members such as
    ''' Specials.sWidth in place; assigning a member of a structure returned by a property does not
    ''' compile.
    ''' </summary>
    Public Specials As SelriliaSpecials

    Public PriceLine As cPriceLineInfoStructure.PriceLine

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Assigned to the field directly, so the TileHeight setter does not run and Height is not
        ' updated here.
        Tile_Height = TileHeights.TH_38

        ' Runs the Type setter with None_PT, which matches no colour case but still sets
        ' ACADColor, Caption and PD.
        Me.Type = TileTypes.None_PT

        Specials.sWidth = "xx"

        ' Overwrites the PD the Type setter just built, dropping its " Element" suffix.
        sifData.PD = Caption
    End Sub


    ''' <summary>
    ''' Rebuilds the whole tooltip text on every mouse move over the option picture.
    ''' </summary>
    Private Sub picOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseMove

        ' The tooltip is shown only when options are counted or the tile is complete; otherwise it
        ' is cleared. Or evaluates both operands.
        If TileON_Counter > 0 Or Complete Then
            ToolTip.ToolTipTitle = PartNumber
            ' The header row uses the same formatter as the option rows, with count 1, and is
            ' followed by a dashed separator.
            Dim OptionO As String = mPanelBuilder.OptionsOnToolTip(1, "Option", "Description")
            OptionO = OptionO & "-----------------------------------------------------"

            Dim sText As String

            ' The part description comes first, then a blank line, the header and separator, and
            ' then one formatted row per option.
            sText = Me.sifData.PD & vbCr & vbCr & OptionO & vbCr

            Dim I, J As Integer
            For I = 1 To mDeclare.cTile(Index).GTable_Counter
                For J = 1 To mDeclare.cTile(Index).TileON_Level(I)
                    sText &= mPanelBuilder.OptionsOnToolTip(TileON_Counter, Me.sifData.ONs(I, J), Me.sifData.ODs(I, J))
                Next
            Next

            ' Attached to sender, the control that raised the event.
            ToolTip.SetToolTip(sender, sText)
        Else
            ToolTip.SetToolTip(sender, "")
        End If

    End Sub

End Class
