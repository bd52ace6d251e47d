' Lets the user drag tile samples from a palette onto a panel and then move, inspect or
' right-click tiles already placed there. A left press on a palette sample reserves a free cTile
' slot through FindAvailableTileIndex and stores the sample's style options on it. It then calls
' TileMouseDown with a height chosen from the sample's Tag. Later MouseMove and MouseUp events
' from that same sample drive TileMouseMove and TileMouseUp on IntcurrentTile while Dragging is
' true. The cTile_* handlers do the same for tiles already placed, and the form-level flags
' runcatalog, Dragging and CtrL_Down decide which branch each event takes.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region 'Variables

#Region "Design Code"
#End Region 'Design Code

#Region "Universal Buttons & Menus"

    ''' <summary>
    ''' Shared entry point for every palette sample. Index picks the tile height and TileType the
    ''' kind of tile; the optional style arguments default to None, so only the architectural,
    ''' glazed and access-door handlers pass anything but None. The Index-to-height table is not in
    ''' ascending order: for example Index 7 gives TH_79 but Index 8 gives TH_76, and Index 14 gives
    ''' TH_66. It must stay in step with the Tag values set on the palette samples.
    ''' </summary>
    Private Sub newTile_MouseDown(ByVal Index As Integer, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileType As GaldaLinPAD.TileTypes, Optional ByVal Astyle As GaldaLinPAD.TileArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.None, Optional ByVal GStyle As GaldaLinPAD.TileGlazingStyles = GaldaLinPAD.TileGlazingStyles.None, Optional ByVal Pattern As GaldaLinPAD.TilePatterns = GaldaLinPAD.TilePatterns.None, Optional ByVal Fstyle As GaldaLinPAD.TileFinishStyles = GaldaLinPAD.TileFinishStyles.None, Optional ByVal WhiteBrdOptions As GaldaLinPAD.WhiteBoardOptions = GaldaLinPAD.WhiteBoardOptions.None)
        ' The custom cursor is set before the free-slot check, so it stays in place even when the
        ' method exits early because no slot is free.
        Me.Cursor = cCursors.customCursors(0)
        ' IntcurrentTile is form-level state. The palette MouseMove and MouseUp handlers read it
        ' back during the drag, so it must point at the reserved slot before TileMouseDown runs.
        IntcurrentTile = FindAvailableTileIndex()
        ' 100 is the value FindAvailableTileIndex returns when no slot is free. The early exit
        ' keeps cTile(100) from being touched. Nothing has been written to any tile at this point.
        If IntcurrentTile = 100 Then MsgBox("Error - Ran out of Tiles to place.", MsgBoxStyle.Information + MsgBoxStyle.Question, "  ProjectPanel - Error") : Exit Sub
        ' All five style fields are written on every call, so a reused slot never keeps an old
        ' tile's patterns or styles; arguments the caller omitted reset them to None.
        cTile(IntcurrentTile).Patterns = Pattern
        cTile(IntcurrentTile).ArchitecturalStyles = Astyle
        cTile(IntcurrentTile).GlazingStyles = GStyle
        cTile(IntcurrentTile).FinishStyle = Fstyle
        cTile(IntcurrentTile).WhiteBoardOption = WhiteBrdOptions

        ' The last argument, False, marks a brand-new tile; cTile_MouseDown passes True when it
        ' picks up a tile that is already placed. An Index outside 0 to 14 matches no case, so the
        ' slot keeps its styles but no drag starts.
        Select Case Index
            Case 0 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_8, e, False)
            Case 1 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_16, e, False)
            Case 2 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_15, e, False)
            Case 3 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_30, e, False)
            Case 4 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_38, e, False)
            Case 5 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_53, e, False)
            Case 6 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_61, e, False)
            Case 7 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_79, e, False)
            Case 8 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_76, e, False)
            Case 9 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_94, e, False)
            Case 10 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_91, e, False)
            Case 11 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_107, e, False)
            Case 12 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_114, e, False)
            Case 13 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_130, e, False)
            Case 14 : TileMouseDown(IntcurrentTile, TileType, GaldaLinPAD.TileHeights.TH_66, e, False)
        End Select
    End Sub

#End Region 'Universal Buttons & Menus

#Region "cTile Events"


    ''' <summary>
    ''' Paint handler for placed tiles. The sender's own Index locates its entry in cTile, so one
    ''' handler can serve every tile.
    ''' </summary>
    Private Sub cTile_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim cTileIndex As Short
        ' The cast throws InvalidCastException if this handler is ever attached to anything other
        ' than a GaldaLinPAD.
        cTileIndex = CType(sender, GaldaLinPAD).Index
        ' Tiles whose Type is None_PT get no caption drawn.
        If cTile(cTileIndex).Type = GaldaLinPAD.TileTypes.None_PT Then Exit Sub
        RenderText(e, cTileIndex)
    End Sub

    ''' <summary>
    ''' Draws the tile's Caption centred inside the tile, using the tile's own Font and the system
    ''' control-text colour. The text is measured with Graphics.MeasureString and drawn with
    ''' TextRenderer.
    ''' </summary>
    Private Sub RenderText(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal index As Integer)
        Dim textformat As TextFormatFlags
        Dim textdimension As SizeF
        textdimension = New SizeF
        textdimension = e.Graphics.MeasureString(cTile(index).Caption, cTile(index).Font)
        Dim TextWidth, TextHeight As Integer
        ' Converting Single to Integer with CType rounds to the nearest value, ties going to the
        ' even number. For example, a measured width of 41.6 becomes 42, and 40.5 becomes 40.
        TextWidth = CType(textdimension.Width, Integer)
        TextHeight = CType(textdimension.Height, Integer)
        textformat = TextFormatFlags.Default
        ' The "/" operator yields a Double, which is rounded again when it becomes a Rectangle
        ' coordinate. For example, a tile 120 wide with a 41-wide caption gives (120-41)/2 = 39.5,
        ' and the x position rounds to 40. A caption wider than the tile gives a negative offset,
        ' so the text starts left of the tile's edge.
        TextRenderer.DrawText(e.Graphics, cTile(index).Caption, cTile(index).Font, New Rectangle((cTile(index).Width - TextWidth) / 2, (cTile(index).Height - TextHeight) / 2, TextWidth, TextHeight), SystemColors.ControlText, textformat)
    End Sub
    ''' <summary>
    ''' Mouse press on a tile already placed. A plain left press restarts a drag of that tile; any
    ''' other press, including a left press with Ctrl held, only prepares the context menu.
    ''' </summary>
    Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim selectedTileIndex As Short = CType(sender, GaldaLinPAD).Index
        ' The pressed tile becomes the current tile for every button, so later menu actions and
        ' drag handlers work on the tile that was clicked.
        IntcurrentTile = selectedTileIndex
        ' Uses the non-short-circuit And; both tests are plain reads, so evaluating both has no
        ' side effect.
        If e.Button = Windows.Forms.MouseButtons.Left And CtrL_Down = False Then
            Me.Cursor = cCursors.customCursors(0)
            ' Passes the tile's existing Type and TileHeight, so picking up a tile keeps its kind
            ' and size, and True marks it as an existing tile rather than a new one.
            TileMouseDown(selectedTileIndex, cTile(selectedTileIndex).Type, cTile(selectedTileIndex).TileHeight, e, True)
        Else
            ' Cancels any drag state so that a right press, or a press with Ctrl held, cannot move
            ' the tile.
            Dragging = False
            ' The colour menu item appears only for tiles whose Tag is "Fabric". Every tile needs
            ' a Tag here, because ToString on a Nothing Tag throws NullReferenceException.
            Select Case cTile(selectedTileIndex).Tag.ToString
                Case "Fabric"
                    mnuTileColor.Visible = True
                Case Else
                    mnuTileColor.Visible = False
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Resets the cursor and clears the tile's tooltip by passing empty title and text with no
    ''' icon.
    ''' </summary>
    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.Default
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub

    ''' <summary>
    ''' While a left-button drag without Ctrl is in progress, the tile's own move events drive
    ''' TileMouseMove. Otherwise the handler gives hover feedback: the move cursor plus a status
    ''' hint that depends on whether the tile's options are Complete. With Ctrl held, the cursor
    ''' comes from InsertStatus(False) instead.
    ''' </summary>
    Private Sub cTile_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim TileIndex As Integer = CType(sender, GaldaLinPAD).Index
        If Dragging And e.Button = Windows.Forms.MouseButtons.Left And CtrL_Down = False Then
            TileMouseMove(TileIndex)
        Else
            If CtrL_Down = False Then
                Me.Cursor = cCursors.customCursors(1)
                If cTile(TileIndex).Complete = False Then Status_Text_Icon("Option Incomplete. Right click for Options", Nothing) Else Status_Text_Icon("Right click for changing options", Nothing)
            Else : Me.Cursor = InsertStatus(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ends a drag of an existing tile. TileMouseUp is called before Dragging is cleared, so it
    ''' still runs while Dragging is true; True marks the tile as one already placed. With Ctrl held
    ''' the release is ignored and Dragging is left as it was.
    ''' </summary>
    Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim TileIndex As Short = CType(sender, GaldaLinPAD).Index
        If Dragging = True And CtrL_Down = False Then TileMouseUp(TileIndex, True) : Dragging = False
    End Sub

#End Region 'cTile Events
#Region "newTile Events"


    ''' <summary>
    ''' Each palette handler below follows the same rule: only a left press outside catalog mode
    ''' (runcatalog False) starts a placement, and the sample's Tag, run through ConvertStrToInt,
    ''' becomes the height index.
    ''' </summary>
    Private Sub Ex_Painted_Base_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Painted14.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, GaldaLinPAD.TileTypes.Painted_Base)
        End If
    End Sub

    ''' <summary>
    ''' Samples 1 to 13 of the Painted group share this handler; sample 14 has its own handler,
    ''' which places a Painted_Base tile instead.
    ''' </summary>
    Private Sub Ex_Painted_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Painted1.MouseDown, Ex_Painted2.MouseDown, Ex_Painted3.MouseDown, Ex_Painted4.MouseDown, Ex_Painted5.MouseDown, Ex_Painted6.MouseDown, Ex_Painted7.MouseDown, Ex_Painted8.MouseDown, Ex_Painted9.MouseDown, Ex_Painted10.MouseDown, Ex_Painted11.MouseDown, Ex_Painted12.MouseDown, Ex_Painted13.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, GaldaLinPAD.TileTypes.Painted)
        End If

    End Sub
    ''' <summary>
    ''' Acoustic samples 1 to 13 place Acoustic tiles; sample 14 goes through
    ''' Ex_Acoustic_Base_MouseDown instead.
    ''' </summary>
    Private Sub Ex_Acoustic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic1.MouseDown, Ex_Acoustic2.MouseDown, Ex_Acoustic3.MouseDown, Ex_Acoustic4.MouseDown, Ex_Acoustic5.MouseDown, Ex_Acoustic6.MouseDown, Ex_Acoustic7.MouseDown, Ex_Acoustic8.MouseDown, Ex_Acoustic9.MouseDown, Ex_Acoustic10.MouseDown, Ex_Acoustic11.MouseDown, Ex_Acoustic12.MouseDown, Ex_Acoustic13.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, GaldaLinPAD.TileTypes.Acoustic)
        End If

    End Sub
    ''' <summary>
    ''' The single base sample of the acoustic group places an Acoustic_Base tile.
    ''' </summary>
    Private Sub Ex_Acoustic_Base_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic14.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, GaldaLinPAD.TileTypes.Acoustic_Base)
        End If
    End Sub
    ''' <summary>
    ''' The Tag is passed to ConvertStrToInt without ToString, so it is converted implicitly to the
    ''' type that function takes.
    ''' </summary>
    Private Sub Ex_Tackable_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable2.MouseDown, Ex_Tackable3.MouseDown, Ex_Tackable4.MouseDown, Ex_Tackable5.MouseDown, Ex_Tackable6.MouseDown, Ex_Tackable7.MouseDown, Ex_Tackable8.MouseDown, Ex_Tackable9.MouseDown, Ex_Tackable10.MouseDown, Ex_Tackable11.MouseDown, Ex_Tackable12.MouseDown, Ex_Tackable13.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag), e, GaldaLinPAD.TileTypes.Tackable)
        End If
    End Sub
    ''' <summary>
    ''' Glazed samples are PictureBox controls, not UserControls, so the cast here must stay
    ''' PictureBox or it throws InvalidCastException.
    ''' </summary>
    Private Sub Glazed_Centered_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed_Centered4.MouseDown, Ex_Glazed_Centered5.MouseDown, Ex_Glazed_Centered6.MouseDown, Ex_Glazed_Centered7.MouseDown, Ex_Glazed_Centered8.MouseDown, Ex_Glazed_Centered9.MouseDown, Ex_Glazed_Centered10.MouseDown, Ex_Glazed_Centered11.MouseDown, Ex_Glazed_Centered12.MouseDown, Ex_Glazed_Centered13.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, GaldaLinPAD.TileTypes.Glazed_Centered)
        End If
    End Sub

    ''' <summary>
    ''' The single double-glazed sample places a Glazed_Double tile.
    ''' </summary>
    Private Sub Glazed_Double_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed_Double4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, GaldaLinPAD.TileTypes.Glazed_Double)
        End If
    End Sub

    ''' <summary>
    ''' The open sample places a Pass_Through tile.
    ''' </summary>
    Private Sub Ex_Open_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, GaldaLinPAD.TileTypes.Pass_Through)
        End If
    End Sub
    ''' <summary>
    ''' One handler for all six architectural glazed samples. The kind of sample is read from the
    ''' control's name rather than from its Tag, and the Tag still supplies only the height index.
    ''' </summary>
    Private Sub Glazed_Arch_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed_AS_L.MouseDown, Ex_Glazed_AS_D.MouseDown, Ex_Glazed_AS_C.MouseDown, Ex_Glazed_AD_L.MouseDown, Ex_Glazed_AD_D.MouseDown, Ex_Glazed_AD_C.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' Characters 10 to 13 of the name are taken: for "Ex_Glazed_AS_L" that gives "AS_L".
            ' In the code, S or D becomes the glazing style and L, D or C becomes the Louvered,
            ' Dot_Solo or Circle pattern. The architectural style is left as None by the empty
            ' argument. A sample named with fewer than 14 characters would make Substring throw.
            Dim ArchType As String = CType(sender, PictureBox).Name.Substring(10, 4).ToString
            Dim index As Integer = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
            Select Case ArchType
                Case "AS_L" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural_Glazed, , GaldaLinPAD.TileGlazingStyles.S, GaldaLinPAD.TilePatterns.Louvered)
                Case "AS_D" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural_Glazed, , GaldaLinPAD.TileGlazingStyles.S, GaldaLinPAD.TilePatterns.Dot_Solo)
                Case "AS_C" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural_Glazed, , GaldaLinPAD.TileGlazingStyles.S, GaldaLinPAD.TilePatterns.Circle)
                Case "AD_L" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural_Glazed, , GaldaLinPAD.TileGlazingStyles.D, GaldaLinPAD.TilePatterns.Louvered)
                Case "AD_C" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural_Glazed, , GaldaLinPAD.TileGlazingStyles.D, GaldaLinPAD.TilePatterns.Circle)
                Case "AD_D" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural_Glazed, , GaldaLinPAD.TileGlazingStyles.D, GaldaLinPAD.TilePatterns.Dot_Solo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Accessory samples place Accessory tiles, with the height index read from the Tag.
    ''' </summary>
    Private Sub Ex_Accessory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Accessory2.MouseDown, Ex_Accessory4.MouseDown, Ex_Accessory6.MouseDown, Ex_Accessory8.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, GaldaLinPAD.TileTypes.Accessory)
        End If
    End Sub
    ''' <summary>
    ''' The Tag is read before the button check. Only Tags 14 (Grill_Base) and 4 (Grill) start a
    ''' placement; any other value does nothing.
    ''' </summary>
    Private Sub Ex_Grill_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Grill4.MouseDown, Ex_Grill14.MouseDown
        Dim index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Select Case index
                Case 14 : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Grill_Base)
                Case 4 : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Grill)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Whiteboard samples place Whiteboard tiles; WhiteBrdOptions is not passed, so it stays None.
    ''' </summary>
    Private Sub Ex_Whiteboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Whiteboard3.MouseDown, Ex_Whiteboard4.MouseDown, Ex_Whiteboard5.MouseDown, Ex_Whiteboard6.MouseDown, Ex_Whiteboard7.MouseDown, Ex_Whiteboard8.MouseDown, Ex_Whiteboard9.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, GaldaLinPAD.TileTypes.Whiteboard)
        End If
    End Sub
    ''' <summary>
    ''' Tag 14 places a Veneer_Base tile and every other Tag places a plain Veneer tile, so the base
    ''' sample must keep Tag 14.
    ''' </summary>
    Private Sub Ex_Veneer_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_veneer1.MouseDown, Ex_veneer2.MouseDown, Ex_veneer3.MouseDown, Ex_veneer4.MouseDown, Ex_veneer5.MouseDown, Ex_veneer6.MouseDown, Ex_veneer7.MouseDown, Ex_veneer8.MouseDown, Ex_veneer9.MouseDown, Ex_veneer10.MouseDown, Ex_veneer11.MouseDown, Ex_veneer12.MouseDown, Ex_veneer13.MouseDown, Ex_veneerBase14.MouseDown
        Dim index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Select Case index
                Case 14 : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Veneer_Base)
                Case Else : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Veneer)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Also handles the GaldaLinPAD1 to GaldaLinPAD13 samples, so those place Laminate tiles too.
    ''' Tag 14 gives Laminate_Base; the Tag is converted again in each call, giving the same value
    ''' already held in index.
    ''' </summary>
    Private Sub Ex_Laminate_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate1.MouseDown, Ex_Laminate2.MouseDown, Ex_Laminate3.MouseDown, Ex_Laminate4.MouseDown, Ex_Laminate5.MouseDown, Ex_Laminate6.MouseDown, Ex_Laminate7.MouseDown, Ex_Laminate8.MouseDown, Ex_Laminate9.MouseDown, Ex_Laminate10.MouseDown, Ex_Laminate11.MouseDown, Ex_Laminate12.MouseDown, Ex_Laminate13.MouseDown, Ex_Laminate14.MouseDown, GaldaLinPAD1.MouseDown, GaldaLinPAD2.MouseDown, GaldaLinPAD3.MouseDown, GaldaLinPAD4.MouseDown, GaldaLinPAD5.MouseDown, GaldaLinPAD6.MouseDown, GaldaLinPAD7.MouseDown, GaldaLinPAD8.MouseDown, GaldaLinPAD9.MouseDown, GaldaLinPAD10.MouseDown, GaldaLinPAD11.MouseDown, GaldaLinPAD12.MouseDown, GaldaLinPAD13.MouseDown
        Dim index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag.ToString)
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Select Case index
                Case 14 : newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, GaldaLinPAD.TileTypes.Laminate_Base)
                Case Else : newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, GaldaLinPAD.TileTypes.Laminate)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Two name characters choose the style. Characters 18 and 19 of "Ex_Architectural4_PC" are
    ''' "PC". The first letter, P or E, becomes the architectural style, and the second, C or D,
    ''' becomes the Circle or Dot_Solo pattern. The lower-case "b" in Ex_Architecturalb_EC does not
    ''' matter, because only characters 18 and 19 are read.
    ''' </summary>
    Private Sub Ex_Architectural_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Architectural4_PC.MouseDown, Ex_Architectural4_EC.MouseDown, Ex_Architectural4_PD.MouseDown, Ex_Architectural4_ED.MouseDown, Ex_ArchitecturalB_PC.MouseDown, Ex_Architecturalb_EC.MouseDown, Ex_ArchitecturalB_PD.MouseDown, Ex_ArchitecturalB_ED.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Dim architype As String = CType(sender, UserControl).Name.Substring(18, 2).ToString
            Dim index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag)
            Select Case architype
                Case "PC" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural, GaldaLinPAD.TileArchitecturalStyles.P, , GaldaLinPAD.TilePatterns.Circle)
                Case "EC" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural, GaldaLinPAD.TileArchitecturalStyles.E, , GaldaLinPAD.TilePatterns.Circle)
                Case "PD" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural, GaldaLinPAD.TileArchitecturalStyles.P, , GaldaLinPAD.TilePatterns.Dot_Solo)
                Case "ED" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural, GaldaLinPAD.TileArchitecturalStyles.E, , GaldaLinPAD.TilePatterns.Dot_Solo)
            End Select
        End If
    End Sub
    Private Sub Ex_AccessDoor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessDoor__AD.MouseDown, Ex_AccessDoor_ADH.MouseDown, Ex_AccessDoor_AED.MouseDown, Ex_AccessDoor_AEC.MouseDown, Ex_AccessDoor_APD.MouseDown, Ex_AccessDoor_APC.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' Characters 15 and 16 are read, and every door sample name is 17 characters long.
            ' "Ex_AccessDoor_AED" gives "ED", "Ex_AccessDoor__AD" gives "AD" thanks to its double
            ' underscore, and "Ex_AccessDoor_ADH" gives "DH". The two-letter codes in the Select
            ' Case depend on these exact names.
            Dim DoorType As String = CType(sender, UserControl).Name.Substring(15, 2).ToString
            Dim index As Integer = ConvertStrToInt(CType(sender, UserControl).Tag)
            Select Case DoorType
                Case "ED" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural_Access_Door, GaldaLinPAD.TileArchitecturalStyles.E, , GaldaLinPAD.TilePatterns.Dot_Solo)
                Case "EC" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural_Access_Door, GaldaLinPAD.TileArchitecturalStyles.E, , GaldaLinPAD.TilePatterns.Circle)
                Case "PD" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural_Access_Door, GaldaLinPAD.TileArchitecturalStyles.P, , GaldaLinPAD.TilePatterns.Dot_Solo)
                Case "PC" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Architectural_Access_Door, GaldaLinPAD.TileArchitecturalStyles.P, , GaldaLinPAD.TilePatterns.Circle)
                ' The AD and DH codes place plain tile types and pass no styles or patterns,
                ' unlike the four architectural door codes above.
                Case "AD" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Access_Door)
                Case "DH" : newTile_MouseDown(index, e, GaldaLinPAD.TileTypes.Split_Access_Door)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' The cable module sample places a CableModule tile, with the height index read from its Tag.
    ''' </summary>
    Private Sub Ex_CableModule_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_CableModule.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, GaldaLinPAD.TileTypes.CableModule)
        End If
    End Sub
    ''' <summary>
    ''' Every palette sample only restores the default cursor when the pointer leaves; unlike
    ''' cTile_MouseLeave, no tooltip is cleared.
    ''' </summary>
    Private Sub Ex_Element_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
Ex_Glazed_AD_D.MouseLeave, Ex_Glazed_AD_C.MouseLeave, Ex_Glazed_AD_L.MouseLeave, Ex_Open.MouseLeave, Ex_Glazed_Centered4.MouseLeave, Ex_Glazed_Double4.MouseLeave, Ex_Glazed_AS_D.MouseLeave, Ex_Glazed_AS_C.MouseLeave, Ex_Glazed_AS_L.MouseLeave, _
Ex_Glazed_Centered7.MouseLeave, Ex_Glazed_Centered5.MouseLeave, Ex_Glazed_Centered6.MouseLeave, Ex_Glazed_Centered9.MouseLeave, Ex_Glazed_Centered11.MouseLeave, Ex_Glazed_Centered12.MouseLeave, Ex_Glazed_Centered13.MouseLeave, Ex_Glazed_Centered10.MouseLeave, Ex_Glazed_Centered8.MouseLeave, _
Ex_AccessDoor_ADH.MouseLeave, Ex_AccessDoor__AD.MouseLeave, Ex_AccessDoor_AED.MouseLeave, Ex_AccessDoor_AEC.MouseLeave, Ex_AccessDoor_APC.MouseLeave, Ex_AccessDoor_APD.MouseLeave, Ex_CableModule.MouseLeave, _
Ex_Accessory2.MouseLeave, Ex_Accessory4.MouseLeave, Ex_Accessory6.MouseLeave, Ex_Accessory8.MouseLeave, Ex_Grill14.MouseLeave, Ex_Grill4.MouseLeave, _
Ex_Laminate4.MouseLeave, Ex_Laminate3.MouseLeave, GaldaLinPAD1.MouseLeave, GaldaLinPAD2.MouseLeave, GaldaLinPAD3.MouseLeave, GaldaLinPAD4.MouseLeave, GaldaLinPAD5.MouseLeave, GaldaLinPAD6.MouseLeave, GaldaLinPAD7.MouseLeave, GaldaLinPAD8.MouseLeave, GaldaLinPAD9.MouseLeave, GaldaLinPAD10.MouseLeave, GaldaLinPAD11.MouseLeave, GaldaLinPAD12.MouseLeave, GaldaLinPAD13.MouseLeave,  Ex_Laminate1.MouseLeave, Ex_Laminate2.MouseLeave, Ex_Laminate6.MouseLeave, Ex_Laminate13.MouseLeave, Ex_Laminate12.MouseLeave, Ex_Laminate10.MouseLeave, Ex_Laminate11.MouseLeave, Ex_Laminate8.MouseLeave, Ex_Laminate9.MouseLeave, Ex_Laminate5.MouseLeave, Ex_Laminate7.MouseLeave, Ex_Laminate14.MouseLeave, _
Ex_Painted13.MouseLeave, Ex_Painted12.MouseLeave, Ex_Painted10.MouseLeave, Ex_Painted11.MouseLeave, Ex_Painted8.MouseLeave, Ex_Painted9.MouseLeave, Ex_Painted5.MouseLeave, Ex_Painted7.MouseLeave, Ex_Painted6.MouseLeave, Ex_Painted1.MouseLeave, Ex_Painted2.MouseLeave, Ex_Painted3.MouseLeave, Ex_Painted4.MouseLeave, Ex_Painted14.MouseLeave, _
Ex_veneer13.MouseLeave, Ex_veneer12.MouseLeave, Ex_veneer10.MouseLeave, Ex_veneer11.MouseLeave, Ex_veneer8.MouseLeave, Ex_veneer9.MouseLeave, Ex_veneer5.MouseLeave, Ex_veneer7.MouseLeave, Ex_veneer6.MouseLeave, Ex_veneer1.MouseLeave, Ex_veneer2.MouseLeave, Ex_veneer3.MouseLeave, Ex_veneer4.MouseLeave, Ex_veneerBase14.MouseLeave, _
Ex_Architecturalb_EC.MouseLeave, Ex_ArchitecturalB_ED.MouseLeave, Ex_Architectural4_EC.MouseLeave, Ex_Architectural4_ED.MouseLeave, Ex_ArchitecturalB_PC.MouseLeave, Ex_ArchitecturalB_PD.MouseLeave, Ex_Architectural4_PC.MouseLeave, Ex_Architectural4_PD.MouseLeave, _
Ex_Whiteboard9.MouseLeave, Ex_Whiteboard8.MouseLeave, Ex_Whiteboard7.MouseLeave, Ex_Whiteboard6.MouseLeave, Ex_Whiteboard4.MouseLeave, Ex_Whiteboard5.MouseLeave, Ex_Whiteboard3.MouseLeave, _
Ex_Acoustic13.MouseLeave, Ex_Acoustic12.MouseLeave, Ex_Acoustic10.MouseLeave, Ex_Acoustic11.MouseLeave, Ex_Acoustic8.MouseLeave, Ex_Acoustic9.MouseLeave, Ex_Acoustic5.MouseLeave, Ex_Acoustic7.MouseLeave, Ex_Acoustic6.MouseLeave, Ex_Acoustic1.MouseLeave, Ex_Acoustic2.MouseLeave, Ex_Acoustic3.MouseLeave, Ex_Acoustic4.MouseLeave, Ex_Acoustic14.MouseLeave, _
Ex_Tackable13.MouseLeave, Ex_Tackable3.MouseLeave, Ex_Tackable4.MouseLeave, Ex_Tackable12.MouseLeave, Ex_Tackable10.MouseLeave, Ex_Tackable11.MouseLeave, Ex_Tackable8.MouseLeave, Ex_Tackable9.MouseLeave, Ex_Tackable5.MouseLeave, Ex_Tackable7.MouseLeave, Ex_Tackable6.MouseLeave, Ex_Tackable2.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub Ex_Element_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
Ex_Glazed_AD_D.MouseMove, Ex_Glazed_AD_C.MouseMove, Ex_Glazed_AD_L.MouseMove, Ex_Open.MouseMove, Ex_Glazed_Centered4.MouseMove, Ex_Glazed_Double4.MouseMove, Ex_Glazed_AS_D.MouseMove, Ex_Glazed_AS_C.MouseMove, Ex_Glazed_AS_L.MouseMove, _
Ex_Glazed_Centered7.MouseMove, Ex_Glazed_Centered5.MouseMove, Ex_Glazed_Centered6.MouseMove, Ex_Glazed_Centered9.MouseMove, Ex_Glazed_Centered11.MouseMove, Ex_Glazed_Centered12.MouseMove, Ex_Glazed_Centered13.MouseMove, Ex_Glazed_Centered10.MouseMove, Ex_Glazed_Centered8.MouseMove, _
Ex_AccessDoor_ADH.MouseMove, Ex_AccessDoor__AD.MouseMove, Ex_AccessDoor_AED.MouseMove, Ex_AccessDoor_AEC.MouseMove, Ex_AccessDoor_APC.MouseMove, Ex_AccessDoor_APD.MouseMove, Ex_CableModule.MouseMove, _
Ex_Accessory2.MouseMove, Ex_Accessory4.MouseMove, Ex_Accessory6.MouseMove, Ex_Accessory8.MouseMove, Ex_Grill14.MouseMove, Ex_Grill4.MouseMove, _
Ex_Laminate4.MouseMove, Ex_Laminate3.MouseMove, GaldaLinPAD1.MouseMove, GaldaLinPAD2.MouseMove, GaldaLinPAD3.MouseMove, GaldaLinPAD4.MouseMove, GaldaLinPAD5.MouseMove, GaldaLinPAD6.MouseMove, GaldaLinPAD7.MouseMove, GaldaLinPAD8.MouseMove, GaldaLinPAD9.MouseMove, GaldaLinPAD10.MouseMove, GaldaLinPAD11.MouseMove, GaldaLinPAD12.MouseMove, GaldaLinPAD13.MouseMove,  Ex_Laminate1.MouseMove, Ex_Laminate2.MouseMove, Ex_Laminate6.MouseMove, Ex_Laminate13.MouseMove, Ex_Laminate12.MouseMove, Ex_Laminate10.MouseMove, Ex_Laminate11.MouseMove, Ex_Laminate8.MouseMove, Ex_Laminate9.MouseMove, Ex_Laminate5.MouseMove, Ex_Laminate7.MouseMove, Ex_Laminate14.MouseMove, _
Ex_Painted13.MouseMove, Ex_Painted12.MouseMove, Ex_Painted10.MouseMove, Ex_Painted11.MouseMove, Ex_Painted8.MouseMove, Ex_Painted9.MouseMove, Ex_Painted5.MouseMove, Ex_Painted7.MouseMove, Ex_Painted6.MouseMove, Ex_Painted1.MouseMove, Ex_Painted2.MouseMove, Ex_Painted3.MouseMove, Ex_Painted4.MouseMove, Ex_Painted14.MouseMove, _
Ex_veneer13.MouseMove, Ex_veneer12.MouseMove, Ex_veneer10.MouseMove, Ex_veneer11.MouseMove, Ex_veneer8.MouseMove, Ex_veneer9.MouseMove, Ex_veneer5.MouseMove, Ex_veneer7.MouseMove, Ex_veneer6.MouseMove, Ex_veneer1.MouseMove, Ex_veneer2.MouseMove, Ex_veneer3.MouseMove, Ex_veneer4.MouseMove, Ex_veneerBase14.MouseMove, _
Ex_Architecturalb_EC.MouseMove, Ex_ArchitecturalB_ED.MouseMove, Ex_Architectural4_EC.MouseMove, Ex_Architectural4_ED.MouseMove, Ex_ArchitecturalB_PC.MouseMove, Ex_ArchitecturalB_PD.MouseMove, Ex_Architectural4_PC.MouseMove, Ex_Architectural4_PD.MouseMove, _
Ex_Whiteboard9.MouseMove, Ex_Whiteboard8.MouseMove, Ex_Whiteboard7.MouseMove, Ex_Whiteboard6.MouseMove, Ex_Whiteboard4.MouseMove, Ex_Whiteboard5.MouseMove, Ex_Whiteboard3.MouseMove, _
Ex_Acoustic13.MouseMove, Ex_Acoustic12.MouseMove, Ex_Acoustic10.MouseMove, Ex_Acoustic11.MouseMove, Ex_Acoustic8.MouseMove, Ex_Acoustic9.MouseMove, Ex_Acoustic5.MouseMove, Ex_Acoustic7.MouseMove, Ex_Acoustic6.MouseMove, Ex_Acoustic1.MouseMove, Ex_Acoustic2.MouseMove, Ex_Acoustic3.MouseMove, Ex_Acoustic4.MouseMove, Ex_Acoustic14.MouseMove, _
Ex_Tackable13.MouseMove, Ex_Tackable3.MouseMove, Ex_Tackable4.MouseMove, Ex_Tackable12.MouseMove, Ex_Tackable10.MouseMove, Ex_Tackable11.MouseMove, Ex_Tackable8.MouseMove, Ex_Tackable9.MouseMove, Ex_Tackable5.MouseMove, Ex_Tackable7.MouseMove, Ex_Tackable6.MouseMove, Ex_Tackable2.MouseMove
        ' Windows Forms captures the mouse for the control that got the button press. So while a
        ' new tile is being dragged, moves keep arriving at the palette sample even over the
        ' panel, and they are routed to the slot reserved in IntcurrentTile.
        If Dragging Then
            TileMouseMove(IntcurrentTile)
        Else
            ' In catalog mode the default cursor is shown, matching the palette MouseDown
            ' handlers, which ignore presses while runcatalog is True.
            If Me.runcatalog Then
                Me.Cursor = Cursors.Default
            Else : Me.Cursor = cCursors.customCursors(1)
            End If
        End If
    End Sub
    Private Sub Ex_Element_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
Ex_Glazed_AD_D.MouseUp, Ex_Glazed_AD_C.MouseUp, Ex_Glazed_AD_L.MouseUp, Ex_Open.MouseUp, Ex_Glazed_Centered4.MouseUp, Ex_Glazed_Double4.MouseUp, Ex_Glazed_AS_D.MouseUp, Ex_Glazed_AS_C.MouseUp, Ex_Glazed_AS_L.MouseUp, _
Ex_Glazed_Centered7.MouseUp, Ex_Glazed_Centered5.MouseUp, Ex_Glazed_Centered6.MouseUp, Ex_Glazed_Centered9.MouseUp, Ex_Glazed_Centered11.MouseUp, Ex_Glazed_Centered12.MouseUp, Ex_Glazed_Centered13.MouseUp, Ex_Glazed_Centered10.MouseUp, Ex_Glazed_Centered8.MouseUp, _
Ex_AccessDoor_ADH.MouseUp, Ex_AccessDoor__AD.MouseUp, Ex_AccessDoor_AED.MouseUp, Ex_AccessDoor_AEC.MouseUp, Ex_AccessDoor_APC.MouseUp, Ex_AccessDoor_APD.MouseUp, Ex_CableModule.MouseUp, _
Ex_Accessory2.MouseUp, Ex_Accessory4.MouseUp, Ex_Accessory6.MouseUp, Ex_Accessory8.MouseUp, Ex_Grill14.MouseUp, Ex_Grill4.MouseUp, _
Ex_Laminate4.MouseUp, Ex_Laminate3.MouseUp, GaldaLinPAD1.MouseUp, GaldaLinPAD2.MouseUp, GaldaLinPAD3.MouseUp, GaldaLinPAD4.MouseUp, GaldaLinPAD5.MouseUp, GaldaLinPAD6.MouseUp, GaldaLinPAD7.MouseUp, GaldaLinPAD8.MouseUp, GaldaLinPAD9.MouseUp, GaldaLinPAD10.MouseUp, GaldaLinPAD11.MouseUp, GaldaLinPAD12.MouseUp, GaldaLinPAD13.MouseUp,  Ex_Laminate1.MouseUp, Ex_Laminate2.MouseUp, Ex_Laminate6.MouseUp, Ex_Laminate13.MouseUp, Ex_Laminate12.MouseUp, Ex_Laminate10.MouseUp, Ex_Laminate11.MouseUp, Ex_Laminate8.MouseUp, Ex_Laminate9.MouseUp, Ex_Laminate5.MouseUp, Ex_Laminate7.MouseUp, Ex_Laminate14.MouseUp, _
Ex_Painted13.MouseUp, Ex_Painted12.MouseUp, Ex_Painted10.MouseUp, Ex_Painted11.MouseUp, Ex_Painted8.MouseUp, Ex_Painted9.MouseUp, Ex_Painted5.MouseUp, Ex_Painted7.MouseUp, Ex_Painted6.MouseUp, Ex_Painted1.MouseUp, Ex_Painted2.MouseUp, Ex_Painted3.MouseUp, Ex_Painted4.MouseUp, Ex_Painted14.MouseUp, _
Ex_veneer13.MouseUp, Ex_veneer12.MouseUp, Ex_veneer10.MouseUp, Ex_veneer11.MouseUp, Ex_veneer8.MouseUp, Ex_veneer9.MouseUp, Ex_veneer5.MouseUp, Ex_veneer7.MouseUp, Ex_veneer6.MouseUp, Ex_veneer1.MouseUp, Ex_veneer2.MouseUp, Ex_veneer3.MouseUp, Ex_veneer4.MouseUp, Ex_veneerBase14.MouseUp, _
Ex_Architecturalb_EC.MouseUp, Ex_ArchitecturalB_ED.MouseUp, Ex_Architectural4_EC.MouseUp, Ex_Architectural4_ED.MouseUp, Ex_ArchitecturalB_PC.MouseUp, Ex_ArchitecturalB_PD.MouseUp, Ex_Architectural4_PC.MouseUp, Ex_Architectural4_PD.MouseUp, _
Ex_Whiteboard9.MouseUp, Ex_Whiteboard8.MouseUp, Ex_Whiteboard7.MouseUp, Ex_Whiteboard6.MouseUp, Ex_Whiteboard4.MouseUp, Ex_Whiteboard5.MouseUp, Ex_Whiteboard3.MouseUp, _
Ex_Acoustic13.MouseUp, Ex_Acoustic12.MouseUp, Ex_Acoustic10.MouseUp, Ex_Acoustic11.MouseUp, Ex_Acoustic8.MouseUp, Ex_Acoustic9.MouseUp, Ex_Acoustic5.MouseUp, Ex_Acoustic7.MouseUp, Ex_Acoustic6.MouseUp, Ex_Acoustic1.MouseUp, Ex_Acoustic2.MouseUp, Ex_Acoustic3.MouseUp, Ex_Acoustic4.MouseUp, Ex_Acoustic14.MouseUp, _
Ex_Tackable13.MouseUp, Ex_Tackable3.MouseUp, Ex_Tackable4.MouseUp, Ex_Tackable12.MouseUp, Ex_Tackable10.MouseUp, Ex_Tackable11.MouseUp, Ex_Tackable8.MouseUp, Ex_Tackable9.MouseUp, Ex_Tackable5.MouseUp, Ex_Tackable7.MouseUp, Ex_Tackable6.MouseUp, Ex_Tackable2.MouseUp

        ' Ends the placement of a new tile, passing False as TileMouseDown was given for a new
        ' tile. Unlike cTile_MouseUp, this handler does not check CtrL_Down and does not clear
        ' Dragging itself.
        If Dragging Then TileMouseUp(IntcurrentTile, False)

    End Sub

#End Region 'newTile Events

#Region "Menus"

    Private Sub mnuClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Toggles the check mark and stores the new state in the INI file under section "Options", key
    ''' "TAG 1". CStr writes "True" or "False", and bool_TAG1 is then updated to match.
    ''' </summary>
    Private Sub mnuSIFTag1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSIFTag1.Click
        mnuSIFTag1.Checked = Not mnuSIFTag1.Checked
        cPB.INI_Write("Options", "TAG 1", CStr(mnuSIFTag1.Checked), strPathINI)
        bool_TAG1 = mnuSIFTag1.Checked
    End Sub

    ''' <summary>
    ''' The menu items below pass a fixed keyword to Menu_Click, which picks the action from that
    ''' string.
    ''' </summary>
    Private Sub mnuNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Menu_Click("New")
    End Sub

    Private Sub mnuGraphic_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
        ' Forwards "Graph" to Menu_Click.
        Menu_Click("Graph")
    End Sub

    Private Sub mnuPN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPN.Click
        ' Forwards "PN" to Menu_Click.
        Menu_Click("PN")
    End Sub

#End Region 'Menus

End Class
