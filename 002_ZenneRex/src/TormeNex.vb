''' <summary>
''' A Windows Forms user control that stands for one tile: it holds the tile's attributes (type,
''' height, finish, power, glazing, placement state and SIF data) and shows them as a coloured
''' button with its caption drawn centred. Mouse events from the four edge lines, the option picture
''' and the control itself are all re-raised through this class's own events, so a host only has to
''' handle one source; for the child controls, sender is swapped for the tile. Setting Type is the
''' main entry point. It picks ButtonColor and Tag, then derives ACADColor, Caption and sifData.PD
''' from them, and it reads FinishStyle and WhiteBoardOption, so those two must be set first.
''' Placeable tints the background over ButtonColor, and Complete swaps the option icon only when
''' Placed is already true.
''' </summary>
Public Class TormeNex
#Region "Structures"
#Region "SIF Data Structure"
    ''' <summary>
    ''' Carries the tile's SIF text. The Type setter writes PD as the caption plus an " Element"
    ''' suffix. The option tooltip shows PD, then reads option numbers and descriptions from ONs and
    ''' ODs by group and position, both counted from 1.
    ''' </summary>
    Public sifData                          As cSifDataStructure.SIFDataStructure
#End Region
#Region "Special Flags"
    ''' <summary>
    ''' Dim inside a Structure declares public fields, so callers read and write these directly
    ''' through Specials. The constructor sets only sWidth, to "xx", and every other field keeps its
    ''' default.
    ''' </summary>
    Public Structure SelriliaSpecials
        Dim special                         As Boolean
        Dim sWidth                          As String
        Dim sCustomerRequest                As String
        Dim sListPrice                      As String
        Dim sPartDescription                As String
        Dim sSIFNote                        As String
        Dim sReportNote                     As String
    End Structure
    Public Specials                         As SelriliaSpecials
#End Region
#Region "Options"
    ''' <summary>
    ''' The option tooltip appears only while TileON_Counter is above zero or the tile is Complete.
    ''' Its loop bounds are GTable_Counter and TileON_Level(1..GTable_Counter), read from the cTile
    ''' entry at this tile's Index.
    ''' </summary>
    Public TileON_Counter                   As Integer
    Public GTable_Counter                   As Integer
    Public TileON_Level()                   As Integer
    Public TileOptions                      As String
    Public TileOptionDescriptions           As String
#End Region
#Region "Pricing Structure"
    Public PriceLine                        As cPriceLineInfoStructure.PriceLine
#End Region
#End Region
#Region "Enumerations"
#Region "Tile Height (TH_XX) in Inches"
    ''' <summary>
    ''' The TileHeight setter assigns the enum value itself as the control's pixel height, so TH_15
    ''' makes the tile 18 pixels tall. The values are not in ascending order of the names: TH_40 is
    ''' 60, while TH_45 is 54.
    ''' </summary>
    Enum TileHeights
        TH_0 = 1
        TH_15 = 18
        TH_23 = 28
        TH_30 = 36
        TH_38 = 45
        TH_53 = 63
        TH_61 = 72
        TH_76 = 90
        TH_91 = 108
        TH_114 = 135
        TH_40 = 60
        TH_45 = 54
        TH_60 = 88
        TH_80 = 106
        TH_90 = 123
        TH_120 = 151
    End Enum
#End Region
#Region "Placement Constants"
    ''' <summary>
    ''' Drives the Placeable setter. Place_Default restores ButtonColor, while NotOK and OK each
    ''' replace the background with a tint and drop the picture.
    ''' </summary>
    Enum PlacementConstants
        Place_Default = 0
        Place_NotOK = 1
        Place_OK = 2
    End Enum
#End Region
#Region "Panel Locations"
    ''' <summary>
    ''' PanelOutside is 0, so a location field that was never assigned reads as PanelOutside.
    ''' </summary>
    Enum PanelLocations
        PanelInside = 1
        PanelOutside = 0
        Panel2sides = 2
    End Enum
#End Region
#Region "Tile Finish Styles"
    ''' <summary>
    ''' Members after None number themselves: F = 1, W = 2 and M = 3. The BaseBoard branch of the
    ''' Type setter recolours the tile only for F, W or M.
    ''' </summary>
    Enum TileFinishStyles
        None = 0
        F
        W
        M
    End Enum
#End Region
#Region "Tile Pattern"
    Enum TilePatterns
        None = 0
        SquareSolo = 201
        Louvered = 304
        LouverSolo = 305
        DotSolo = 401
        LargeDot = 402
    End Enum
#End Region
#Region "Power Configuration"
    ''' <summary>
    ''' The constructor starts every tile at Power (1), not None.
    ''' </summary>
    Enum PowerConfigurations
        None = 0
        Power = 1
        Power_Comm = 2
        Comm = 3
    End Enum
    Enum InternationalPowerConfigurations
        None = 0
        PowerCutOut_4_NoComm = 1
        PowerCutOut_4_1Comm = 2
        Comm_1_CutOut = 3
        Power_2_CutOut = 4
        Times_2_PowerCutOut_2 = 5
    End Enum
#End Region
#Region "Beave Board Frame Style"
    Enum TileFrameStyles                                    'TFS
        N = 0                                               '  -  ''N''
        S = 1                                               '  -  ''S''
        W = 2                                               '  -  ''W''
    End Enum
#End Region
#Region "Whiteboard Options"
    ''' <summary>
    ''' When Type is Whiteboard, only NT produces "With Tray." in sifData.PD. Both None and NN
    ''' produce "No Tray.".
    ''' </summary>
    Enum WhiteBoardOptions
        None = 0
        NN = 1                                              ' no Tray
        NT = 2                                              ' With Tray
    End Enum
#End Region
#Region "Tile Types"
    ''' <summary>
    ''' A member with no explicit value is one more than the member above it, so Metal is 40 because
    ''' BaseBoard_Corridor is 39. The explicit values interleave the blocks: the glazed sets fill
    ''' 16–23 and 27–34, Architectural fills 24–26, and 36–47 follow, with 35 unused. Inserting a
    ''' member shifts every implicit value that follows it.
    ''' </summary>
    Enum TileTypes
        None_PT = 0
        Acoustic = 1
        Acoustic_Corridor
        Acoustic_FloorFlush
        Fabric
        Fabric_Corridor
        Fabric_FloorFlush
        Wood
        Wood_Corridor
        BaseBoard
        Acoustic_PowerComm
        Fabric_PowerComm
        Wood_PowerComm
        International_PowerComm
        Accessory
        Whiteboard
        Glazed
        Glazed_Corridor
        Double_Glazed
        Double_Glazed_Corridor
        Architectural_Glazed
        Architectural_Glazed_Corridor
        Double_Architectural_Glazed
        Double_Architectural_Glazed_Corridor
        Glazed_Back = 27
        Glazed_Corridor_Back
        Double_Glazed_Back
        Double_Glaze_Corridor_Back
        Architectural_Glazed_Back
        Architectural_Glazed_Corridor_Back
        Double_Architectural_Glazed_Back
        Double_Architectural_Glazed_Corridor_Back
        Architectural = 24
        Architectural_Corridor
        Architectural_FloorFlush
        Acoustic_FloorFlush_Corridor = 38
        Fabric_FloorFlush_Corridor = 37
        Architectural_FloorFlush_Corridor = 36
        BaseBoard_Corridor = 39
        Metal
        Metal_Corridor
        Metal_FloorFlush
        Metal_FloorFlush_Corridor
        Metal_PowerComm
        Wood_Power_FloorFlush
        Laminate_FloorFlush
        Laminate_FloorFlush_Corridor
    End Enum
#End Region
#End Region
#Region "Tile Events"
#Region "Mouse Down"
    ''' <summary>
    ''' This declaration hides the inherited event of the same name, so code that subscribes through
    ''' a TormeNex reference gets this event. Every handler in the regions below forwards into it.
    ''' </summary>
    Public Event MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs)
    ''' <summary>
    ''' The edge lines lie over the tile's border, and a child control takes the mouse events for
    ''' its own area. Without this forwarding, presses on the border would never reach the host.
    ''' sender is replaced so handlers see the tile rather than the line.
    ''' </summary>
    Private Sub lnBottom_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub
    Private Sub lnLeft_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub
    Private Sub lnRight_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub
    Private Sub lnTop_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub
    Private Sub picOption_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub
#End Region
#Region "Mouse Leave"
    Public Event MouseLeave(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
    ''' <summary>
    ''' Raises the event with the tile as sender, then blanks the tooltip text registered for the
    ''' tile.
    ''' </summary>
    Private Sub picOption_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picOption.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
        ToolTip.SetToolTip(sender, "")
    End Sub
    Private Sub lnBottom_MouseLeave(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles lnBottom.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub
    ''' <summary>
    ''' Movement over an edge line is forwarded the same way, so the host keeps receiving moves
    ''' while the pointer crosses the border.
    ''' </summary>
    Private Sub lnBottom_MouseMove(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub
    Private Sub lnLeft_MouseLeave(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles lnLeft.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub
    Private Sub lnLeft_MouseMove(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub
    Private Sub lnRight_MouseLeave(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles lnRight.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub
    Private Sub lnRight_MouseMove(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub
    Private Sub lnTop_MouseLeave(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles lnTop.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub
#End Region
#Region "Mouse Move"
    Public Event MouseMove(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs)
    Private Sub lnTop_MouseMove(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub
    ''' <summary>
    ''' Builds the tooltip text each time the pointer moves over the option picture. The title is
    ''' the part number. The body is PD, a blank line, a header row and a dashed rule, then one
    ''' OptionsOnToolTip row for every option in every group.
    ''' </summary>
    Private Sub picOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseMove
        ' On Booleans, Or evaluates both sides. The tooltip shows once any option is counted or
        ' the tile is marked complete.
        If TileON_Counter > 0 Or Complete Then
            ToolTip.ToolTipTitle = PartNumber
            Dim I As Integer
            Dim K As Integer
            Dim bufferS As String = Nothing
            Dim optionLine As String = Nothing
            ' The header row passes 1 as its first argument, whereas the option rows below pass
            ' TileON_Counter.
            optionLine = OptionsOnToolTip(1, "Option", "Description")
            optionLine &= "-----------------------------------------------------"
            bufferS = sifData.PD & vbCr & vbCr
            bufferS &= optionLine & vbCr
            ' The loop bounds come from the cTile entry at this tile's Index, but the texts come
            ' from this instance's sifData. Index must therefore point at the matching entry, and
            ' ONs and ODs must reach at least those bounds. If GTable_Counter is 0, only the
            ' header is shown.
            For I = 1 To cTile(Index).GTable_Counter
                For K = 1 To cTile(Index).TileON_Level(I)
                    bufferS &= OptionsOnToolTip(TileON_Counter, sifData.ONs(I, K), sifData.ODs(I, K))
                Next
            Next
            ToolTip.SetToolTip(sender, bufferS)
        Else
            ' With no options and the tile incomplete, the tooltip text is cleared rather than
            ' left showing the last list.
            ToolTip.SetToolTip(sender, "")
        End If
    End Sub
#End Region
#Region "Mouse Up"
    Public Event MouseUp(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs)
    Private Sub lnBottom_MouseUp(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
    Private Sub lnLeft_MouseUp(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
    Private Sub lnRight_MouseUp(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
    Private Sub lnTop_MouseUp(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
    Private Sub picOption_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
#End Region
#Region "Resize"
    Public Event Resize(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
#End Region
#Region "Paint"
    Public Event Paint _
         (ByVal sender As System.Object, _
         ByVal e As System.Windows.Forms.PaintEventArgs)
#End Region

#End Region
#Region "Events"
    ''' <summary>
    ''' These handle the control's own events, so sender is already the tile. Only this one
    ''' reassigns it, and the others pass sender through unchanged.
    ''' </summary>
    Public Sub TileButton_MouseDown(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub
    Public Sub TileButton_MouseUp(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        RaiseEvent MouseUp(sender, e)
    End Sub
    Public Sub TileButton_MouseMove(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        RaiseEvent MouseMove(sender, e)
    End Sub
    Public Sub TileButton_Resize(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MyBase.Resize
        RaiseEvent Resize(sender, e)
    End Sub
    Public Sub TileButton_MouseLeave(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        RaiseEvent MouseLeave(sender, e)
    End Sub
    ''' <summary>
    ''' Paint draws only the centred caption. This class's own Paint event is not raised here.
    ''' </summary>
    Public Sub Tilebutton_Paint(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        RenderText(e)
    End Sub
    ''' <summary>
    ''' Centres the caption by measuring it with GDI+ and placing a rectangle of that size in the
    ''' middle of the control. For example, with Width 100 and a measured width of 41, (100 - 41) /
    ''' 2 = 29.5, which rounds to 30. A caption wider than the control gives a negative offset, and
    ''' its text is clipped on both sides.
    ''' </summary>
    Private Sub RenderText(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim flags As Windows.Forms.TextFormatFlags
        Dim measureSize As SizeF = Nothing
        Dim newWidth As Integer
        Dim newHeight As Integer

        measureSize = e.Graphics.MeasureString(Me.Caption, Me.Font)

        ' Single values round to the nearest Integer here, with ties going to even, so a width of
        ' 40.6 becomes 41.
        newWidth = measureSize.Width
        newHeight = measureSize.Height

        flags = windows.Forms.TextFormatFlags.Default

        System.Windows.Forms.TextRenderer.DrawText(e.Graphics, _
            Me.Caption, Me.Font, New Rectangle( _
            CType((Me.Width - newWidth) / 2, Integer), _
            CType((Me.Height - newHeight) / 2, Integer), _
            newWidth, newHeight), Me.ForeColor, flags)

    End Sub
    ''' <summary>
    ''' Moves the tile's top-left corner in its parent's client coordinates. PlacedLeft and
    ''' PlacedTop are not changed here.
    ''' </summary>
    Public Sub TileMove(ByVal left As Integer, ByVal top As Integer)
        Me.Left = left
        Me.Top = top
    End Sub
#End Region
#Region "Test"
    ''' <summary>
    ''' Starts a tile as an Acoustic tile with TH_15 height, Power configuration and no pattern,
    ''' finish, international power option, glazing or frame style (frame style N).
    ''' </summary>
    Public Sub New()
        ' These backing fields are assigned directly, not through their properties, so no setter
        ' side effect touches the child controls before InitializeComponent creates them.
        sifData = Nothing
        Tile_Patterns = TilePatterns.None
        Tile_FinishStyle = TileFinishStyles.None
        Tile_PowerConfiguration = PowerConfigurations.Power
        Tile_InternationalPowerConfigurations = InternationalPowerConfigurations.None
        Tile_TileFrameStyle = TileFrameStyles.N
        Tile_GlazingFinishStyle = GlazingFinishStyles.None
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Tile_Height = TileHeights.TH_15
        ' This goes through the Type setter, which colours the tile and sets Tag, Caption and PD.
        ' The next line then overwrites PD with the bare caption, so a new tile's PD has no "
        ' Element" suffix.
        Type = TileTypes.Acoustic
        Specials.sWidth = "xx"
        sifData.PD = Caption
    End Sub
#End Region
#Region "Properties"
    Private Tile_WhiteBoardOption           As WhiteBoardOptions
    ''' <summary>
    ''' The value is only stored. The tray wording in sifData.PD is built when Type is set, so
    ''' changing this option afterwards leaves PD unchanged until Type is assigned again.
    ''' </summary>
    Public Property WhiteBoardOption() As WhiteBoardOptions
        Get
            WhiteBoardOption = Tile_WhiteBoardOption
        End Get
        Set(ByVal option_in As WhiteBoardOptions)
            Tile_WhiteBoardOption = option_in
        End Set
    End Property
    Private Tile_Imported                   As Boolean
    Public Property Imported() As Boolean
        Get
            Imported = Tile_Imported
        End Get
        Set(ByVal Imported_in As Boolean)
            Tile_Imported = Imported_in
        End Set
    End Property

#Region "VerticalPosition"
    Private Tile_VerticalPosition           As Integer
    Public Property VeritcalPosition() As Integer
        Get
            VeritcalPosition = Tile_VerticalPosition
        End Get
        Set(ByVal VerticalPosition_in As Integer)
            Tile_VerticalPosition = VerticalPosition_in
        End Set
    End Property

#End Region
#Region "GlazingFinish Property"
    Public Enum GlazingFinishStyles
        Clear = 5
        Frost = 6
        None = 0
    End Enum
    Private Tile_GlazingFinishStyle         As GlazingFinishStyles
    Public Property GlazingFinish() As GlazingFinishStyles
        Get
            GlazingFinish = Tile_GlazingFinishStyle
        End Get
        Set(ByVal GlazingFinishStyle_in As GlazingFinishStyles)
            Tile_GlazingFinishStyle = GlazingFinishStyle_in
        End Set
    End Property
#End Region
#Region "Tile Frame Style"
    Private Tile_TileFrameStyle             As TileFrameStyles
    Public Property TileFrameStyle() As TileFrameStyles
        Get
            TileFrameStyle = Tile_TileFrameStyle
        End Get
        Set(ByVal TileFrameStyle_in As TileFrameStyles)
            Tile_TileFrameStyle = TileFrameStyle_in
        End Set
    End Property
#End Region
#Region "International Power Configuration"
    Private Tile_InternationalPowerConfigurations As InternationalPowerConfigurations
    Public Property InterationalPowerConfiguration() As InternationalPowerConfigurations
        Get
            InterationalPowerConfiguration = Tile_InternationalPowerConfigurations
        End Get
        Set(ByVal InternationalPowerConfiguration_in As InternationalPowerConfigurations)
            Tile_InternationalPowerConfigurations = InternationalPowerConfiguration_in
        End Set
    End Property
#End Region
#Region "Power Configuration Property"
    Private Tile_PowerConfiguration         As PowerConfigurations
    Public Property PowerConfiguration() As PowerConfigurations
        Get
            PowerConfiguration = Tile_PowerConfiguration
        End Get
        Set(ByVal PowerConfiguration_in As PowerConfigurations)
            Tile_PowerConfiguration = PowerConfiguration_in
        End Set
    End Property
#End Region
#Region "Finish Style Property"
    Private Tile_FinishStyle                As TileFinishStyles
    Public Property FinishStyle() As TileFinishStyles
        Get
            FinishStyle = Tile_FinishStyle
        End Get
        Set(ByVal FinishStyle_in As TileFinishStyles)
            Tile_FinishStyle = FinishStyle_in
            ' Only F changes Tag, and nothing is recoloured here. For the BaseBoard types,
            ' FinishStyle has to be set before Type for the colour to follow it.
            If FinishStyle_in = TileFinishStyles.F Then Tag = "Fabric"
        End Set
    End Property
#End Region
#Region "Patterns Property"
    Private Tile_Patterns                   As TilePatterns
    Public Property Patterns() As TilePatterns
        Get
            Patterns = Tile_Patterns
        End Get
        Set(ByVal Patterns_in As TilePatterns)
            Tile_Patterns = Patterns_in
        End Set
    End Property
#End Region
#Region "TileHeight Property"
    Private Tile_Height                     As TileHeights
    Public Property TileHeight() As TileHeights
        Get
            TileHeight = Tile_Height
        End Get
        Set(ByVal Height_in As TileHeights)
            Tile_Height = Height_in
            ' The enum value becomes the height in pixels, so TH_30 makes the control 36 pixels
            ' tall.
            Me.Height = Tile_Height
        End Set
    End Property
    Public ReadOnly Property HeightSTR() As String
        Get
            HeightSTR = ConvertTileHeight_TH_STR(Tile_Height)
        End Get
    End Property
#End Region
#Region "Type Property"
    Private Tile_PlaceType                  As TileTypes
    ''' <summary>
    ''' The value is stored without any of the colour, Tag, caption or PD side effects of the Type
    ''' setter.
    ''' </summary>
    Public Property Place_Type() As TileTypes
        Get
            Place_Type = Tile_PlaceType
        End Get
        Set(ByVal Type_in As TileTypes)
            Tile_PlaceType = Type_in
        End Set
    End Property
    Private Tile_Type                       As TileTypes
    Public Property Type() As TileTypes
        Get

            Type = Tile_Type
        End Get
        Set(ByVal Type_in As TileTypes)
            ' Each branch sets ButtonColor, which also repaints BackColor, and the Tag naming the
            ' material. A type matched by no Case, such as None_PT, keeps the colour and Tag left
            ' by the type before it.
            Select Case Type_in
                Case TileTypes.Acoustic, _
                     TileTypes.Acoustic_Corridor, _
                     TileTypes.Acoustic_FloorFlush, _
                     TileTypes.Fabric, _
                     TileTypes.Fabric_Corridor, _
                     TileTypes.Fabric_FloorFlush, _
                     TileTypes.Acoustic_PowerComm, _
                     TileTypes.Fabric_PowerComm, _
                     TileTypes.Fabric_FloorFlush_Corridor, _
                     TileTypes.Acoustic_FloorFlush_Corridor
                    ButtonColor = cColor.tileColorFabric
                    Tag = "Fabric"
                Case TileTypes.Architectural_Glazed, _
                     TileTypes.Architectural_Glazed_Corridor, _
                     TileTypes.Double_Architectural_Glazed, _
                     TileTypes.Double_Architectural_Glazed_Corridor, _
                     TileTypes.Double_Architectural_Glazed_Back, _
                     TileTypes.Double_Architectural_Glazed_Corridor_Back, _
                     TileTypes.Architectural_Glazed_Back, _
                     TileTypes.Architectural_Glazed_Corridor_Back
                    ButtonColor = cColor.tileColorGlazed
                    Tag = "Architectural Glazed"
                Case TileTypes.Glazed, _
                     TileTypes.Glazed_Corridor, _
                     TileTypes.Double_Glazed, _
                     TileTypes.Double_Glazed_Corridor, _
                     TileTypes.Glazed_Back, _
                     TileTypes.Glazed_Corridor_Back, _
                     TileTypes.Double_Glazed_Back, _
                     TileTypes.Double_Glaze_Corridor_Back
                    ButtonColor = cColor.tileColorGlazed
                    Tag = "Glazed"
                Case TileTypes.Accessory, _
                     TileTypes.Metal, _
                     TileTypes.Metal_Corridor, _
                     TileTypes.Metal_FloorFlush, _
                     TileTypes.Metal_FloorFlush_Corridor, _
                     TileTypes.Metal_PowerComm
                    ButtonColor = cColor.tileColorSteel
                    Tag = ""
                Case TileTypes.Architectural, _
                     TileTypes.Architectural_Corridor, _
                     TileTypes.Architectural_FloorFlush, _
                     TileTypes.Architectural_FloorFlush_Corridor
                    ButtonColor = cColor.tileColorFundation
                    Tag = "Architectural"
                Case TileTypes.BaseBoard, _
                     TileTypes.BaseBoard_Corridor


                    ' The colour follows the finish already stored: F gives fabric, M gives steel
                    ' and W gives wood. With finish None no branch runs, so ButtonColor and Tag
                    ' stay as the previous type left them.
                    If Tile_FinishStyle = TileFinishStyles.F Then
                        ButtonColor = cColor.tileColorFabric
                        Tag = "Fabric"
                    ElseIf Tile_FinishStyle = TileFinishStyles.M Then
                        ButtonColor = cColor.tileColorSteel
                        Tag = ""
                    ElseIf Tile_FinishStyle = TileFinishStyles.W Then
                        ButtonColor = cColor.tileColorWood
                        Tag = ""
                    End If
                Case TileTypes.Whiteboard
                    ButtonColor = cColor.tileColorWhiteboard
                    Tag = ""
                Case TileTypes.Wood, _
                     TileTypes.Wood_Corridor, _
                     TileTypes.Wood_PowerComm, _
                     TileTypes.International_PowerComm, _
                     TileTypes.Wood_Power_FloorFlush
                    ButtonColor = cColor.tileColorWood
                    Tag = ""
                Case TileTypes.Laminate_FloorFlush, _
                     TileTypes.Laminate_FloorFlush_Corridor
                    ButtonColor = cColor.tileColorLaminate
                    Tag = ""
            End Select

            ' This runs after the Select, so the colour branches happen first. It also has to come
            ' before the next two lines, because TypeSTR converts Tile_Type to build the caption.
            Tile_Type = Type_in
            ' The drawing colour is looked up from the final ButtonColor. Setting ACADColor
            ' directly lasts only until the next Type assignment.
            ACADColor = cColor.FindACAD_Color(ButtonColor)
            Caption = TypeSTR

            ' PD becomes the caption plus " Element". For a Whiteboard with option NT, for
            ' example, it is the caption followed by " Element, With Tray.".
            Dim vMessage As String = " Element"
            If Tile_Type = TileTypes.Whiteboard Then
                If Tile_WhiteBoardOption <> WhiteBoardOptions.NT Then
                    vMessage &= ", No Tray."
                Else
                    vMessage &= ", With Tray."
                End If
            End If

            sifData.PD = Caption & vMessage
        End Set
    End Property

    Public ReadOnly Property TypeSTR() As String
        Get
            TypeSTR = ConvertTileType_TT_STR(Tile_Type)
        End Get
    End Property
#End Region
#Region "Complete"
    Private Tile_complete                   As Boolean
    Public Property Complete() As Boolean
        Get
            Complete = Tile_complete
        End Get
        Set(ByVal complete_in As Boolean)
            Tile_complete = complete_in
            ' The icon depends on Placed as it stands at this moment. Set Placed first: setting
            ' Placed later does not refresh the picture. An unplaced tile shows no icon whatever
            ' Complete holds.
            If Placed Then
                If Not complete_in Then
                    picOption.Image = My.Resources.Incomplete
                Else
                    picOption.Image = My.Resources.Complete
                End If
            Else
                picOption.Image = Nothing
            End If
        End Set
    End Property
#End Region

    Private Tile_PlaceLocation              As PanelLocations
    Private Tile_Location                   As PanelLocations

    Private Tile_pLocaction                 As PanelLocations
    ''' <summary>
    ''' PlacedLocation and PanelLocation are plain stores with no side effects, and both read
    ''' PanelOutside until they are assigned.
    ''' </summary>
    Public Property PlacedLocation() As PanelLocations
        Get
            PlacedLocation = Tile_pLocaction
        End Get
        Set(ByVal Location_in As PanelLocations)
            Tile_pLocaction = Location_in
        End Set
    End Property

    Private Tile_Locaction                  As PanelLocations
    Public Property PanelLocation() As PanelLocations
        Get
            PanelLocation = Tile_Locaction
        End Get
        Set(ByVal Location_in As PanelLocations)
            Tile_Locaction = Location_in
        End Set
    End Property
#Region "Placeable Property"
    Private Tile_Placeable                  As PlacementConstants
    Public Property Placeable() As PlacementConstants
        Get
            Placeable = Tile_Placeable
        End Get
        Set(ByVal Placeable_in As PlacementConstants)
            Tile_Placeable = Placeable_in
            Select Case Placeable_in
                Case PlacementConstants.Place_Default
                    ' Restores the base colour from Tile_Color. ButtonColor keeps that value even
                    ' while the tints below have replaced BackColor.
                    Me.BackColor = ButtonColor
                Case PlacementConstants.Place_NotOK
                    ' RGB packs its components into an OLE colour value, and FromOle reads them
                    ' back. This gives a pink-red for NotOK and a light green for OK.
                    Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 128, 128))
                    ' Clearing the background image lets the tint show through.
                    Picture = Nothing
                Case PlacementConstants.Place_OK
                    Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(128, 255, 128))
                    Picture = Nothing
            End Select
        End Set
    End Property
#End Region
    Private Tile_Image                      As System.Drawing.Image
    ''' <summary>
    ''' Also sets the control's BackgroundImage. The Placeable setter clears the image through this
    ''' property for the OK and NotOK states.
    ''' </summary>
    Public Property Picture() As System.Drawing.Image
        Get
            Picture = Tile_Image
        End Get
        Set(ByVal NewImage As System.Drawing.Image)
            Tile_Image = NewImage
            Me.BackgroundImage = NewImage
        End Set
    End Property

    Private Tile_Color                      As System.Drawing.Color

    ''' <summary>
    ''' Holds the base colour apart from BackColor, which Placeable can tint temporarily. Assigning
    ''' this property repaints BackColor at once.
    ''' </summary>
    Public Property ButtonColor() As System.Drawing.Color
        Get
            ButtonColor = Tile_Color
        End Get
        Set(ByVal rThisColor As System.Drawing.Color)
            Tile_Color = rThisColor
            Me.BackColor = rThisColor
        End Set
    End Property
    Private Tile_Index                      As Short
    ''' <summary>
    ''' The option tooltip uses this value to pick the cTile entry whose counters bound its loop.
    ''' </summary>
    Public Property Index() As Short
        Get
            Index = Tile_Index
        End Get
        Set(ByVal Index_in As Short)
            Tile_Index = Index_in
        End Set
    End Property

    Private Tile_Caption                    As String
    ''' <summary>
    ''' Stored only. RenderText reads it on the next paint, but this setter does not ask for a
    ''' repaint. The Type setter overwrites it with TypeSTR.
    ''' </summary>
    Public Property Caption() As String
        Get
            Caption = Tile_Caption
        End Get
        Set(ByVal Caption_in As String)
            Tile_Caption = Caption_in
        End Set
    End Property

    Private Tile_ACAD_Color                 As String
    Public Property ACADColor() As String
        Get
            ACADColor = Tile_ACAD_Color
        End Get
        Set(ByVal Color_in As String)
            Tile_ACAD_Color = Color_in
        End Set
    End Property
    Private Tile_StackOnLevel               As Short
    Private Tile_StackOnLevelSTR            As String
    ''' <summary>
    ''' Keeps a display string alongside the number: 0 gives "Base" and 3 gives "Add-On 3".
    ''' </summary>
    Public Property StackOnLevel() As Short
        Get
            StackOnLevel = Tile_StackOnLevel
        End Get
        Set(ByVal StackonLevel_in As Short)
            If StackonLevel_in = 0 Then Tile_StackOnLevelSTR = "Base" _
            Else Tile_StackOnLevelSTR = "Add-On " & StackonLevel_in
            Tile_StackOnLevel = StackonLevel_in
        End Set
    End Property
    ''' <summary>
    ''' Returns Nothing until StackOnLevel has been set at least once.
    ''' </summary>
    Public ReadOnly Property tStackOnLevelSTR As String
        Get
            tStackOnLevelSTR = Tile_StackOnLevelSTR
        End Get
    End Property

    Private Tile_Level                      As Short
    Public Property Level() As Short
        Get
            Level = Tile_Level
        End Get
        Set(ByVal Level_in As Short)
            Tile_Level = Level_in
        End Set
    End Property

    Private Tile_PlaceLevel                 As Short
    Public Property PlacedLevel() As Short
        Get
            PlacedLevel = Tile_PlaceLevel
        End Get
        Set(ByVal PlaceLevel_in As Short)
            Tile_PlaceLevel = PlaceLevel_in
        End Set
    End Property

    Private Tile_PartNumber                 As String
    Public Property PartNumber() As String
        Get
            PartNumber = Tile_PartNumber
        End Get
        Set(ByVal PartNumber_in As String)
            Tile_PartNumber = PartNumber_in
        End Set
    End Property
    Private Tile_Placed                     As Boolean
    ''' <summary>
    ''' Setting Placed does not refresh the option icon. Complete reads Placed only when Complete
    ''' itself is set.
    ''' </summary>
    Public Property Placed() As Boolean
        Get
            Placed = Tile_Placed
        End Get
        Set(ByVal Placed_in As Boolean)
            Tile_Placed = Placed_in
        End Set
    End Property

    Private Tile_PlaceLeft                  As Integer
    ''' <summary>
    ''' PlacedLeft, PlacedTop and TileBottom are stored only. They do not move the control; TileMove
    ''' does that.
    ''' </summary>
    Public Property PlacedLeft() As Integer
        Get
            PlacedLeft = Tile_PlaceLeft
        End Get
        Set(ByVal Left_in As Integer)
            Tile_PlaceLeft = Left_in
        End Set
    End Property
    Private Tile_PlaceTop                   As Integer
    Public Property PlacedTop() As Integer
        Get
            PlacedTop = Tile_PlaceTop
        End Get
        Set(ByVal Top_in As Integer)
            Tile_PlaceTop = Top_in
        End Set
    End Property
    Private Tile_Placed_Location            As System.Drawing.Point
    Private Tile_Bottom                     As Integer
    Public Property TileBottom() As Integer
        Get
            TileBottom = Tile_Bottom
        End Get
        Set(ByVal Bottom_in As Integer)
            Tile_Bottom = Bottom_in
        End Set
    End Property

#End Region
End Class
