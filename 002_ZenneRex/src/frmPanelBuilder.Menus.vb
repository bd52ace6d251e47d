' Turns palette presses and menu commands into edits of the panel design kept in the form's shared
' state. A left press on a palette control, while RunCatalog is off, calls newTile_MouseDown with
' the number parsed from the control's Tag plus fixed type and option values for that tile family.
' Shared MouseMove and MouseUp handlers then forward to TileMouseMove and TileMouseUp for
' IntcurrentTile while Dragging is set. Tile option menus open a dialog, then recompute the part
' number, image and properties of IntcurrentTile. Panel menus share the one-shot TopTrimOption
' flag, and view and file commands pass through Menu_Click.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Dim tile members"

#End Region

#Region "Dim Object Members"

#End Region

    ''' <summary>
    ''' Starts a drag of a new Glazed_Corridor tile from any of the six listed palette controls. Its
    ''' senders are cast to UserControl, so every control wired here must be a UserControl or the
    ''' cast throws.
    ''' </summary>
    Private Sub Ex_GlazedCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_GlasedCorridor14.MouseDown, Ex_GlasedCorridor8.MouseDown, Ex_GlasedCorridor5.MouseDown, _
        Ex_GlasedCorridor6.MouseDown, Ex_GlasedCorridor3.MouseDown, Ex_GlasedCorridor2.MouseDown
        ' Only the left button starts a tile, and nothing starts while RunCatalog is set, so right
        ' clicks stay free for context menus. Both operands are plain Booleans, so the
        ' non-short-circuit And gives the same result as AndAlso.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then
            ' The Tag text is turned into the first argument by ConvertStrToInt, so each palette
            ' control carries its own number in Tag. This family is the only one in this file that
            ' passes GlazingFinishStyles.Clear; all the others pass GlazingFinishStyles.None.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TilePatterns.None, TormeNex.TileFrameStyles.S, TormeNex.GlazingFinishStyles.Clear, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag of an Architectural_Glazed tile. These senders are PictureBox controls, unlike
    ''' the wood, fabric and whiteboard families, which are cast to UserControl.
    ''' </summary>
    Private Sub Ex_ArchitecturalGlazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_ArchGlazed24.MouseDown, Ex_ArchGlazed15.MouseDown, Ex_ArchGlazed30.MouseDown
        ' Same guard as the other palette handlers: left button only and only outside catalog
        ' mode.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then
            ' Passes SquareSolo as the pattern and frame style S. The symmetric variant below
            ' differs only in passing frame style W.
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TilePatterns.SquareSolo, TormeNex.TileFrameStyles.S, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Handles the symmetric Architectural_Glazed controls; they build the same tile type and
    ''' pattern as Ex_ArchitecturalGlazed_MouseDown.
    ''' </summary>
    Private Sub Ex_ArchitecturalGlazedSymmetric_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_ArchGlazedSymmetric30.MouseDown, Ex_ArchGlazedSymmetric15.MouseDown, Ex_ArchGlazedSymmetric24.MouseDown
        ' A press with any other button, or while RunCatalog is on, falls through with no tile
        ' created.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then
            ' The only value that differs from the non-symmetric handler is TileFrameStyles.W
            ' instead of S, so that argument alone tells the two tile variants apart.
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TilePatterns.SquareSolo, TormeNex.TileFrameStyles.W, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Handles the four corridor variants of the architectural glazed tile, including the control
    ''' that ends in 14.
    ''' </summary>
    Private Sub Ex_ArchGlazedCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_ArchGlazedCorridor15.MouseDown, Ex_ArchGlazedCorridor30.MouseDown, Ex_ArchGlazedCorridor24.MouseDown, Ex_ArchGlazedCorridor14.MouseDown
        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then
            ' Corridor tiles get their own tile type and frame style N, while keeping the
            ' SquareSolo pattern of the non-corridor architectural glazed tiles.
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TilePatterns.SquareSolo, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag of a Double_Architectural_Glazed tile from the three listed PictureBox
    ''' controls.
    ''' </summary>
    Private Sub Ex_DoubleArchGlazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_DoubleArchGlazed15.MouseDown, Ex_DoubleArchGlazed30.MouseDown, Ex_DoubleArchGlazed24.MouseDown
        ' The same left-button and catalog-mode guard as every other palette handler here.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then
            ' Double tiles default to the Louvered pattern rather than SquareSolo, with frame
            ' style S.
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TilePatterns.Louvered, TormeNex.TileFrameStyles.S, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Symmetric double tiles share the tile type and pattern of the handler above.
    ''' </summary>
    Private Sub Ex_DoubleArchGlazedSymmetric_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_DoubleArchGlazedSymmetric15.MouseDown, Ex_DoubleArchGlazedSymmetric24.MouseDown, Ex_DoubleArchGlazedSymmetric30.MouseDown
        ' Left button only, and never in catalog mode.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then
            ' Only the frame style changes, to W, matching how the single symmetric architectural
            ' glazed handler differs from its plain form.
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TilePatterns.Louvered, TormeNex.TileFrameStyles.W, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Corridor form of the double architectural glazed tile, wired to four PictureBox controls.
    ''' </summary>
    Private Sub Ex_ArchDoubleGlazedCorridor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_ArchDoubleGlazedCorridor15.MouseDown, Ex_ArchDoubleGlazedCorridor24.MouseDown, Ex_ArchDoubleGlazedCorridor30.MouseDown, Ex_ArchDoubleGlazedCorridor14.MouseDown
        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then
            ' Uses its own corridor tile type, the Louvered pattern and frame style N.
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), e, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor, TormeNex.TilePatterns.Louvered, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag of a Wood tile from the ten listed UserControl palette items.
    ''' </summary>
    Private Sub Wood_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_Wood8.MouseDown, Ex_Wood5.MouseDown, Ex_Wood2.MouseDown, Ex_Wood6.MouseDown, _
        Ex_Wood3.MouseDown, EX_Wood1.MouseDown, Ex_Wood0.MouseDown, Ex_Wood10.MouseDown, Ex_Wood12.MouseDown, Ex_Wood14.MouseDown

        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then '- ok
            ' Wood tiles carry no pattern, glazing, power, finish or whiteboard option, so every
            ' option argument is None and the frame style is N.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Wood, TormeNex.TilePatterns.None, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If

    End Sub
    ''' <summary>
    ''' Shared by every palette control listed, across all tile families, not only wood. Leaving any
    ''' of them restores the form's default cursor, which undoes the custom cursor set in
    ''' Wood_MouseMove.
    ''' </summary>
    Private Sub Wood_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Ex_WhiteboardNO10.MouseLeave, Ex_WhiteboardNO8.MouseLeave, Ex_Whiteboard5.MouseLeave, Ex_WhiteboardNO6.MouseLeave, Ex_Whiteboard10.MouseLeave, _
        Ex_Whiteboard8.MouseLeave, Ex_Architectural_corridor12.MouseLeave, Ex_Architectural_corridor10.MouseLeave, Ex_Architectural_corridor8.MouseLeave, Ex_Architectural_corridor6.MouseLeave, _
        Ex_Architectural_corridor5.MouseLeave, Ex_Architectural_corridor3.MouseLeave, Ex_Architectural_corridor2.MouseLeave, Ex_Architectural_corridor1.MouseLeave, Ex_Architectural_corridor0.MouseLeave, _
        Ex_WhiteboardNO5.MouseLeave, Ex_WhiteboardNO2.MouseLeave, Ex_WhiteboardNO3.MouseLeave, Ex_Whiteboard2.MouseLeave, Ex_Architectural12.MouseLeave, _
        Ex_Architectural10.MouseLeave, Ex_Architectural8.MouseLeave, Ex_Architectural6.MouseLeave, Ex_Architectural5.MouseLeave, Ex_Architectural3.MouseLeave, _
        Ex_Architectural2.MouseLeave, Ex_Architectural1.MouseLeave, Ex_Architectural0.MouseLeave, Ex_Whiteboard6.MouseLeave, Ex_Whiteboard3.MouseLeave, _
        Ex_Architectural_Floor29.MouseLeave, Ex_Arch_Floor_Corridor29.MouseLeave, Ex_Architectural_Floor41.MouseLeave, Ex_Arch_Floor_Corridor41.MouseLeave, Ex_Architectural_Floor20.MouseLeave, _
        Ex_Arch_Floor_Corridor35.MouseLeave, Ex_Arch_Floor_Corridor20.MouseLeave, Ex_Accessory3.MouseLeave, Ex_Accessory2.MouseLeave, Ex_Accessory0.MouseLeave, _
        Ex_Acoustic12.MouseLeave, Ex_Acoustic10.MouseLeave, Ex_Acoustic8.MouseLeave, Ex_Acoustic6.MouseLeave, Ex_Acoustic5.MouseLeave, _
        Ex_Fabric_FloorFlushCW35.MouseLeave, Ex_Acoustic3.MouseLeave, Ex_Acoustic2.MouseLeave, Ex_Acoustic1.MouseLeave, Ex_Acoustic0.MouseLeave, _
        Ex_Fabric_FloorFlushCW29.MouseLeave, Ex_Fabric_FloorFlushCW41.MouseLeave, Ex_Acoustic_FloorFlush35.MouseLeave, Ex_Acoustic_FloorFlush29.MouseLeave, Ex_Acoustic_FloorFlush20.MouseLeave, _
        Ex_Acoustic_FloorFlush41.MouseLeave, Ex_Fabric_FloorFlush35.MouseLeave, Ex_Fabric_FloorFlush29.MouseLeave, Ex_Fabric_FloorFlush41.MouseLeave, Ex_Fabric_FloorFlush20.MouseLeave, _
        Ex_Fabric12.MouseLeave, Ex_Fabric10.MouseLeave, Ex_Fabric8.MouseLeave, Ex_Fabric6.MouseLeave, Ex_Fabric5.MouseLeave, _
        Ex_Fabric3.MouseLeave, Ex_Fabric2.MouseLeave, Ex_Fabric1.MouseLeave, Ex_Fabric0.MouseLeave, Ex_Fabric_Corridor12.MouseLeave, _
        Ex_Fabric_Corridor10.MouseLeave, Ex_Fabric_Corridor8.MouseLeave, Ex_Fabric_Corridor6.MouseLeave, Ex_Fabric_Corridor5.MouseLeave, Ex_Fabric_Corridor3.MouseLeave, _
        Ex_Fabric_Corridor2.MouseLeave, Ex_Fabric_Corridor1.MouseLeave, Ex_Fabric_Corridor0.MouseLeave, Ex_Fabric_FloorFlushCW20.MouseLeave, Ex_Architectural_Floor35.MouseLeave, _
        Ex_WoodPower8.MouseLeave, Ex_WoodPower.MouseLeave, Ex_WoodPower6.MouseLeave, ex_WoodPower_FS7.MouseLeave, ex_WoodPower_FS4.MouseLeave, _
        ex_WoodPower_FS9.MouseLeave, ex_Metal_FS4.MouseLeave, Ex_MetalC5.MouseLeave, ex_Metal_FS7.MouseLeave, ex_Metal_FS11.MouseLeave, _
        Ex_MetalC6.MouseLeave, ex_Metal_FS9.MouseLeave, ex_Metal_FSC11.MouseLeave, ex_Metal_FSC7.MouseLeave, ex_Metal_FSC9.MouseLeave, _
        ex_Metal_FSC13.MouseLeave, ex_Metal_FSC4.MouseLeave, Ex_MetalC1.MouseLeave, Ex_MetalC12.MouseLeave, Ex_Metal12.MouseLeave, _
        Ex_Metal10.MouseLeave, ex_Metal_FS13.MouseLeave, Ex_Metal8.MouseLeave, Ex_Metal6.MouseLeave, Ex_Metal5.MouseLeave, _
        Ex_Metal3.MouseLeave, Ex_Metal2.MouseLeave, Ex_Metal0.MouseLeave, Ex_MetalC2.MouseLeave, Ex_MetalC0.MouseLeave, _
        Ex_MetalC10.MouseLeave, Ex_MetalC3.MouseLeave, Ex_MetalC8.MouseLeave, Ex_WoodCorridor8.MouseLeave, Ex_WoodCorridor5.MouseLeave, _
        Ex_WoodCorridor2.MouseLeave, Ex_WoodCorridor6.MouseLeave, Ex_WoodCorridor3.MouseLeave, Ex_WoodCorridor1.MouseLeave, Ex_WoodCorridor0.MouseLeave, _
        Ex_Wood8.MouseLeave, Ex_Wood5.MouseLeave, Ex_Wood2.MouseLeave, Ex_Wood6.MouseLeave, Ex_Wood3.MouseLeave, _
        EX_Wood1.MouseLeave, Ex_Wood0.MouseLeave, Ex_Metal1.MouseLeave, ex_Laminate_FS13.MouseLeave, ex_Laminate_FS4.MouseLeave, _
        ex_Laminate_FS9.MouseLeave, ex_Laminate_FS7.MouseLeave, ex_Laminate_FSC4.MouseLeave, ex_Laminate_FSC7.MouseLeave, ex_Laminate_FSC11.MouseLeave, _
        ex_Laminate_FSC9.MouseLeave, ex_Laminate_FS11.MouseLeave, ex_Laminate_FSC13.MouseLeave, Ex_DoubleArchGlazed15.MouseLeave, Ex_DoubleArchGlazed30.MouseLeave, _
        Ex_DoubleGlazedCorridor14.MouseLeave, Ex_GlasedCorridor14.MouseLeave, Ex_GlasedCorridor8.MouseLeave, Ex_GlasedCorridor5.MouseLeave, Ex_GlasedCorridor6.MouseLeave, _
        Ex_GlasedCorridor3.MouseLeave, Ex_DoubleGlazedCorridor3.MouseLeave, Ex_DoubleGlazedCorridor6.MouseLeave, Ex_DoubleGlazedCorridor8.MouseLeave, Ex_DoubleGlazedCorridor5.MouseLeave, _
        Ex_DoubleGlazedCorridor2.MouseLeave, Ex_DoubleArchGlazedSymmetric15.MouseLeave, Ex_DoubleArchGlazedSymmetric24.MouseLeave, Ex_DoubleArchGlazedSymmetric30.MouseLeave, Ex_DoubleArchGlazed24.MouseLeave, _
        Ex_ArchDoubleGlazedCorridor15.MouseLeave, Ex_GlasedCorridor2.MouseLeave, Ex_ArchDoubleGlazedCorridor24.MouseLeave, Ex_ArchDoubleGlazedCorridor30.MouseLeave, Ex_Acoustic_Corridor12.MouseLeave, _
        Ex_Acoustic_FloorFlushCW29.MouseLeave, Ex_Acoustic_FloorFlushCW41.MouseLeave, Ex_Acoustic_Corridor10.MouseLeave, Ex_Acoustic_FloorFlushCW35.MouseLeave, Ex_Acoustic_FloorFlushCW20.MouseLeave, _
        Ex_DoubleGlazed3.MouseLeave, Ex_DoubleGlazed8.MouseLeave, Ex_DoubleGlazed6.MouseLeave, Ex_DoubleGlazed5.MouseLeave, Ex_DoubleGlazed2.MouseLeave, _
        Ex_Acoustic_Corridor8.MouseLeave, Ex_Acoustic_Corridor6.MouseLeave, Ex_Acoustic_Corridor5.MouseLeave, Ex_Acoustic_Corridor3.MouseLeave, Ex_Acoustic_Corridor2.MouseLeave, _
        Ex_Acoustic_Corridor1.MouseLeave, Ex_Acoustic_Corridor0.MouseLeave, Ex_DoubleGlazedSym6.MouseLeave, Ex_DoubleGlazedSym3.MouseLeave, Ex_DoubleGlazedSym8.MouseLeave, _
        Ex_DoubleGlazedSym5.MouseLeave, Ex_DoubleGlazedSym2.MouseLeave, Ex_Glazed6.MouseLeave, Ex_Glazed3.MouseLeave, Ex_Glazed8.MouseLeave, _
        Ex_Glazed5.MouseLeave, Ex_Glazed2.MouseLeave, Ex_GlazedSymmetric6.MouseLeave, Ex_GlazedSymmetric3.MouseLeave, Ex_GlazedSymmetric8.MouseLeave, _
        Ex_GlazedSymmetric5.MouseLeave, Ex_GlazedSymmetric2.MouseLeave, Ex_ArchGlazed24.MouseLeave, Ex_ArchGlazed15.MouseLeave, Ex_ArchGlazed30.MouseLeave, _
        Ex_ArchGlazedSymmetric30.MouseLeave, Ex_ArchGlazedSymmetric15.MouseLeave, Ex_ArchGlazedSymmetric24.MouseLeave, Ex_ArchGlazedCorridor15.MouseLeave, Ex_ArchGlazedCorridor30.MouseLeave, _
        Ex_ArchGlazedCorridor24.MouseLeave, Ex_Architectural14.MouseLeave, Ex_Architectural_corridor14.MouseLeave, Ex_WhiteboardNO14.MouseLeave, Ex_Whiteboard14.MouseLeave, _
        Ex_Fabric14.MouseLeave, Ex_Fabric_Corridor14.MouseLeave, Ex_Acoustic14.MouseLeave, Ex_MetalC14.MouseLeave, _
        Ex_Wood10.MouseLeave, Ex_Wood12.MouseLeave, Ex_Wood14.MouseLeave, Ex_WoodCorridor10.MouseLeave, Ex_WoodCorridor12.MouseLeave, Ex_WoodCorridor14.MouseLeave, Ex_Metal14.MouseLeave, Ex_ArchGlazedCorridor14.MouseLeave, Ex_ArchDoubleGlazedCorridor14.MouseLeave

        ' Runs whether or not a drag is in progress, so the cursor is reset even while Dragging is
        ' set.
        Me.Cursor = Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Shared move handler for the same set of palette controls as Wood_MouseLeave. It either
    ''' drives an active drag or sets the hover cursor.
    ''' </summary>
    Private Sub Wood_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_WhiteboardNO10.MouseMove, Ex_WhiteboardNO8.MouseMove, Ex_Whiteboard5.MouseMove, Ex_WhiteboardNO6.MouseMove, Ex_Whiteboard10.MouseMove, _
        Ex_Whiteboard8.MouseMove, Ex_Architectural_corridor12.MouseMove, Ex_Architectural_corridor10.MouseMove, Ex_Architectural_corridor8.MouseMove, Ex_Architectural_corridor6.MouseMove, _
        Ex_Architectural_corridor5.MouseMove, Ex_Architectural_corridor3.MouseMove, Ex_Architectural_corridor2.MouseMove, Ex_Architectural_corridor1.MouseMove, Ex_Architectural_corridor0.MouseMove, _
        Ex_WhiteboardNO5.MouseMove, Ex_WhiteboardNO2.MouseMove, Ex_WhiteboardNO3.MouseMove, Ex_Whiteboard2.MouseMove, Ex_Architectural12.MouseMove, _
        Ex_Architectural10.MouseMove, Ex_Architectural8.MouseMove, Ex_Architectural6.MouseMove, Ex_Architectural5.MouseMove, Ex_Architectural3.MouseMove, _
        Ex_Architectural2.MouseMove, Ex_Architectural1.MouseMove, Ex_Architectural0.MouseMove, Ex_Whiteboard6.MouseMove, Ex_Whiteboard3.MouseMove, _
        Ex_Architectural_Floor29.MouseMove, Ex_Arch_Floor_Corridor29.MouseMove, Ex_Architectural_Floor41.MouseMove, Ex_Arch_Floor_Corridor41.MouseMove, Ex_Architectural_Floor20.MouseMove, _
        Ex_Arch_Floor_Corridor35.MouseMove, Ex_Arch_Floor_Corridor20.MouseMove, Ex_Accessory3.MouseMove, Ex_Accessory2.MouseMove, Ex_Accessory0.MouseMove, _
        Ex_Acoustic12.MouseMove, Ex_Acoustic10.MouseMove, Ex_Acoustic8.MouseMove, Ex_Acoustic6.MouseMove, Ex_Acoustic5.MouseMove, _
        Ex_Fabric_FloorFlushCW35.MouseMove, Ex_Acoustic3.MouseMove, Ex_Acoustic2.MouseMove, Ex_Acoustic1.MouseMove, Ex_Acoustic0.MouseMove, _
        Ex_Fabric_FloorFlushCW29.MouseMove, Ex_Fabric_FloorFlushCW41.MouseMove, Ex_Acoustic_FloorFlush35.MouseMove, Ex_Acoustic_FloorFlush29.MouseMove, Ex_Acoustic_FloorFlush20.MouseMove, _
        Ex_Acoustic_FloorFlush41.MouseMove, Ex_Fabric_FloorFlush35.MouseMove, Ex_Fabric_FloorFlush29.MouseMove, Ex_Fabric_FloorFlush41.MouseMove, Ex_Fabric_FloorFlush20.MouseMove, _
        Ex_Fabric12.MouseMove, Ex_Fabric10.MouseMove, Ex_Fabric8.MouseMove, Ex_Fabric6.MouseMove, Ex_Fabric5.MouseMove, _
        Ex_Fabric3.MouseMove, Ex_Fabric2.MouseMove, Ex_Fabric1.MouseMove, Ex_Fabric0.MouseMove, Ex_Fabric_Corridor12.MouseMove, _
        Ex_Fabric_Corridor10.MouseMove, Ex_Fabric_Corridor8.MouseMove, Ex_Fabric_Corridor6.MouseMove, Ex_Fabric_Corridor5.MouseMove, Ex_Fabric_Corridor3.MouseMove, _
        Ex_Fabric_Corridor2.MouseMove, Ex_Fabric_Corridor1.MouseMove, Ex_Fabric_Corridor0.MouseMove, Ex_Fabric_FloorFlushCW20.MouseMove, Ex_Architectural_Floor35.MouseMove, _
        Ex_WoodPower8.MouseMove, Ex_WoodPower.MouseMove, Ex_WoodPower6.MouseMove, ex_WoodPower_FS7.MouseMove, ex_WoodPower_FS4.MouseMove, _
        ex_WoodPower_FS9.MouseMove, ex_Metal_FS4.MouseMove, Ex_MetalC5.MouseMove, ex_Metal_FS7.MouseMove, ex_Metal_FS11.MouseMove, _
        Ex_MetalC6.MouseMove, ex_Metal_FS9.MouseMove, ex_Metal_FSC11.MouseMove, ex_Metal_FSC7.MouseMove, ex_Metal_FSC9.MouseMove, _
        ex_Metal_FSC13.MouseMove, ex_Metal_FSC4.MouseMove, Ex_MetalC1.MouseMove, Ex_MetalC12.MouseMove, Ex_Metal12.MouseMove, _
        Ex_Metal10.MouseMove, ex_Metal_FS13.MouseMove, Ex_Metal8.MouseMove, Ex_Metal6.MouseMove, Ex_Metal5.MouseMove, _
        Ex_Metal3.MouseMove, Ex_Metal2.MouseMove, Ex_Metal0.MouseMove, Ex_MetalC2.MouseMove, Ex_MetalC0.MouseMove, _
        Ex_MetalC10.MouseMove, Ex_MetalC3.MouseMove, Ex_MetalC8.MouseMove, Ex_WoodCorridor8.MouseMove, Ex_WoodCorridor5.MouseMove, _
        Ex_WoodCorridor2.MouseMove, Ex_WoodCorridor6.MouseMove, Ex_WoodCorridor3.MouseMove, Ex_WoodCorridor1.MouseMove, Ex_WoodCorridor0.MouseMove, _
        Ex_Wood8.MouseMove, Ex_Wood5.MouseMove, Ex_Wood2.MouseMove, Ex_Wood6.MouseMove, Ex_Wood3.MouseMove, _
        EX_Wood1.MouseMove, Ex_Wood0.MouseMove, Ex_Metal1.MouseMove, ex_Laminate_FS13.MouseMove, ex_Laminate_FS4.MouseMove, _
        ex_Laminate_FS9.MouseMove, ex_Laminate_FS7.MouseMove, ex_Laminate_FSC4.MouseMove, ex_Laminate_FSC7.MouseMove, ex_Laminate_FSC11.MouseMove, _
        ex_Laminate_FSC9.MouseMove, ex_Laminate_FS11.MouseMove, ex_Laminate_FSC13.MouseMove, Ex_DoubleArchGlazed15.MouseMove, Ex_DoubleArchGlazed30.MouseMove, _
        Ex_DoubleGlazedCorridor14.MouseMove, Ex_GlasedCorridor14.MouseMove, Ex_GlasedCorridor8.MouseMove, Ex_GlasedCorridor5.MouseMove, Ex_GlasedCorridor6.MouseMove, _
        Ex_GlasedCorridor3.MouseMove, Ex_DoubleGlazedCorridor3.MouseMove, Ex_DoubleGlazedCorridor6.MouseMove, Ex_DoubleGlazedCorridor8.MouseMove, Ex_DoubleGlazedCorridor5.MouseMove, _
        Ex_DoubleGlazedCorridor2.MouseMove, Ex_DoubleArchGlazedSymmetric15.MouseMove, Ex_DoubleArchGlazedSymmetric24.MouseMove, Ex_DoubleArchGlazedSymmetric30.MouseMove, Ex_DoubleArchGlazed24.MouseMove, _
        Ex_ArchDoubleGlazedCorridor15.MouseMove, Ex_GlasedCorridor2.MouseMove, Ex_ArchDoubleGlazedCorridor24.MouseMove, Ex_ArchDoubleGlazedCorridor30.MouseMove, Ex_Acoustic_Corridor12.MouseMove, _
        Ex_Acoustic_FloorFlushCW29.MouseMove, Ex_Acoustic_FloorFlushCW41.MouseMove, Ex_Acoustic_Corridor10.MouseMove, Ex_Acoustic_FloorFlushCW35.MouseMove, Ex_Acoustic_FloorFlushCW20.MouseMove, _
        Ex_DoubleGlazed3.MouseMove, Ex_DoubleGlazed8.MouseMove, Ex_DoubleGlazed6.MouseMove, Ex_DoubleGlazed5.MouseMove, Ex_DoubleGlazed2.MouseMove, _
        Ex_Acoustic_Corridor8.MouseMove, Ex_Acoustic_Corridor6.MouseMove, Ex_Acoustic_Corridor5.MouseMove, Ex_Acoustic_Corridor3.MouseMove, Ex_Acoustic_Corridor2.MouseMove, _
        Ex_Acoustic_Corridor1.MouseMove, Ex_Acoustic_Corridor0.MouseMove, Ex_DoubleGlazedSym6.MouseMove, Ex_DoubleGlazedSym3.MouseMove, Ex_DoubleGlazedSym8.MouseMove, _
        Ex_DoubleGlazedSym5.MouseMove, Ex_DoubleGlazedSym2.MouseMove, Ex_Glazed6.MouseMove, Ex_Glazed3.MouseMove, Ex_Glazed8.MouseMove, _
        Ex_Glazed5.MouseMove, Ex_Glazed2.MouseMove, Ex_GlazedSymmetric6.MouseMove, Ex_GlazedSymmetric3.MouseMove, Ex_GlazedSymmetric8.MouseMove, _
        Ex_GlazedSymmetric5.MouseMove, Ex_GlazedSymmetric2.MouseMove, Ex_ArchGlazed24.MouseMove, Ex_ArchGlazed15.MouseMove, Ex_ArchGlazed30.MouseMove, _
        Ex_ArchGlazedSymmetric30.MouseMove, Ex_ArchGlazedSymmetric15.MouseMove, Ex_ArchGlazedSymmetric24.MouseMove, Ex_ArchGlazedCorridor15.MouseMove, Ex_ArchGlazedCorridor30.MouseMove, _
        Ex_ArchGlazedCorridor24.MouseMove, Ex_Architectural14.MouseMove, Ex_Architectural_corridor14.MouseMove, Ex_WhiteboardNO14.MouseMove, Ex_Whiteboard14.MouseMove, _
        Ex_Fabric14.MouseMove, Ex_Fabric_Corridor14.MouseMove, Ex_Acoustic14.MouseMove, Ex_MetalC14.MouseMove, _
        Ex_Wood10.MouseMove, Ex_Wood12.MouseMove, Ex_Wood14.MouseMove, Ex_WoodCorridor10.MouseMove, Ex_WoodCorridor12.MouseMove, Ex_WoodCorridor14.MouseMove, Ex_Metal14.MouseMove, Ex_ArchGlazedCorridor14.MouseMove, Ex_ArchDoubleGlazedCorridor14.MouseMove

        ' Dragging is shared form state; this handler reads it but does not set it.
        If Dragging Then
            ' The tile being dragged is identified by IntcurrentTile, not by sender, so moves over
            ' any listed control act on the same tile.
            TileMouseMove(IntcurrentTile)
        Else
            ' With no drag active, the cursor shows whether a press would start a tile: in catalog
            ' mode the MouseDown handlers do nothing, so the plain cursor is kept.
            If RunCatalog Then
                ' Default cursor while RunCatalog is set, matching the MouseDown guard that blocks
                ' new tiles in that mode.
                Me.Cursor = Windows.Forms.Cursors.Default
            Else
                ' Outside catalog mode the hover cursor is entry 1 of cCursors.customCursors;
                ' Wood_MouseLeave puts the default back when the pointer leaves.
                Me.Cursor = cCursors.customCursors(1)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Shared release handler for the same controls as the move and leave handlers. It ends a drag
    ''' for IntcurrentTile when one is active.
    ''' </summary>
    Private Sub Wood_MouseUp(ByVal sender As Object, ByVal e As Windows.Forms.MouseEventArgs) _
        Handles Ex_WhiteboardNO10.MouseUp, Ex_WhiteboardNO8.MouseUp, Ex_Whiteboard5.MouseUp, Ex_WhiteboardNO6.MouseUp, Ex_Whiteboard10.MouseUp, _
        Ex_Whiteboard8.MouseUp, Ex_Architectural_corridor12.MouseUp, Ex_Architectural_corridor10.MouseUp, Ex_Architectural_corridor8.MouseUp, Ex_Architectural_corridor6.MouseUp, _
        Ex_Architectural_corridor5.MouseUp, Ex_Architectural_corridor3.MouseUp, Ex_Architectural_corridor2.MouseUp, Ex_Architectural_corridor1.MouseUp, Ex_Architectural_corridor0.MouseUp, _
        Ex_WhiteboardNO5.MouseUp, Ex_WhiteboardNO2.MouseUp, Ex_WhiteboardNO3.MouseUp, Ex_Whiteboard2.MouseUp, Ex_Architectural12.MouseUp, _
        Ex_Architectural10.MouseUp, Ex_Architectural8.MouseUp, Ex_Architectural6.MouseUp, Ex_Architectural5.MouseUp, Ex_Architectural3.MouseUp, _
        Ex_Architectural2.MouseUp, Ex_Architectural1.MouseUp, Ex_Architectural0.MouseUp, Ex_Whiteboard6.MouseUp, Ex_Whiteboard3.MouseUp, _
        Ex_Architectural_Floor29.MouseUp, Ex_Arch_Floor_Corridor29.MouseUp, Ex_Architectural_Floor41.MouseUp, Ex_Arch_Floor_Corridor41.MouseUp, Ex_Architectural_Floor20.MouseUp, _
        Ex_Arch_Floor_Corridor35.MouseUp, Ex_Arch_Floor_Corridor20.MouseUp, Ex_Accessory3.MouseUp, Ex_Accessory2.MouseUp, Ex_Accessory0.MouseUp, _
        Ex_Acoustic12.MouseUp, Ex_Acoustic10.MouseUp, Ex_Acoustic8.MouseUp, Ex_Acoustic6.MouseUp, Ex_Acoustic5.MouseUp, _
        Ex_Fabric_FloorFlushCW35.MouseUp, Ex_Acoustic3.MouseUp, Ex_Acoustic2.MouseUp, Ex_Acoustic1.MouseUp, Ex_Acoustic0.MouseUp, _
        Ex_Fabric_FloorFlushCW29.MouseUp, Ex_Fabric_FloorFlushCW41.MouseUp, Ex_Acoustic_FloorFlush35.MouseUp, Ex_Acoustic_FloorFlush29.MouseUp, Ex_Acoustic_FloorFlush20.MouseUp, _
        Ex_Acoustic_FloorFlush41.MouseUp, Ex_Fabric_FloorFlush35.MouseUp, Ex_Fabric_FloorFlush29.MouseUp, Ex_Fabric_FloorFlush41.MouseUp, Ex_Fabric_FloorFlush20.MouseUp, _
        Ex_Fabric12.MouseUp, Ex_Fabric10.MouseUp, Ex_Fabric8.MouseUp, Ex_Fabric6.MouseUp, Ex_Fabric5.MouseUp, _
        Ex_Fabric3.MouseUp, Ex_Fabric2.MouseUp, Ex_Fabric1.MouseUp, Ex_Fabric0.MouseUp, Ex_Fabric_Corridor12.MouseUp, _
        Ex_Fabric_Corridor10.MouseUp, Ex_Fabric_Corridor8.MouseUp, Ex_Fabric_Corridor6.MouseUp, Ex_Fabric_Corridor5.MouseUp, Ex_Fabric_Corridor3.MouseUp, _
        Ex_Fabric_Corridor2.MouseUp, Ex_Fabric_Corridor1.MouseUp, Ex_Fabric_Corridor0.MouseUp, Ex_Fabric_FloorFlushCW20.MouseUp, Ex_Architectural_Floor35.MouseUp, _
        Ex_WoodPower8.MouseUp, Ex_WoodPower.MouseUp, Ex_WoodPower6.MouseUp, ex_WoodPower_FS7.MouseUp, ex_WoodPower_FS4.MouseUp, _
        ex_WoodPower_FS9.MouseUp, ex_Metal_FS4.MouseUp, Ex_MetalC5.MouseUp, ex_Metal_FS7.MouseUp, ex_Metal_FS11.MouseUp, _
        Ex_MetalC6.MouseUp, ex_Metal_FS9.MouseUp, ex_Metal_FSC11.MouseUp, ex_Metal_FSC7.MouseUp, ex_Metal_FSC9.MouseUp, _
        ex_Metal_FSC13.MouseUp, ex_Metal_FSC4.MouseUp, Ex_MetalC1.MouseUp, Ex_MetalC12.MouseUp, Ex_Metal12.MouseUp, _
        Ex_Metal10.MouseUp, ex_Metal_FS13.MouseUp, Ex_Metal8.MouseUp, Ex_Metal6.MouseUp, Ex_Metal5.MouseUp, _
        Ex_Metal3.MouseUp, Ex_Metal2.MouseUp, Ex_Metal0.MouseUp, Ex_MetalC2.MouseUp, Ex_MetalC0.MouseUp, _
        Ex_MetalC10.MouseUp, Ex_MetalC3.MouseUp, Ex_MetalC8.MouseUp, Ex_WoodCorridor8.MouseUp, Ex_WoodCorridor5.MouseUp, _
        Ex_WoodCorridor2.MouseUp, Ex_WoodCorridor6.MouseUp, Ex_WoodCorridor3.MouseUp, Ex_WoodCorridor1.MouseUp, Ex_WoodCorridor0.MouseUp, _
        Ex_Wood8.MouseUp, Ex_Wood5.MouseUp, Ex_Wood2.MouseUp, Ex_Wood6.MouseUp, Ex_Wood3.MouseUp, _
        EX_Wood1.MouseUp, Ex_Wood0.MouseUp, Ex_Metal1.MouseUp, ex_Laminate_FS13.MouseUp, ex_Laminate_FS4.MouseUp, _
        ex_Laminate_FS9.MouseUp, ex_Laminate_FS7.MouseUp, ex_Laminate_FSC4.MouseUp, ex_Laminate_FSC7.MouseUp, ex_Laminate_FSC11.MouseUp, _
        ex_Laminate_FSC9.MouseUp, ex_Laminate_FS11.MouseUp, ex_Laminate_FSC13.MouseUp, Ex_DoubleArchGlazed15.MouseUp, Ex_DoubleArchGlazed30.MouseUp, _
        Ex_DoubleGlazedCorridor14.MouseUp, Ex_GlasedCorridor14.MouseUp, Ex_GlasedCorridor8.MouseUp, Ex_GlasedCorridor5.MouseUp, Ex_GlasedCorridor6.MouseUp, _
        Ex_GlasedCorridor3.MouseUp, Ex_DoubleGlazedCorridor3.MouseUp, Ex_DoubleGlazedCorridor6.MouseUp, Ex_DoubleGlazedCorridor8.MouseUp, Ex_DoubleGlazedCorridor5.MouseUp, _
        Ex_DoubleGlazedCorridor2.MouseUp, Ex_DoubleArchGlazedSymmetric15.MouseUp, Ex_DoubleArchGlazedSymmetric24.MouseUp, Ex_DoubleArchGlazedSymmetric30.MouseUp, Ex_DoubleArchGlazed24.MouseUp, _
        Ex_ArchDoubleGlazedCorridor15.MouseUp, Ex_GlasedCorridor2.MouseUp, Ex_ArchDoubleGlazedCorridor24.MouseUp, Ex_ArchDoubleGlazedCorridor30.MouseUp, Ex_Acoustic_Corridor12.MouseUp, _
        Ex_Acoustic_FloorFlushCW29.MouseUp, Ex_Acoustic_FloorFlushCW41.MouseUp, Ex_Acoustic_Corridor10.MouseUp, Ex_Acoustic_FloorFlushCW35.MouseUp, Ex_Acoustic_FloorFlushCW20.MouseUp, _
        Ex_DoubleGlazed3.MouseUp, Ex_DoubleGlazed8.MouseUp, Ex_DoubleGlazed6.MouseUp, Ex_DoubleGlazed5.MouseUp, Ex_DoubleGlazed2.MouseUp, _
        Ex_Acoustic_Corridor8.MouseUp, Ex_Acoustic_Corridor6.MouseUp, Ex_Acoustic_Corridor5.MouseUp, Ex_Acoustic_Corridor3.MouseUp, Ex_Acoustic_Corridor2.MouseUp, _
        Ex_Acoustic_Corridor1.MouseUp, Ex_Acoustic_Corridor0.MouseUp, Ex_DoubleGlazedSym6.MouseUp, Ex_DoubleGlazedSym3.MouseUp, Ex_DoubleGlazedSym8.MouseUp, _
        Ex_DoubleGlazedSym5.MouseUp, Ex_DoubleGlazedSym2.MouseUp, Ex_Glazed6.MouseUp, Ex_Glazed3.MouseUp, Ex_Glazed8.MouseUp, _
        Ex_Glazed5.MouseUp, Ex_Glazed2.MouseUp, Ex_GlazedSymmetric6.MouseUp, Ex_GlazedSymmetric3.MouseUp, Ex_GlazedSymmetric8.MouseUp, _
        Ex_GlazedSymmetric5.MouseUp, Ex_GlazedSymmetric2.MouseUp, Ex_ArchGlazed24.MouseUp, Ex_ArchGlazed15.MouseUp, Ex_ArchGlazed30.MouseUp, _
        Ex_ArchGlazedSymmetric30.MouseUp, Ex_ArchGlazedSymmetric15.MouseUp, Ex_ArchGlazedSymmetric24.MouseUp, Ex_ArchGlazedCorridor15.MouseUp, Ex_ArchGlazedCorridor30.MouseUp, _
        Ex_ArchGlazedCorridor24.MouseUp, Ex_Architectural14.MouseUp, Ex_Architectural_corridor14.MouseUp, Ex_WhiteboardNO14.MouseUp, Ex_Whiteboard14.MouseUp, _
        Ex_Fabric14.MouseUp, Ex_Fabric_Corridor14.MouseUp, Ex_Acoustic14.MouseUp, Ex_MetalC14.MouseUp, _
        Ex_Wood10.MouseUp, Ex_Wood12.MouseUp, Ex_Wood14.MouseUp, Ex_WoodCorridor10.MouseUp, Ex_WoodCorridor12.MouseUp, Ex_WoodCorridor14.MouseUp, Ex_Metal14.MouseUp, Ex_ArchGlazedCorridor14.MouseUp, Ex_ArchDoubleGlazedCorridor14.MouseUp

        ' A release with no drag in progress does nothing, so plain clicks in catalog mode have no
        ' effect here.
        If Dragging Then
            ' Passes IntcurrentTile and False to TileMouseUp; the tile is again taken from shared
            ' state rather than from sender.
            TileMouseUp(IntcurrentTile, False)
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag of a Wood_Corridor tile from the ten listed corridor controls.
    ''' </summary>
    Private Sub Ex_WoodCorridor_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
     Handles Ex_WoodCorridor8.MouseDown, Ex_WoodCorridor5.MouseDown, Ex_WoodCorridor2.MouseDown, Ex_WoodCorridor6.MouseDown, _
     Ex_WoodCorridor3.MouseDown, Ex_WoodCorridor1.MouseDown, Ex_WoodCorridor0.MouseDown, Ex_WoodCorridor10.MouseDown, Ex_WoodCorridor12.MouseDown, Ex_WoodCorridor14.MouseDown
        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then '- ok
            ' Same option values as the plain Wood handler; only the tile type differs.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Wood_Corridor, TormeNex.TilePatterns.None, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag of an Accessory tile from the three listed controls.
    ''' </summary>
    Private Sub Ex_Accessory_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
     Handles Ex_Accessory3.MouseDown, Ex_Accessory2.MouseDown, Ex_Accessory0.MouseDown
        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then '- ok
            ' All option arguments are None, with frame style N.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Accessory, TormeNex.TilePatterns.None, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Whiteboard controls without NO in their name start a Whiteboard tile with option NT.
    ''' </summary>
    Private Sub Ex_Whiteboard_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
       Handles Ex_Whiteboard5.MouseDown, Ex_Whiteboard10.MouseDown, Ex_Whiteboard8.MouseDown, _
       Ex_Whiteboard2.MouseDown, Ex_Whiteboard6.MouseDown, Ex_Whiteboard3.MouseDown, _
       Ex_Whiteboard14.MouseDown
        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then
            ' WhiteBoardOptions.NT is the only value that separates this handler from
            ' Ex_WhiteboardNOTray_MouseDown.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Whiteboard, TormeNex.TilePatterns.None, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.NT)
        End If
    End Sub

    ''' <summary>
    ''' Whiteboard controls with NO in their name start the same tile type as above, with a
    ''' different whiteboard option.
    ''' </summary>
    Private Sub Ex_WhiteboardNOTray_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_WhiteboardNO10.MouseDown, Ex_WhiteboardNO8.MouseDown, Ex_WhiteboardNO6.MouseDown, _
        Ex_WhiteboardNO5.MouseDown, Ex_WhiteboardNO2.MouseDown, Ex_WhiteboardNO3.MouseDown, _
        Ex_WhiteboardNO14.MouseDown
        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then
            ' Passes WhiteBoardOptions.NN where the other whiteboard handler passes NT; every
            ' other argument is the same.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Whiteboard, TormeNex.TilePatterns.None, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.NN)
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag of an Architectural tile from the ten listed UserControl items, including the
    ''' one ending in 14.
    ''' </summary>
    Private Sub Ex_Architectural_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_Architectural12.MouseDown, Ex_Architectural10.MouseDown, _
        Ex_Architectural8.MouseDown, Ex_Architectural6.MouseDown, Ex_Architectural5.MouseDown, _
        Ex_Architectural3.MouseDown, Ex_Architectural2.MouseDown, Ex_Architectural1.MouseDown, _
        Ex_Architectural0.MouseDown, Ex_Architectural14.MouseDown
        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then
            ' Architectural tiles get the SquareSolo pattern and frame style N, with no glazing
            ' option.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Architectural, TormeNex.TilePatterns.SquareSolo, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Corridor form of the Architectural tile, wired to ten controls.
    ''' </summary>
    Private Sub Ex_Architectural_corridor_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_Architectural_corridor12.MouseDown, _
        Ex_Architectural_corridor10.MouseDown, Ex_Architectural_corridor8.MouseDown, Ex_Architectural_corridor6.MouseDown, _
        Ex_Architectural_corridor5.MouseDown, Ex_Architectural_corridor3.MouseDown, Ex_Architectural_corridor2.MouseDown, _
        Ex_Architectural_corridor1.MouseDown, Ex_Architectural_corridor0.MouseDown, Ex_Architectural_corridor14.MouseDown
        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then '- ok
            ' Same pattern and frame style as the plain Architectural handler, with the corridor
            ' tile type.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Architectural_Corridor, TormeNex.TilePatterns.SquareSolo, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag of a Fabric tile from the ten listed controls.
    ''' </summary>
    Private Sub Ex_Fabric_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Ex_Fabric12.MouseDown, Ex_Fabric10.MouseDown, Ex_Fabric8.MouseDown, Ex_Fabric6.MouseDown, Ex_Fabric5.MouseDown, _
        Ex_Fabric3.MouseDown, Ex_Fabric2.MouseDown, Ex_Fabric1.MouseDown, Ex_Fabric0.MouseDown, _
        Ex_Fabric14.MouseDown
        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then  '- ok
            ' Fabric tiles pass no pattern and every option as None.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Fabric, TormeNex.TilePatterns.None, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub

    ''' <summary>
    ''' Corridor form of the Fabric tile, wired to ten controls.
    ''' </summary>
    Private Sub Ex_Fabric_CorridorWidth_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
     Handles Ex_Fabric_Corridor12.MouseDown, Ex_Fabric_Corridor10.MouseDown, Ex_Fabric_Corridor8.MouseDown, Ex_Fabric_Corridor6.MouseDown, _
     Ex_Fabric_Corridor5.MouseDown, Ex_Fabric_Corridor3.MouseDown, Ex_Fabric_Corridor2.MouseDown, Ex_Fabric_Corridor1.MouseDown, _
     Ex_Fabric_Corridor0.MouseDown, Ex_Fabric_Corridor14.MouseDown
        ' Left button only, and never while RunCatalog is set.
        If ((e.Button = Windows.Forms.MouseButtons.Left) And (Not RunCatalog)) Then '- ok
            ' Differs from Ex_Fabric_MouseDown only in the Fabric_Corridor tile type.
            newTile_MouseDown(ConvertStrToInt(CType(sender, UserControl).Tag.ToString), e, TormeNex.TileTypes.Fabric_Corridor, TormeNex.TilePatterns.None, TormeNex.TileFrameStyles.N, TormeNex.GlazingFinishStyles.None, TormeNex.PowerConfigurations.None, TormeNex.InternationalPowerConfigurations.None, TormeNex.TileFinishStyles.None, TormeNex.WhiteBoardOptions.None)
        End If
    End Sub


    ''' <summary>
    ''' Opens the catalog view for the selected panel, and only while panel 0 or panel 1 is visible.
    ''' It always clears TopTrimOption on the way out.
    ''' </summary>
    Private Sub mnuCatalogView_Panel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuCatalogView_Panel.Click
        ' Only cPanel entries 0 and 1 are checked; if neither is visible the catalog view is
        ' skipped, but TopTrimOption is still reset below.
        If (cPanel(0).Visible) Or (cPanel(1).Visible) Then
            'if no panel is placed and the user asks for catalog view...bring in the
            'PZ panel by default as required.
            If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
                ' Example: with cPanel(0).Type at PT_None and selectedPanelIndex at 0, the index
                ' moves to 1 before the view opens. Any other index is left as it is.
                If selectedPanelIndex = 0 Then selectedPanelIndex = 1
            End If

            ' TopTrimOption is passed as it stands, then reset after this call, so one top trim
            ' request affects a single catalog view.
            CatalogView_Panel(selectedPanelIndex, True, True, TopTrimOption)
            ' Refreshes the frame properties for the same panel index that was just viewed.
            UpdateFrameProperty(selectedPanelIndex)
        End If

        ' Runs even when no panel was visible, so a pending top trim request is dropped rather
        ' than carried to a later click.
        TopTrimOption = False
    End Sub

    ''' <summary>
    ''' Opens the panel options with all three flags False.
    ''' </summary>
    Private Sub mnuPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuPanelOptions.Click

        ' Unlike the context-menu handler below, this one never reads or clears TopTrimOption.
        ShowPanelOption(False, False, False)
    End Sub

    ''' <summary>
    ''' Context-menu panel options. Which form of the options opens depends on the one-shot
    ''' TopTrimOption flag.
    ''' </summary>
    Private Sub mnuCPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click
        ' TopTrimOption is also consumed by mnuCatalogView_Panel_Click, so whichever of the two
        ' runs first uses up the request.
        If TopTrimOption Then
            ' Top trim request pending: the second flag is set.
            ShowPanelOption(False, True, False)
            ' Cleared right after use so the next click takes the Else path.
            TopTrimOption = False
        Else
            ' No top trim request: the third flag is set instead.
            ShowPanelOption(False, False, True)
        End If
    End Sub

    ''' <summary>
    ''' Opens the catalog reader for IntcurrentTile, then refreshes its property display.
    ''' </summary>
    Private Sub mnuCatalogView_Tile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuCatalogView_Tile.Click

        ' TileON_Counter above 0 selects True as the last argument to getCatalogReader; zero or a
        ' negative count selects False. The part number passed is built from the tile's PartNumber
        ' with "09".
        If cTile(CInt(IntcurrentTile)).TileON_Counter > 0 Then
            'had usercontrol, but not present...to run tileproperty windows
            getCatalogReader(IntcurrentTile, CatalogCode, FindPartNumber_Full(cTile(CInt(IntcurrentTile)).PartNumber, "09"), False, False, True)
        Else
            ' Same call as above except for the last argument, False.
            getCatalogReader(IntcurrentTile, CatalogCode, FindPartNumber_Full(cTile(CInt(IntcurrentTile)).PartNumber, "09"), False, False, False)
        End If

        'if clicked the edit graph and changed setting, we will have to show these new settings for
        'the tile
        UpdateElementProperty(IntcurrentTile)
        ' After the reader closes, a tile whose TileON_Counter is zero or below has Complete set
        ' to False. Tiles with a positive count keep their Complete value.
        If cTile(CInt(IntcurrentTile)).TileON_Counter <= 0 Then cTile(CInt(IntcurrentTile)).Complete = False
    End Sub

    ''' <summary>
    ''' Opens the tile options dialog for a glazing finish change, rebuilds IntcurrentTile from the
    ''' result, and copies the finish to the tile on the other side.
    ''' </summary>
    Private Sub mnuGlazingFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles mnuGlazingFinish.Click
        ' A new frmTileOptions is created on each click, so no dialog state is kept between uses.
        Dim oTileOptions As New frmTileOptions
        ' ShowDialog is modal, so the lines below run only after the dialog closes and see
        ' whatever it changed.
        oTileOptions.ShowDialog()

        ' The part number is recomputed from the tile's height, converted by
        ' ConvertTileHeight_TH_STR, and from Specials.sWidth, so a finish change gives a new part
        ' number.
        cTile(CInt(IntcurrentTile)).PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(CInt(IntcurrentTile)).TileHeight), cTile(CInt(IntcurrentTile)).Specials.sWidth)
        ' The part number is stored first, then the assign and property steps run for the same
        ' tile in a fixed order.
        AssignTilePartnumber(IntcurrentTile)
        ' The image is reassigned after the part number, so it is built from the tile's updated
        ' settings.
        AssignTileImage(IntcurrentTile)
        ' Refreshes the property display last, after part number and image are set.
        UpdateElementProperty(IntcurrentTile)

        'if exists then make it like the current one
        If FindTile_OppositeSide_Index(IntcurrentTile) <> 100 Then
            ' Any result other than 100 from FindTile_OppositeSide_Index is used as an index into
            ' cTile. The lookup runs again on each use instead of being kept in a variable. Only
            ' GlazingFinish is copied.
            cTile(FindTile_OppositeSide_Index(IntcurrentTile)).GlazingFinish = cTile(CInt(IntcurrentTile)).GlazingFinish
            ' On the opposite tile only the image is reassigned here; its part number is not
            ' recomputed in this handler.
            AssignTileImage(FindTile_OppositeSide_Index(IntcurrentTile))
        End If
    End Sub

    ''' <summary>
    ''' Pattern change through the same options dialog, followed by the same rebuild steps as the
    ''' glazing finish handler.
    ''' </summary>
    Private Sub mnuPattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuPattern.Click
        ' A fresh dialog per click, as in mnuGlazingFinish_Click.
        Dim oTileOptions As New frmTileOptions
        ' Modal; the rebuild below reads the values the dialog left on the tile.
        oTileOptions.ShowDialog()

        ' Same part number recomputation as for a glazing finish change: height string plus
        ' Specials.sWidth.
        cTile(CInt(IntcurrentTile)).PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(CInt(IntcurrentTile)).TileHeight), cTile(CInt(IntcurrentTile)).Specials.sWidth)
        AssignTilePartnumber(IntcurrentTile)
        AssignTileImage(IntcurrentTile)
        UpdateElementProperty(IntcurrentTile)

        ' The pattern is mirrored to the opposite tile only for the glazed types listed. Any other
        ' type keeps its pattern on one side only.
        Select Case cTile(CInt(IntcurrentTile)).Type
            ' Covers the seven glazed types, single and double, plain and corridor, architectural
            ' or not.
            Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, _
                 TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                ' 100 from FindTile_OppositeSide_Index means no copy is made.
                If FindTile_OppositeSide_Index(IntcurrentTile) <> 100 Then
                    ' Copies only Patterns; the opposite tile's other settings are left as they
                    ' are.
                    cTile(FindTile_OppositeSide_Index(IntcurrentTile)).Patterns = cTile(CInt(IntcurrentTile)).Patterns
                    ' Redraws the opposite tile so its image shows the copied pattern.
                    AssignTileImage(FindTile_OppositeSide_Index(IntcurrentTile))
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Power type change through the options dialog. It rebuilds only IntcurrentTile and copies
    ''' nothing to an opposite tile.
    ''' </summary>
    Private Sub mnupowertype_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuPowerType.Click
        ' A fresh dialog per click.
        Dim oTileOptions As New frmTileOptions
        ' Modal; the rebuild below runs after it closes.
        oTileOptions.ShowDialog()

        ' Recomputes the part number from height and Specials.sWidth, as the other option handlers
        ' do.
        cTile(CInt(IntcurrentTile)).PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(CInt(IntcurrentTile)).TileHeight), cTile(CInt(IntcurrentTile)).Specials.sWidth)
        AssignTilePartnumber(IntcurrentTile)
        AssignTileImage(IntcurrentTile)
        ' Refreshes the property display for the current tile after image and part number are set.
        UpdateElementProperty(IntcurrentTile)
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close() 'goes to form_unload event
    End Sub

    Private Sub mnuSIFTag4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag4.Click
        ' Toggles the check mark first, so the value saved and mirrored below is the new state.
        mnuSIFTag4.Checked = Not mnuSIFTag4.Checked

        ' CStr of a Boolean gives "True" or "False", so that text is what is written under section
        ' "Options", key "TAG 4", in the file at strPathINI.
        cPB.INI_Write("Options", "TAG 4", CStr(mnuSIFTag4.Checked), strPathINI) 'save it as it will be shared with the v6...
        ' bool_TAG4 is kept equal to the menu check mark.
        bool_TAG4 = mnuSIFTag4.Checked 'update the bool
    End Sub

    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        ' Passes "New", which Menu_Click maps to ClearAll.
        Menu_Click("New")
    End Sub

    Private Sub mnuGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
        ' Passes "Graph", which flips boolViewImgOnTile and calls ViewImg.
        Menu_Click("Graph")
    End Sub

    Private Sub mnuPN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPN.Click
        ' Passes "PN", which flips boolViewPartNumber and calls ViewPN.
        Menu_Click("PN")
    End Sub

    ''' <summary>
    ''' Dispatches a command by its exact, case-sensitive name. A name matching no Case does
    ''' nothing.
    ''' </summary>
    Private Sub Menu_Click(ByVal mnuName As String)
        'to handle the Panel Builder form menu click event
        Select Case mnuName
            ' Lets the user pick a .pty file in strTheProjectPath and loads it into the frame,
            ' then updates the panel type name and picture.
            Case "Open"

                'open the file dialog and allow the user to select a .pty file
                'to fill the Panel Builder frame with the panels it was saved with.

                Dim fd As OpenFileDialog = New OpenFileDialog()
                ' The stream is opened only to confirm the chosen file can be opened; Load_PTY is
                ' given the file name, not this stream.
                Dim r As System.IO.Stream
                Dim intPathPos As Integer
                Dim ipos As Integer

                ' All dialog settings and results below go through the one OpenFileDialog
                ' instance.
                With fd
                    ' The pty filter is listed first, so it is the one shown when the dialog
                    ' opens.
                    .DefaultExt = "pty"
                    .Title = "Open PTY File"
                    .FileName = ""
                    .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                    ' The dialog opens in the project folder held in strTheProjectPath.
                    .InitialDirectory = strTheProjectPath
                    ' A Cancel, or any result other than OK, skips the load and leaves the frame
                    ' unchanged.
                    If .ShowDialog() = DialogResult.OK Then

                        ' The filter also offers All files, so a chosen name may hold no ".pty".
                        ' InStrRev returns 0 in that case and the sub exits before the stream is
                        ' opened. A ".pty", in any letter case, anywhere in the name is enough to pass
                        ' this check.
                        ipos = InStrRev(.FileName, ".pty", -1, CompareMethod.Text)
                        If ipos <= 0 Then Exit Sub

                        ' OpenFile opens the selected file read-only; an exception it raises is
                        ' not caught in this sub.
                        r = .OpenFile()
                        ' Load_PTY runs only when a stream came back; its Boolean result picks
                        ' between updating the name and resetting the list.
                        If Not r Is Nothing Then
                            'load .pty file in the frame
                            If Load_PTY(.FileName) Then 'pass the full file path
                                'so we need to change the title label
                                'update the project type picturebox
                                intPathPos = InStrRev(.FileName, IO.Path.DirectorySeparatorChar)
                                ' InStrRev gives the 1-based position of the last path separator, and
                                ' the String constructor takes a 0-based start, so using that
                                ' position as the start skips the separator itself. The last 4
                                ' characters (".pty") are dropped from the length. Example: for
                                ' "C:\p\ab.pty" (length 11) the last "\" is at position 5, so the
                                ' start is 5 and the length is 11 - 5 - 4 = 2, giving "ab".
                                If intPathPos > 0 Then strPanelTypeName = New String(.FileName.ToCharArray, intPathPos, .FileName.Length - intPathPos - 4)

                                ' Runs only after a successful load, once strPanelTypeName has
                                ' been updated from the file name.
                                PicturePanelType() 'build the path name
                            Else
                                ' On a failed load the title is not changed and SelectedListIndex
                                ' goes back to 0.
                                SelectedListIndex = 0 'reset the list back...
                            End If
                            ' The stream is closed on both the success and the failure path of
                            ' Load_PTY.
                            r.Close()
                        End If
                    End If
                End With

            ' Each view toggle flips its flag first, then calls the routine that applies it, so
            ' that routine reads the new value.
            Case "PN"
                ' Example: if part numbers are shown (True), this sets False and ViewPN applies
                ' the hidden state.
                boolViewPartNumber = Not boolViewPartNumber
                ViewPN()
            ' Flips whether images are drawn on tiles, then ViewImg applies it.
            Case "Graph"
                boolViewImgOnTile = Not boolViewImgOnTile
                ViewImg()
            ' Resets the whole frame; see ClearAll.
            Case "New"
                ClearAll()
            ' Flips boolAlwaysOnTop, then AllWaysOnTop applies it to the form.
            Case "OnTop"
                boolAlwaysOnTop = Not boolAlwaysOnTop
                AllWaysOnTop()
            ' Flips the status bar flag, then ViewStatusbar applies it.
            Case "StatusBar"
                boolViewStatusBar = Not boolViewStatusBar
                ViewStatusbar()
            Case "Help"
                ' The library's splash form, shown as About: it waits for a click.
                cPB.ShowSplash(True, My.Resources.Splash)
        End Select
    End Sub

    ''' <summary>
    ''' Puts the design area back to its starting state: the frame and its options are cleared, four
    ''' panel slots are hidden and reset, and the height labels read zero.
    ''' </summary>
    Private Sub ClearAll()
        'to remove everything on the screen... empty it and reset it to default
        'to the initial starting point....as if you just start the application now
        Dim intIndex As Integer

        ' The frame is cleared before its options; both flags passed to ClearFrameOptions are
        ' True.
        ClearFrame()
        ' Both options passed as True, so every frame option the routine covers is cleared.
        ClearFrameOptions(True, True)

        ' Indices 0 to 3, so the Outsidepanel, Insidepanel, pnlLabel and cPanel arrays need at
        ' least four entries each or this loop throws.
        For intIndex = 0 To 3
            ' Inside and outside panels and their labels are hidden, not removed, so the controls
            ' can be shown again later.
            Outsidepanel(intIndex).Visible = False
            Insidepanel(intIndex).Visible = False
            pnlLabel(intIndex).Visible = False
            ' Each panel's type is reset on its own pass.
            cPanel(intIndex).Type = cTLE_EuroPanel.PanelTypes.PT_None
        Next

        ' The labels are reset to zero text with the same digit widths they use: three for total
        ' height, two for base and add-on heights, and the add-on count in brackets.
        lblTotalHeight.Text = "000"
        lblBaseHeight.Text = "00"
        lblAddOnHeight.Text = "00"
        lblNumberOfAddOn.Text = "(0)"
        ' The raceways and the door swing label are hidden as part of the reset.
        OutsidePanel_raceway.Visible = False
        InsidePanel_raceway.Visible = False
        lblDoorSwing.Visible = False
        ' typeChanged goes back to False and the type combo text is emptied, so no panel type is
        ' selected afterwards.
        typeChanged = False
        ' Only the combo's text is emptied; its list items are not touched here.
        cboTypes.Text = ""
        pnlType.Visible = False

        ' With both context menus set to Nothing, a right click on the emptied frame opens no
        ' menu.
        pnlType.ContextMenuStrip = Nothing
        pnlDesign.ContextMenuStrip = Nothing

        ' Forces an immediate repaint so the cleared design area is shown at once.
        pnlDesign.Refresh()

    End Sub

    Private Sub mnuPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPath.Click
        ' TopMost is set only after ShowProjectpath returns.
        Call cPB.ShowProjectpath()
        ' After the project path dialog, TopMost follows the always-on-top setting.
        Me.TopMost = boolAlwaysOnTop
    End Sub

    ''' <summary>
    ''' Passes "OnTop" to Menu_Click, which flips boolAlwaysOnTop and calls AllWaysOnTop.
    ''' </summary>
    Private Sub mnuOnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
        Menu_Click("OnTop")
    End Sub

    ''' <summary>
    ''' Passes "Help", which shows the splash image as an About box.
    ''' </summary>
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Menu_Click("Help")
    End Sub

    ''' <summary>
    ''' Passes "StatusBar", which flips boolViewStatusBar and calls ViewStatusbar.
    ''' </summary>
    Private Sub mnuStatusbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
        Menu_Click("StatusBar")
    End Sub

    ''' <summary>
    ''' Handled directly instead of through Menu_Click, but in the same way: flip the flag, then
    ''' apply it.
    ''' </summary>
    Private Sub mnuShowTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
        ' Flipped before ShowTips so ShowTips reads the new value.
        boolViewTips = Not boolViewTips
        ShowTips()
    End Sub

    ''' <summary>
    ''' Despite the sub's name, the item handled is mnuSIFTag5SideLevel; it calls sifOption_Color
    ''' with False.
    ''' </summary>
    Private Sub mnuSIFTag4SideLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag5SideLevel.Click
        sifOption_Color(False)
    End Sub

    ''' <summary>
    ''' Handles mnuSIFTag5Color and calls sifOption_Color with True; only that argument separates it
    ''' from the handler above.
    ''' </summary>
    Private Sub mnuSIFTag4Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag5Color.Click
        sifOption_Color(True)
    End Sub

    ''' <summary>
    ''' Asks for a new SIF Tag 2 value and applies it to frame properties when one is given.
    ''' </summary>
    Private Sub mnuSIFTAG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
         Handles mnuSIFTAG2.Click
        Dim strSIFTag As String
        Dim TheData As String

        ' The current TopMost state is saved so it can be put back after the prompt.
        Dim boolWasTopMost As Boolean = Me.TopMost
        ' TopMost is turned off while the prompt is open so the form cannot cover the input box.
        Me.TopMost = False
        strSIFTag = strsifTag2
        ' The box opens filled with the current strsifTag2, so pressing OK without edits keeps the
        ' same value.
        TheData = InputBox("Enter the new SIF Tag 2 value below:", "SIF Tag 2 Value", strSIFTag)

        ' InputBox returns an empty string on Cancel, so Cancel and an emptied field both leave
        ' strsifTag2 unchanged; this prompt cannot set the tag to empty.
        If TheData <> "" Then
            ' Only a non-empty answer replaces the stored tag.
            strsifTag2 = TheData
            ' The frame properties for panel 0 are refreshed so the new tag is shown.
            UpdateFrameProperty(0)
        End If
        ' TopMost is put back to what it was before the box opened.
        Me.TopMost = boolWasTopMost
    End Sub

    ''' <summary>
    ''' The menu and context-menu Remove Top items both call AddOn_Remove with no arguments.
    ''' </summary>
    Private Sub mnuRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuRemoveTop.Click

        AddOn_Remove()

    End Sub

    ''' <summary>
    ''' Same action as mnuRemoveTop_Click.
    ''' </summary>
    Private Sub mnuCRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
        AddOn_Remove()
    End Sub

    ''' <summary>
    ''' Same full reset as the New command.
    ''' </summary>
    Private Sub mnuCClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        ClearAll()
    End Sub

    ''' <summary>
    ''' Both Remove All items call RemoveAllAddOns.
    ''' </summary>
    Private Sub mnuRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    Private Sub mnuCRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    ''' <summary>
    ''' Tiles are cleared only when CheckIfTilesPlaced returns True; otherwise the click does
    ''' nothing.
    ''' </summary>
    Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        If CheckIfTilesPlaced() Then
            ClearAllTiles()
        End If
    End Sub

    ''' <summary>
    ''' Same guarded clear as mnuClearAll_Click.
    ''' </summary>
    Private Sub mnuCClearAllElements_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAllElements.Click
        If CheckIfTilesPlaced() Then
            ClearAllTiles()
        End If
    End Sub

    ''' <summary>
    ''' Always refreshes the frame properties for panel 0, whichever panel is selected.
    ''' </summary>
    Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuProperties.Click
        UpdateFrameProperty(0)
    End Sub

    ''' <summary>
    ''' Same as mnuProperties_Click: panel 0.
    ''' </summary>
    Private Sub mnuCProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click
        UpdateFrameProperty(0)
    End Sub

    ''' <summary>
    ''' Deletes the tile held in IntcurrentTile, then runs CheckForStrays.
    ''' </summary>
    Private Sub mnuDeleteTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
        ' The tile is cleared first, so CheckForStrays runs on the layout without it.
        ClearTile(IntcurrentTile)
        CheckForStrays()
    End Sub

    ''' <summary>
    ''' Shows properties for IntcurrentTile only.
    ''' </summary>
    Private Sub mnuTileProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
        UpdateElementProperty(IntcurrentTile)
    End Sub

    Private Sub mnuMakeSpecials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMakeSpecials.Click
        ' Opens the specials dialog modally; nothing is refreshed here after it closes.
        Dim oSpecials As New frmSpecials
        oSpecials.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both match items pass PanelLocations.PanelInside to MatchTiles.
    ''' </summary>
    Private Sub mnuMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
        MatchTiles(TormeNex.PanelLocations.PanelInside)
    End Sub

    ''' <summary>
    ''' Same call as mnuMatch_Click.
    ''' </summary>
    Private Sub mnuCMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
        MatchTiles(TormeNex.PanelLocations.PanelInside)
    End Sub


End Class
