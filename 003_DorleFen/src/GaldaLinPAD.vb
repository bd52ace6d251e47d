' Defines a Windows Forms tile control that draws a centered caption, fills itself with a color
' chosen from its tile type or finish, and shows a status image. Mouse, resize and paint activity
' from the tile and from its child lines and option picture is raised again as the tile's own
' events, with the tile as sender. Callers position it with TileMove and mark it with Placeable,
' which tints the background green or red and clears the picture. Placed, Complete and the option
' data in sifData drive the status image and the option tooltip. Setting Type picks ButtonColor,
' Tag, ACADColor and Caption in one step, and TileHeight resizes the control to the enum's value.
Imports DorleFen.GaldaLinPAD.PlacementConstants
Imports DorleFen.GaldaLinPAD.PanelLocations
Imports DorleFen.GaldaLinPAD.TileHeights
Imports DorleFen.GaldaLinPAD.TileTypes
Imports DorleFen.GaldaLinPAD.TileGlazingStyles
Imports DorleFen.GaldaLinPAD.TilePatterns
Imports DorleFen.GaldaLinPAD.TileArchitecturalStyles
Imports DorleFen.GaldaLinPAD.TileFinishStyles
Public Class GaldaLinPAD
    ''' <summary>
    ''' Holds the option data read by the tooltip: PD becomes its first line, and ONs and ODs are
    ''' read by group and entry, both starting from 1.
    ''' </summary>
    Public sifData As New cSifDataStructure.SIFDataStructure
    ''' <summary>
    ''' TileON_Counter above zero, or Complete, turns the option tooltip on, and it is passed as the
    ''' first argument of every option row; the tooltip loop itself reads GTable_Counter from the
    ''' cTile entry at this tile's Index.
    ''' </summary>
    Public TileON_Counter, GTable_Counter As Integer
    ''' <summary>
    ''' Read from element 1 up to GTable_Counter, each element giving how many option entries that
    ''' group has; the tooltip never reads element 0.
    ''' </summary>
    Public TileON_Level() As Integer 'array to hold the level of each options
    Public TileOptions As String
    Public TileOptionDescriptions As String
    ''' <summary>
    ''' Declared here so that handlers attached through this class also receive events that started
    ''' on the child lines and option picture, with this tile as sender.
    ''' </summary>
    Public Event MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event Resize(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Public Event Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    Dim Tile_Index As Int16
    Dim Tile_Caption As String
    Dim Tile_ACAD_Color As String
    Dim Tile_StackOnLevel As Int16
    Dim Tile_Level As Int16
    Dim Tile_PartNumber As String
    Dim Tile_Placed As Boolean
    Dim Tile_PlaceLeft As Int32
    Dim Tile_PlaceTop As Int32
    Dim Tile_PlaceLevel As Int16
    Dim Tile_PlaceLocation As PanelLocations
    Dim Tile_Location As PanelLocations
    Dim Tile_Placeable As PlacementConstants
    Dim Tile_Placed_Location As Point
    Dim Tile_Color As Color
    Dim Tile_Image As Image
    Dim Tile_StackOnLevelSTR As String
    Dim Tile_Bottom As Int32
    ''' <summary>
    ''' Starts at TH_15, but the control's Height only changes when TileHeight is set, so this field
    ''' and the real height can differ until then.
    ''' </summary>
    Dim Tile_Height As TileHeights = TileHeights.TH_15
    ''' <summary>
    ''' Defaults to None_PT, the enum's zero value, so a new tile paints no caption until Type is
    ''' set.
    ''' </summary>
    Dim Tile_Type As TileTypes
    Dim Tile_PlaceType As TileTypes
    Dim Tile_Patterns As TilePatterns = TilePatterns.None
    Dim Tile_Glazing_Styles As TileGlazingStyles
    Dim Tile_Architectural_Styles As TileArchitecturalStyles
    Dim Tile_FinishStyle As TileFinishStyles = TileFinishStyles.None
    Dim Tile_VerticalPosition As Integer
    Dim Tile_Locaction As PanelLocations
    Dim Tile_pLocaction As PanelLocations
    Dim Tile_Imported As Boolean
    Dim Tile_complete As Boolean
    Dim Tile_WhiteBoardOption As WhiteBoardOptions
    ''' <summary>
    ''' InitializeComponent sets up the designer's child controls (lnTop, lnBottom, lnLeft, lnRight,
    ''' picOption) and the tooltip that the handlers and properties below use.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Both this handler and Tilebutton_Paint handle MyBase.Paint: this one draws the caption and
    ''' the other re-raises Paint. The sender's Index selects the cTile entry whose caption and size
    ''' RenderText uses.
    ''' </summary>
    Private Sub control_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim mTileNumber As Short = DirectCast(sender, GaldaLinPAD).Index

        ' None_PT tiles are painted without text.
        If Me.Type <> TileTypes.None_PT Then
            Me.RenderText(e, mTileNumber)
        End If
    End Sub


    ''' <summary>
    ''' Centers the caption of the cTile entry at index inside that entry's width and height. The
    ''' measured size is converted to whole pixels, and each offset is halved and rounded with CInt,
    ''' which rounds .5 to even: a 101 by 36 tile with text measuring 40 by 13 gets its box at (30,
    ''' 12). Text wider than the tile gives a negative left offset, so it runs past both edges.
    ''' </summary>
    Private Sub RenderText(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal index As Integer)
        Dim sizeF As New SizeF
        Dim fontStringHW As Integer
        Dim fontStringH As Integer
        Dim fontStringW As Integer
        Dim flags As TextFormatFlags
        sizeF = e.Graphics.MeasureString(cTile(index).Caption, cTile(index).Font)
        fontStringW = sizeF.Width
        fontStringH = sizeF.Height
        flags = TextFormatFlags.Default
        ' Uses SystemColors.ControlText, so the text color does not follow ButtonColor or the
        ' placement tint.
        TextRenderer.DrawText(e.Graphics, cTile(index).Caption, Me.Font, New Rectangle(CInt((cTile(index).Width - fontStringW) / 2), CInt((cTile(index).Height - fontStringH) / 2), fontStringW, fontStringH), SystemColors.ControlText, flags)
    End Sub

    ''' <summary>
    ''' Each child-control handler replaces sender with the tile before re-raising, so listeners
    ''' always get the GaldaLinPAD and can read its properties. The mouse coordinates in e stay
    ''' relative to the child control that received the input.
    ''' </summary>
    Private Sub lnBottom_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Private Sub lnLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Private Sub lnRight_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Private Sub lnTop_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Private Sub picOption_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    ''' <summary>
    ''' Empties the option tooltip once the pointer leaves the picture, after forwarding the leave.
    ''' </summary>
    Private Sub picOption_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picOption.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
        ToolTip.SetToolTip(picOption, "")
    End Sub

    Private Sub lnBottom_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnBottom.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Private Sub lnBottom_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub

    Private Sub lnLeft_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnLeft.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Private Sub lnLeft_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub

    Private Sub lnRight_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnRight.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Private Sub lnRight_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub

    Private Sub lnTop_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnTop.MouseLeave
        sender = Me
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Private Sub lnTop_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseMove
        sender = Me
        RaiseEvent MouseMove(sender, e)
    End Sub

    ''' <summary>
    ''' Rebuilds the option tooltip on every move over the option picture. The title is PartNumber,
    ''' and the body is sifData.PD, a blank line, a header row with a dashed rule, then one row for
    ''' each entry J from 1 to TileON_Level(i) in each group i from 1 to GTable_Counter. With
    ''' GTable_Counter 2 and levels 3 and 1, the rows come from (1,1), (1,2), (1,3) and (2,1).
    ''' Unlike the other picture handlers, this one raises no MouseMove.
    ''' </summary>
    Private Sub picOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseMove
        Dim tooltipText As String
        ' Or evaluates both sides, and a complete tile shows its options even when TileON_Counter
        ' is zero; otherwise the tooltip is set to empty.
        If TileON_Counter > 0 Or Me.Complete Then
            Dim header As String
            ToolTip.ToolTipTitle = PartNumber
            Dim i As Integer
            Dim J As Integer
            header = OptionsOnToolTip(1, "Option", "Description")
            header = header & "-----------------------------------------------------"
            ' Lines are separated with vbCr alone, and the dashed rule gets its line break from
            ' the next statement.
            tooltipText = sifData.PD & vbCr & vbCr
            tooltipText = tooltipText & header & vbCr
            For i = 1 To cTile(Index).GTable_Counter
                For J = 1 To cTile(Index).TileON_Level(i)
                    ' Each row passes TileON_Counter where the header passes 1, along with the
                    ' entry's name and description from sifData, and appends whatever
                    ' OptionsOnToolTip returns.
                    tooltipText = tooltipText & OptionsOnToolTip(TileON_Counter, sifData.ONs(i, J), sifData.ODs(i, J))

                Next
            Next
            ' sender is still picOption here, because this handler does not replace it.
            ToolTip.SetToolTip(sender, tooltipText)
        Else
            ToolTip.SetToolTip(sender, "")
        End If
    End Sub

    Private Sub lnBottom_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnBottom.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub

    Private Sub lnLeft_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnLeft.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub

    Private Sub lnRight_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnRight.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub

    Private Sub lnTop_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lnTop.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub

    Private Sub picOption_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picOption.MouseUp
        sender = Me
        RaiseEvent MouseUp(sender, e)
    End Sub
    ''' <summary>
    ''' The tile's own handlers receive MyBase events, whose sender is already this tile, so
    ''' listeners get the same sender as from the child handlers.
    ''' </summary>
    Public Sub TileButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        sender = Me
        RaiseEvent MouseDown(sender, e)
    End Sub

    Public Sub TileButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        RaiseEvent MouseUp(sender, e)
    End Sub

    Public Sub TileButton_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        RaiseEvent MouseMove(sender, e)
    End Sub

    Public Sub TileButton_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        RaiseEvent Resize(sender, e)
    End Sub
    
    Public Sub TileButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        RaiseEvent MouseLeave(sender, e)
    End Sub

    Public Sub Tilebutton_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        RaiseEvent Paint(sender, e)
    End Sub

    ''' <summary>
    ''' Sets the position in the parent's client coordinates as two separate moves; PlacedLeft and
    ''' PlacedTop are not changed.
    ''' </summary>
    Public Sub TileMove(ByVal left As Integer, ByVal top As Integer)
        Me.Left = left
        Me.Top = top
    End Sub
    ''' <summary>
    ''' PanelLocation and PlacedLocation only store these values.
    ''' </summary>
    Public Enum PanelLocations
        PanelInside = 1
        PanelOutside = 0
        Panel2sides = 2

    End Enum

    ''' <summary>
    ''' Placeable maps Place_OK to a light green background, Place_NotOK to a light red one, and
    ''' Place_Default back to ButtonColor.
    ''' </summary>
    Public Enum PlacementConstants
        Place_Default = 0
        Place_NotOK = 1
        Place_OK = 2
    End Enum
    ''' <summary>
    ''' TileHeight uses each member's value directly as the control height in pixels, so TH_30 makes
    ''' Height 36 and TH_0 makes it 1. HeightSTR turns the stored member into text through
    ''' ConvertTileHeight_TH_STR.
    ''' </summary>
    Public Enum TileHeights
        TH_0 = 1
        TH_8 = 11
        TH_15 = 18
        TH_16 = 19
        TH_30 = 36
        TH_38 = 45
        TH_53 = 63
        TH_61 = 72
        TH_66 = 78
        TH_76 = 90
        TH_79 = 91
        TH_91 = 107
        TH_94 = 108
        TH_107 = 126
        TH_114 = 135
        TH_130 = 153
    End Enum
    ''' <summary>
    ''' Members take implicit values from 0, so None_PT is 0 and is the default of any unset
    ''' TileTypes field.
    ''' </summary>
    Public Enum TileTypes
        None_PT
        Acoustic
        Acoustic_Base
        Tackable
        Access_Door
        Power
        Split_Access_Door
        Glazed_Centered
        Glazed_Double
        Pass_Through
        Accessory
        Grill
        Grill_Base
        Whiteboard
        Veneer
        Veneer_Base
        Architectural_Glazed
        Architectural
        Architectural_Access_Door
        Acoustic_Square
        Acoustic_Base_Square
        Tackable_Square
        Access_Cover
        Communications
        Power_Square
        Communications_Square
        Pass_Through_Back
        Architectural_Glazed_Back
        Glazed_Centered_Back
        Glazed_Double_Back
        Special
        Painted
        Painted_Base
        Laminate
        Laminate_Base
        CableModule
    End Enum
    ''' <summary>
    ''' Values are explicit and do not follow declaration order (Louvered is 4, Standard 6);
    ''' Patterns only stores them.
    ''' </summary>
    Public Enum TilePatterns
        Dot_Solo = 1
        Circle = 2
        Standard = 6
        Louvered = 4
        None = 0
    End Enum
    Public Enum TileGlazingStyles
        S = 1
        D = 2
        None = 0
    End Enum
    Public Enum TileArchitecturalStyles
        E = 1
        P = 2
        None = 0
    End Enum
    ''' <summary>
    ''' FinishStyle recolors only for F and W; M and None leave the current color and Tag in place.
    ''' </summary>
    Public Enum TileFinishStyles
        F = 1
        W = 2
        M = 3
        None = 0
    End Enum

    Public Property WhiteBoardOption() As WhiteBoardOptions
        Get
            Return Tile_WhiteBoardOption
        End Get
        Set(ByVal Value As WhiteBoardOptions)
            Tile_WhiteBoardOption = Value
        End Set
    End Property

    Public Property Imported() As Boolean
        Get
            Return Tile_Imported
        End Get
        Set(ByVal Value As Boolean)
            Tile_Imported = Value
        End Set
    End Property

    Public Property VeritcalPosition() As Integer
        Get
            Return Tile_VerticalPosition
        End Get
        Set(ByVal Value As Integer)
            Tile_VerticalPosition = Value
        End Set
    End Property
    Public Property FinishStyle() As TileFinishStyles
        Get
            Return Tile_FinishStyle
        End Get
        Set(ByVal Value As TileFinishStyles)
            Tile_FinishStyle = Value

            ' W and F set ButtonColor, which also writes BackColor, and set Tag; M and None keep
            ' the previous values, but ACADColor is still recomputed from whatever ButtonColor now
            ' holds.
            If Tile_FinishStyle = TileFinishStyles.W Then
                Me.ButtonColor = cColor.tileColorWood
                Me.Tag = ""
            ElseIf Tile_FinishStyle = TileFinishStyles.F Then
                Me.ButtonColor = cColor.tileColorFabric
                Me.Tag = "Fabric"
            End If
            Me.ACADColor = cColor.FindACAD_Color(Me.ButtonColor)
        End Set
    End Property
    Public Property Patterns() As TilePatterns
        Get
            Return Tile_Patterns

        End Get
        Set(ByVal Value As TilePatterns)
            Tile_Patterns = Value

        End Set
    End Property
    Public Property GlazingStyles() As TileGlazingStyles
        Get
            Return Tile_Glazing_Styles

        End Get
        Set(ByVal Value As TileGlazingStyles)
            Tile_Glazing_Styles = Value

        End Set
    End Property
    Public Property ArchitecturalStyles() As TileArchitecturalStyles
        Get
            Return Tile_Architectural_Styles

        End Get
        Set(ByVal Value As TileArchitecturalStyles)
            Tile_Architectural_Styles = Value

        End Set
    End Property
    Public Property TileHeight() As TileHeights
        Get
            Return (Tile_Height)

        End Get
        Set(ByVal Value As TileHeights)
            Tile_Height = Value
            ' Resizes at once, and the new height replaces any height set some other way.
            Me.Height = CType(Tile_Height, Integer)
        End Set
    End Property
    Public ReadOnly Property HeightSTR() As String
        Get
            Return (ConvertTileHeight_TH_STR(Tile_Height))
        End Get

    End Property

    Public Property Place_Type() As TileTypes
        Get
            Return (Tile_PlaceType)
        End Get
        Set(ByVal value As TileTypes)
            Tile_PlaceType = (value)
        End Set
    End Property
    Public Property Type() As TileTypes
        Get

            Return (Tile_Type)
        End Get
        Set(ByVal Value As TileTypes)
            ' Picks the fill from the type's family, and because ButtonColor writes BackColor this
            ' also replaces any placement tint. Tag becomes "Fabric" only in the fabric branches.
            ' None_PT matches no case and keeps the previous ButtonColor and Tag.
            Select Case Value
                Case TileTypes.Acoustic, TileTypes.Acoustic_Base, TileTypes.Tackable, TileTypes.Power, TileTypes.Acoustic_Square, TileTypes.Acoustic_Base_Square, TileTypes.Tackable_Square, TileTypes.Access_Cover, TileTypes.Communications, TileTypes.Power_Square, TileTypes.Communications_Square
                    Me.ButtonColor = cColor.tileColorFabric
                    Me.Tag = "Fabric"

                Case TileTypes.Access_Door, TileTypes.Split_Access_Door
                    ' Door types read FinishStyle at the moment Type is set, so FinishStyle has to
                    ' be set first to get wood; anything other than W gives fabric.
                    If Me.FinishStyle = TileFinishStyles.W Then
                        Me.ButtonColor = cColor.tileColorWood
                        Me.Tag = ""
                    Else
                        Me.ButtonColor = cColor.tileColorFabric
                        Me.Tag = "Fabric"
                    End If
                Case TileTypes.Glazed_Centered, TileTypes.Glazed_Double, TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Back, TileTypes.Glazed_Centered_Back, TileTypes.Glazed_Double_Back
                    Me.ButtonColor = cColor.tileColorGlazed
                    Me.Tag = ""
                Case TileTypes.Pass_Through, TileTypes.Pass_Through_Back
                    Me.ButtonColor = cColor.tileColorOpen
                    Me.Tag = ""
                Case TileTypes.Accessory, TileTypes.Grill, TileTypes.Grill_Base, TileTypes.Painted, TileTypes.Painted_Base, TileTypes.CableModule
                    Me.ButtonColor = cColor.tileColorSteel
                    Me.Tag = ""
                Case TileTypes.Architectural, TileTypes.Architectural_Access_Door
                    Me.ButtonColor = cColor.tileColorFundation
                    Me.Tag = ""
                Case TileTypes.Whiteboard
                    Me.ButtonColor = cColor.tileColorWhiteboard
                    Me.Tag = ""
                Case TileTypes.Veneer, TileTypes.Veneer_Base, TileTypes.Laminate, TileTypes.Laminate_Base
                    Me.ButtonColor = cColor.tileColorWood
                    Me.Tag = ""
                Case TileTypes.Special
                    Me.ButtonColor = cColor.tileColorSpecial
                    Me.Tag = ""
            End Select
            ' Recomputed even for None_PT, from whatever ButtonColor is current.
            Me.ACADColor = cColor.FindACAD_Color(Me.ButtonColor)
            ' Tile_Type has to be stored before Caption is set, because TypeSTR reads this field;
            ' in the reverse order the caption would show the previous type.
            Tile_Type = (Value)
            Me.Caption = TypeSTR
        End Set

    End Property

    Public ReadOnly Property TypeSTR() As String
        Get
            Return (ConvertTileType_TT_STR(Tile_Type))
        End Get
    End Property
    Public Property Complete() As Boolean
        Get
            Return Tile_complete
        End Get
        Set(ByVal Value As Boolean)
            Tile_complete = Value

            ' The image depends on Placed at the time of this call. An unplaced tile loses its
            ' image, and changing Placed later does not refresh it, so set Placed before Complete.
            If Tile_Placed Then
                If Not Value Then
                    picOption.Image = My.Resources.Incomplete
                Else
                    picOption.Image = My.Resources.Complete
                End If
            Else
                Me.picOption.Image = Nothing
            End If
        End Set
    End Property

    Public Property Placeable() As PlacementConstants

        Get
            Return (Tile_Placeable)

        End Get
        Set(ByVal Value As PlacementConstants)

            Tile_Placeable = (Value)

            ' Place_Default restores only the color, not the picture that the other two states
            ' clear. Any other value is stored but changes nothing visible.
            Select Case Value
                Case PlacementConstants.Place_Default
                    Me.BackColor = ButtonColor
                Case PlacementConstants.Place_NotOK
                    ' RGB builds an OLE color value, and FromOle turns it back into the same red,
                    ' green and blue.
                    Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 128, 128))
                    Me.Picture = Nothing

                Case PlacementConstants.Place_OK
                    Me.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(128, 255, 128))
                    Me.Picture = Nothing
            End Select
        End Set

    End Property
    ''' <summary>
    ''' Kept in a field and shown as BackgroundImage; the Place_NotOK and Place_OK states of
    ''' Placeable clear both.
    ''' </summary>
    Public Property Picture() As Image

        Get
            Return (Tile_Image)

        End Get
        Set(ByVal Value As Image)

            Tile_Image = (Value)
            Me.BackgroundImage = Value

        End Set

    End Property
    ''' <summary>
    ''' Writes BackColor at once, so a color set here replaces a placement tint, and Placeable with
    ''' Place_Default reads this value back.
    ''' </summary>
    Public Property ButtonColor() As Color

        Get
            Return (Tile_Color)

        End Get
        Set(ByVal Value As Color)

            Tile_Color = (Value)
            Me.BackColor = Value

        End Set

    End Property
    Public Property PanelLocation() As PanelLocations
        Get

            Return (Tile_Location)
        End Get
        Set(ByVal Value As PanelLocations)
            Tile_Location = (Value)
        End Set
    End Property
    Public Property PlacedLocation() As PanelLocations
        Get

            Return (Tile_PlaceLocation)
        End Get
        Set(ByVal Value As PanelLocations)
            Tile_PlaceLocation = (Value)
        End Set
    End Property
    Public Property Index() As Int16
        Get

            Return (Tile_Index)
        End Get
        Set(ByVal Value As Int16)
            Tile_Index = (Value)
        End Set
    End Property
    ''' <summary>
    ''' Overwritten with TypeSTR whenever Type is set.
    ''' </summary>
    Public Property Caption() As String
        Get

            Return (Tile_Caption)
        End Get
        Set(ByVal Value As String)
            Tile_Caption = (Value)
        End Set
    End Property
    Public Property ACADColor() As String
        Get

            Return (Tile_ACAD_Color)
        End Get
        Set(ByVal Value As String)
            Tile_ACAD_Color = (Value)
        End Set
    End Property
    ''' <summary>
    ''' Also fills the text returned by tStackOnLevelSTR: 0 gives "Base" and any other value n gives
    ''' "Add-On n", so 2 gives "Add-On 2" and -1 gives "Add-On -1".
    ''' </summary>
    Public Property StackOnLevel() As Int16
        Get

            Return (Tile_StackOnLevel)
        End Get
        Set(ByVal Value As Int16)
            If Value = 0 Then
                Tile_StackOnLevelSTR = "Base"
            Else
                Tile_StackOnLevelSTR = "Add-On " & Value
            End If
            Tile_StackOnLevel = (Value)
        End Set
    End Property

    ''' <summary>
    ''' Returns Nothing until StackOnLevel has been set at least once.
    ''' </summary>
    ReadOnly Property tStackOnLevelSTR() As String
        Get
            Return (Tile_StackOnLevelSTR)

        End Get

    End Property

    Public Property Level() As Int16
        Get
            Return (Tile_Level)
        End Get
        Set(ByVal Value As Int16)
            Tile_Level = (Value)
        End Set
    End Property
    Public Property PlacedLevel() As Int16
        Get
            Return (Tile_PlaceLevel)
        End Get
        Set(ByVal Value As Int16)
            Tile_PlaceLevel = (Value)
        End Set
    End Property
    ''' <summary>
    ''' Used as the title of the option tooltip.
    ''' </summary>
    Public Property PartNumber() As String
        Get
            Return (Tile_PartNumber)
        End Get
        Set(ByVal Value As String)
            Tile_PartNumber = (Value)
        End Set
    End Property
    ''' <summary>
    ''' Only stores the flag. Complete reads it to decide whether to show a status image, so
    ''' changing it alone leaves the image as it was.
    ''' </summary>
    Public Property Placed() As Boolean
        Get
            Return (Tile_Placed)
        End Get
        Set(ByVal Value As Boolean)
            Tile_Placed = (Value)
        End Set
    End Property
    ''' <summary>
    ''' A stored position kept apart from the control's Left and Top, which only TileMove changes.
    ''' </summary>
    Public Property PlacedLeft() As Int32
        Get
            Return (Tile_PlaceLeft)
        End Get
        Set(ByVal Value As Int32)
            Tile_PlaceLeft = (Value)
        End Set
    End Property
    Public Property PlacedTop() As Int32
        Get
            Return (Tile_PlaceTop)
        End Get
        Set(ByVal Value As Int32)
            Tile_PlaceTop = (Value)
        End Set
    End Property
    Public Property TileBottom() As Int32
        Get
            Return (Tile_Bottom)
        End Get
        Set(ByVal Value As Int32)
            Tile_Bottom = (Value)
        End Set
    End Property
    ''' <summary>
    ''' Stored by WhiteBoardOption without affecting color, caption or Tag.
    ''' </summary>
    Public Enum WhiteBoardOptions
        None = 0
        NN = 1
        NT = 2
        SN = 3
        ST = 4
    End Enum

End Class
