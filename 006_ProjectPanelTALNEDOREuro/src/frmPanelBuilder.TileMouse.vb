' Lets the user drag tiles onto a panel frame and drop them there. Palette picture boxes start a
' new tile through newTile_MouseDown, and existing tiles start through cTile_MouseDown; both paths
' reach TileMouseDown, which sets Dragging and the grab offset. While dragging, TileMouseMove
' checks the tile's rectangle against five outside and five inside frame levels, marks it Valid or
' not placeable, and keeps it inside pnlGroup and above the status bar. TileMouseUp then snaps,
' deletes or finishes the tile, and for glazed, open and architectural glazed tiles builds a
' disabled back tile on the inside. CheckForStrays clears back tiles whose front is gone. The
' value 100 means "no tile" for IntcurrentTile, Captured_Index and GlazedBackIndex, and for
' FindAvailableTileIndex results.
Partial Public Class frmPanelBuilder

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loops over levels 1 through 4 and acts only on the level equal to the tile's StackOnLevel.
    ''' If the tile's height string matches that panel's height string, it returns True when the
    ''' tile's Top is at least 3 pixels below the frame top and above the frame's vertical midpoint.
    ''' frametop is ByVal and is recomputed here, so the caller's value is neither read nor changed.
    ''' With no match the function ends without Return and yields the Boolean default False.
    ''' Example: panelTop 20, Outsidepanel(2).Top 100, Height 60 gives frametop 120, so a Top from
    ''' 123 through 149 passes.
    ''' </summary>
    Private Function Ckeck30InchGlassTilePlacement(ByVal I As Integer, ByVal frametop As Integer) As Boolean
        For ix As Integer = 1 To 4
            If cTile(I).StackOnLevel = ix Then
                If ConvertTileHeight_TH_STR(cTile(I).TileHeight) = ConvertPanelHeight_PH_STR(cPanel(ix).pHeight, ix) Then
                    frametop = panelTop + Outsidepanel(ix).Top
                    If cTile(I).Top >= frametop + 3 And cTile(I).Top < frametop + (Outsidepanel(ix).Height / 2) Then
                        Return True
                    End If
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' Puts the tile back to the Panel2sides location at level 0 and blanks status bar items 1 and
    ''' 2.
    ''' </summary>
    Private Sub PlaceResultFalse(ByVal Index As Integer)
        cTile(Index).PanelLocation = TSTPAD.PanelLocations.Panel2sides
        cTile(Index).Level = 0
        StatusBar.Items.Item(1).Text = ""
        StatusBar.Items.Item(2).Text = ""
    End Sub
    ''' <summary>
    ''' Runs on each mouse move during a drag. First it classifies the tile's current rectangle
    ''' against the frames to set Placeable. Then it moves the tile after the cursor, held inside
    ''' pnlGroup on the left, right and top, and above the status bar at the bottom.
    ''' </summary>
    Private Sub TileMouseMove(ByVal Index As Integer)

        If Dragging = True Then
            ' 100 is the "no tile" index, so there is nothing to move.
            If Index = 100 Then Return
            Dim ltrx As Integer
            Dim ltry As Integer
            Dim screenX As Integer
            Dim screenY As Integer
            Dim mouseLoc As New Point
            mouseLoc = Me.PointToClient(MousePosition)
            ' mouseX and mouseY hold the negated grab point stored by TileMouseDown, so adding
            ' them keeps the tile's corner where it was relative to the cursor, plus 2 pixels.
            ' Example: grabbed at (10, 5) with the cursor at client (300, 200) gives a location of
            ' (292, 197).
            mouseLoc.Offset(mouseX + 2, mouseY + 2)

            ' Right and bottom edges of the tile, compared against the frame limits below.
            ltrx = cTile(Index).Left + cTile(Index).Width
            ltry = cTile(Index).Top + cTile(Index).Height

            ' Every outside-level test shares one right and bottom limit, taken from
            ' Outsidepanel(0) and extended 18 pixels downward. Each outside level adds its own
            ' left and top test.
            screenX = Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft
            screenY = (Outsidepanel(0).Top + (Outsidepanel(0).Height)) + panelTop + 18

            Dim screenX_Inside As Integer
            Dim screenY_inside As Integer

            ' Inside levels share a right limit from Insidepanel(0) and the same bottom limit as
            ' the outside levels.
            screenX_Inside = Insidepanel(0).Left + Insidepanel(0).Width + panelLeft
            screenY_inside = screenY
            'check for space in frames

            If ltrx < screenX + 3 And ltry <= screenY + 3 And cTile(Index).Left > Outsidepanel(0).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(0).Top - 3 + panelTop And Outsidepanel(0).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid
                Else
                    CanNotPlace(Index)
                End If

            ElseIf ltrx < screenX + 3 And ltry < screenY + 3 And cTile(Index).Left > Outsidepanel(1).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(1).Top - 3 + panelTop And Outsidepanel(1).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid
                Else
                    CanNotPlace(Index)
                End If

            ElseIf ltrx < screenX + 3 And ltry < screenY + 3 And cTile(Index).Left > Outsidepanel(2).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(2).Top - 3 + panelTop And Outsidepanel(2).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid
                Else
                    CanNotPlace(Index)
                End If
            ElseIf ltrx < screenX + 3 And ltry < screenY + 3 And cTile(Index).Left > Outsidepanel(3).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(3).Top - 3 + panelTop And Outsidepanel(3).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid
                Else
                    CanNotPlace(Index)
                End If
            ElseIf ltrx < screenX + 3 And ltry < screenY + 3 And cTile(Index).Left > Outsidepanel(4).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(4).Top - 3 + panelTop And Outsidepanel(4).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid
                Else
                    CanNotPlace(Index)
                End If
            ElseIf ltrx < screenX_Inside + 3 And ltry < screenY + 3 And cTile(Index).Left > Insidepanel(0).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(0).Top - 3 + panelTop And Insidepanel(0).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid
                Else
                    CanNotPlace(Index)
                End If
            ElseIf ltrx < screenX_Inside + 3 And ltry < screenY + 3 And cTile(Index).Left > Insidepanel(1).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(1).Top - 3 + panelTop And Insidepanel(1).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid
                Else
                    CanNotPlace(Index)
                End If
            ElseIf ltrx < screenX_Inside + 3 And ltry < screenY + 3 And cTile(Index).Left > Insidepanel(2).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(2).Top - 3 + panelTop And Insidepanel(2).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid
                Else
                    CanNotPlace(Index)
                End If
            ElseIf ltrx < screenX_Inside + 3 And ltry < screenY + 3 And cTile(Index).Left > Insidepanel(3).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(3).Top - 3 + panelTop And Insidepanel(3).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid
                Else
                    CanNotPlace(Index)
                End If
            ElseIf ltrx < screenX_Inside + 3 And ltry < screenY + 3 And cTile(Index).Left > Insidepanel(4).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(4).Top - 3 + panelTop And Insidepanel(4).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid
                Else
                    CanNotPlace(Index)
                End If

            Else
                ' The tile is not within any visible frame, so it is marked as not placeable.
                CanNotPlace(Index)
            End If

            ' If either the cursor or the tile has passed pnlGroup's left edge, x is pinned to
            ' pnlGroup.Left. y is then pinned to the top, pinned to the status bar, or follows the
            ' cursor.
            If mouseLoc.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                If mouseLoc.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                    cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                ElseIf mouseLoc.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                    cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - cTile(Index).Height)
                Else
                    cTile(Index).TileMove(pnlGroup.Left, mouseLoc.Y)
                End If
            Else
                ' Here x may follow the cursor. At the top edge, y is pinned to pnlGroup.Top and x
                ' is limited at the right by pnlGroup.Left + Width minus the tile width.
                If mouseLoc.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                    If mouseLoc.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                        cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                    ElseIf mouseLoc.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                        cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, pnlGroup.Top)
                    Else
                        cTile(Index).TileMove(mouseLoc.X, pnlGroup.Top)
                    End If
                ElseIf mouseLoc.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                    If mouseLoc.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                        cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, StatusBar.Top - cTile(Index).Height)
                    Else
                        cTile(Index).TileMove(mouseLoc.X, StatusBar.Top - cTile(Index).Height)
                    End If
                Else
                    ' Same right-edge limit as above. Example: pnlGroup.Left 10, Width 500 and a
                    ' tile width of 100 cap Left at 410.
                    If mouseLoc.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                        cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, mouseLoc.Y)
                    Else
                        ' Within all bounds the tile takes the offset cursor position directly.
                        cTile(Index).Location = mouseLoc
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ends a drag. TileEvent is True when an existing tile was dragged and False for a new tile
    ''' from the palette. On an invalid drop the tile is deleted; an existing tile is deleted only
    ''' after the user answers Yes. On a valid drop the tile is snapped, and a new tile also gets
    ''' its part number, image and catalog or options. GlazedBackIndex returns to 100 on every call,
    ''' even when no drag was active.
    ''' </summary>
    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)
        Dim msgr As MsgBoxResult = MsgBoxResult.No
        If Dragging = True Then
            Dragging = False
            If cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.InValid Then
                If TileEvent Then
                    msgr = MsgBox("Are you sure you want to delete this tile?", CType((MsgBoxStyle.Question + MsgBoxStyle.YesNo), MsgBoxStyle), "  Confirm Delete")
                    ' Answering No restores the level and location saved at the last placement and
                    ' snaps the tile back. The back tile found at mouse down is cleared and
                    ' rebuilt for the restored position.
                    If msgr = MsgBoxResult.No Then
                        cTile(Index).Level = cTile(Index).PlacedLevel
                        cTile(Index).PanelLocation = cTile(Index).PlacedLocation
                        Call SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                        If GlazedBackIndex <> 100 Then
                            Call ClearTile(GlazedBackIndex)
                            PlaceGlazeOpenBack(Index)
                        End If
                    Else
                        Call ClearTile(Index)
                    End If
                Else
                    Call ClearTile(Index)
                End If
                ' Runs after either deletion path so that a back tile left without its front is
                ' removed. The capture is then released by setting Captured_Index to 100.
                Call CheckForStrays()
                Captured = False
                Captured_Index = 100
            ElseIf cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.Valid Then
                Call SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                If TileEvent = False Then
                    ' Only new tiles reach this point. The part number is found from the tile's
                    ' index and height string before AssignTilePartnumber and AssignTileImage run.
                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(cTile(Index).TileHeight), "xx")
                    Call AssignTilePartnumber(Index)
                    Call AssignTileImage(Index)
                    ' In catalog view, runcatalog stays True while GetCatalogReader runs, which
                    ' also stops the palette MouseDown handlers from starting a new tile.
                    ' Otherwise IncompleteOptions_Tile is called.
                    If boolCatalogView Then runcatalog = True : GetCatalogReader(Index, cTile(Index).PartNumber, "09", False, False, False) : runcatalog = False Else IncompleteOptions_Tile(Index)
                End If
                ' For tile types that have a back, the back found at mouse down is cleared and a
                ' new one is built at the dropped position.
                If cTile(Index).Type = TSTPAD.TileTypes.Glazed Or cTile(Index).Type = TSTPAD.TileTypes.Open Or cTile(Index).Type = TSTPAD.TileTypes.Architectural_Glazed Then
                    If GlazedBackIndex <> 100 Then Call ClearTile(GlazedBackIndex)
                    PlaceGlazeOpenBack(Index)
                End If

                ShowPropertyWindow(True)
                ShowTileProperties(True, Index)
                CaptureTile(Index)
                ' IntcurrentTile is returned to 100 after the capture, so it no longer points at
                ' the dropped tile.
                IntcurrentTile = 100
                Application.DoEvents()
                typeChanged = True
                Me.Cursor = cCursors.customCursors(1)
            End If
            ' The status icon flags and status text are reset after both valid and invalid drops.
            IconRed = False
            IconGreen = False
            Status_Text_Icon("", My.Resources.Button_Default)

        End If
        GlazedBackIndex = 100
    End Sub
    ''' <summary>
    ''' Tests inside frames 0 through 4 in order and returns the first visible frame whose top,
    ''' offset by panelTop, is at or above the tile's Top. If none match, the Short default 0 is
    ''' returned, the same value as frame 0. Example: panelTop 20, Insidepanel(0).Top 300,
    ''' Insidepanel(1).Top 200; a tile Top of 250 fails the 320 test, passes the 220 test, and
    ''' returns 1.
    ''' </summary>
    Private Function CheckTileStackOnLevel(ByVal index As Integer) As Short
        If cTile(index).Top >= Insidepanel(0).Top + panelTop And Insidepanel(0).Visible = True Then
            Return 0
        ElseIf cTile(index).Top >= Insidepanel(1).Top + panelTop And Insidepanel(1).Visible = True Then
            Return 1
        ElseIf cTile(index).Top >= Insidepanel(2).Top + panelTop And Insidepanel(2).Visible = True Then
            Return 2
        ElseIf cTile(index).Top >= Insidepanel(3).Top + panelTop And Insidepanel(3).Visible = True Then
            Return 3
        ElseIf cTile(index).Top >= Insidepanel(4).Top + panelTop And Insidepanel(4).Visible = True Then
            Return 4
        End If
    End Function
    ''' <summary>
    ''' Takes a free tile slot and makes it a disabled inside copy of the front tile at Index,
    ''' already marked Placed. It copies height, level, caption, glazing, patterns and color, and
    ''' maps the type to its matching _Back type. The copy has an empty part number and Placeable
    ''' None. Nothing happens when no slot is free, which FindAvailableTileIndex reports as 100.
    ''' </summary>
    Private Sub PlaceGlazeOpenBack(ByVal Index As Integer)
        Dim tile_index As Short = FindAvailableTileIndex()

        If tile_index = 100 Then Exit Sub
        With cTile(tile_index)
            .Enabled = False
            .Index = tile_index
            .TileHeight = cTile(Index).TileHeight
            .Level = cTile(Index).Level
            .Placed = True
            .Placeable = DragButtonLib.DragButton.PlacementConstants.None
            .PanelLocation = TSTPAD.PanelLocations.PanelInside
            .Caption = cTile(Index).Caption
            .GlazingStyles = cTile(Index).GlazingStyles
            .Patterns = cTile(Index).Patterns
            .Visible = True
            If cTile(Index).Type = TSTPAD.TileTypes.Glazed Then .Type = TSTPAD.TileTypes.Glazed_Back
            If cTile(Index).Type = TSTPAD.TileTypes.Open Then .Type = TSTPAD.TileTypes.Open_Back
            If cTile(Index).Type = TSTPAD.TileTypes.Architectural_Glazed Then .Type = TSTPAD.TileTypes.Architectural_Glazed_Back
            .PartNumber = ""
            .ButtonColor = cTile(Index).ButtonColor
            ' The copy is snapped to the inside location before CheckForStrays runs, so it can be
            ' matched by Top against its front.
            SnapTileIntoPlace(tile_index, .PanelLocation)
            CheckForStrays()
        End With
    End Sub
    ''' <summary>
    ''' Checks each placed back tile in slots 0 through 14. It searches the other placed tiles for a
    ''' glazed, open or architectural glazed front whose Top differs by less than 2 pixels, and
    ''' clears the back tile when none is found. Example: a back tile at Top 150 matches a front at
    ''' 149, 150 or 151, but not at 152.
    ''' </summary>
    Private Sub CheckForStrays()
        Dim Found_OppositeSide As Boolean
        For current_Index As Integer = 0 To 14
            If cTile(current_Index).Type = TSTPAD.TileTypes.Glazed_Back Or cTile(current_Index).Type = TSTPAD.TileTypes.Open_Back Or cTile(current_Index).Type = TSTPAD.TileTypes.Architectural_Glazed_Back Then
                If cTile(current_Index).Placed Then
                    For compare_Index As Integer = 0 To 14
                        If compare_Index <> current_Index And cTile(compare_Index).Placed Then
                            If cTile(compare_Index).Top > cTile(current_Index).Top - 2 And cTile(compare_Index).Top < cTile(current_Index).Top + 2 Then
                                If cTile(compare_Index).Type = TSTPAD.TileTypes.Glazed Or cTile(compare_Index).Type = TSTPAD.TileTypes.Open Or cTile(compare_Index).Type = TSTPAD.TileTypes.Architectural_Glazed Then
                                    Found_OppositeSide = True
                                    Exit For
                                End If
                            End If
                        End If
                    Next

                    If Found_OppositeSide = False Then
                        ClearTile(current_Index)
                    Else
                        ' Resetting the flag after a match makes the next back tile start its
                        ' search from False.
                        Found_OppositeSide = False
                    End If
                End If

            End If
        Next
    End Sub
    ''' <summary>
    ''' The shared start of a drag for new and existing tiles. It hides the property view, looks up
    ''' the opposite back tile for types that have one, and sets Dragging and the negated grab
    ''' offset that TileMouseMove uses. For a new tile (TileEvent False) it also sets type, index,
    ''' height and visibility. Acoustic, tackable, access door and power tiles also take the status
    ''' bar color and its ACAD color.
    ''' </summary>
    Private Sub TileMouseDown(ByVal Index As Short, ByVal TP As TSTPAD.TileTypes, ByVal TH As TSTPAD.TileHeights, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileEvent As Boolean)
        ShowTileProperties(False, 0)
        ' 100 means no free slot was found, so the drag does not start.
        If Index = 100 Then
            MsgBox("Run out of index.", CType((MsgBoxStyle.Information + MsgBoxStyle.OkOnly), MsgBoxStyle), "ProjectPanel for Selrilia - Transit")
            Dragging = False
            Exit Sub
        End If
        GlazedBackIndex = 100
        ' Remembered so that TileMouseUp can clear this back tile and rebuild it where the front
        ' is dropped.
        If cTile(Index).Type = TSTPAD.TileTypes.Open Or cTile(Index).Type = TSTPAD.TileTypes.Glazed Or cTile(Index).Type = TSTPAD.TileTypes.Architectural_Glazed Then GlazedBackIndex = FindTile_OppositeSide_Index(Index)
        Dragging = True
        ' Stored as negatives so that adding them to the cursor position yields the tile's corner.
        mouseX = 0 - e.X

        mouseY = 0 - e.Y

        With cTile(Index)
            If TileEvent = False Then
                .Type = TP
                .Index = Index
                .TileHeight = TH
                .Visible = True
            End If
            ' Raised above the other controls so the dragged tile stays visible over the frames.
            .BringToFront()
        End With
        If TileEvent = False Then
            If TP = TSTPAD.TileTypes.Acoustic Or TP = TSTPAD.TileTypes.Tackable Or TP = TSTPAD.TileTypes.Access_Door Or TP = TSTPAD.TileTypes.Power Then
                cTile(Index).ButtonColor = picStatusBarColor.BackColor
                cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Palette entry point. It reserves a free slot in IntcurrentTile, stores the style options on
    ''' it, and starts a drag with the height chosen by Index: 0 gives TH_15, 1 gives TH_38 and 2
    ''' gives TH_76. Any other Index value stores the styles but starts no drag.
    ''' </summary>
    Private Sub newTile_MouseDown(ByVal Index As Integer, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileType As TSTPAD.TileTypes, Optional ByVal Astyle As TSTPAD.TileArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None, Optional ByVal GStyle As TSTPAD.TileGlazingStyles = TSTPAD.TileGlazingStyles.None, Optional ByVal Pattern As TSTPAD.TilePatterns = TSTPAD.TilePatterns.None, Optional ByVal FS As TSTPAD.TileFinishStyles = TSTPAD.TileFinishStyles.None, Optional ByVal ADS As TSTPAD.TileAccessDoorFinish = TSTPAD.TileAccessDoorFinish.none, Optional ByVal WhiteBrdOptions As TSTPAD.WhiteBoardOptions = TSTPAD.WhiteBoardOptions.None)
        Me.Cursor = cCursors.customCursors(0)
        IntcurrentTile = FindAvailableTileIndex()
        If IntcurrentTile = 100 Then
            MsgBox("Run out of index.", CType((MsgBoxStyle.Information + MsgBoxStyle.OkOnly), MsgBoxStyle), "ProjectPanel for Selrilia - Transit")
            Exit Sub
        End If
        cTile(IntcurrentTile).Patterns = Pattern
        cTile(IntcurrentTile).ArchitecturalStyles = Astyle
        cTile(IntcurrentTile).GlazingStyles = GStyle
        cTile(IntcurrentTile).FinishStyle = FS
        cTile(IntcurrentTile).AccessDoorFinish = ADS
        cTile(IntcurrentTile).WhiteBoardOption = WhiteBrdOptions
        Select Case Index
            Case 0
                TileMouseDown(IntcurrentTile, TileType, TSTPAD.TileHeights.TH_15, e, False)
            Case 1
                TileMouseDown(IntcurrentTile, TileType, TSTPAD.TileHeights.TH_38, e, False)
            Case 2
                TileMouseDown(IntcurrentTile, TileType, TSTPAD.TileHeights.TH_76, e, False)
        End Select

    End Sub
#Region "TILE EVENT PROCEDURES"
    ''' <summary>
    ''' One handler for all fifteen tile controls. Tiles of type None_PT draw no caption.
    ''' </summary>
    Private Sub cTile_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles _
        Tstpad8.Paint, Tstpad9.Paint, Tstpad10.Paint, Tstpad11.Paint, Tstpad12.Paint, Tstpad13.Paint, Tstpad14.Paint, _
        Tstpad6.Paint, Tstpad7.Paint, Tstpad4.Paint, Tstpad5.Paint, Tstpad2.Paint, Tstpad3.Paint, Tstpad1.Paint, Tstpad0.Paint
        Dim index As Short = CType(sender, TSTPAD).Index
        If cTile(index).Type <> TSTPAD.TileTypes.None_PT Then
            RenderText(e, index)
        End If
    End Sub
    ''' <summary>
    ''' Centers the caption inside the tile. The text is measured with the tile's font but drawn
    ''' with the form's font. Example: a 100 by 38 tile with text measuring 40 by 14 draws in a
    ''' rectangle at (30, 12).
    ''' </summary>
    Private Sub RenderText(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal index As Integer)
        Dim drawText As String = cTile(index).Caption
        Dim drawFont As Font = Me.Font
        Dim size As New SizeF
        Dim W_font As Integer
        Dim H_font As Integer
        Dim drawFormat As System.Windows.Forms.TextFormatFlags
        Dim brushForeColor As Color
        size = e.Graphics.MeasureString(drawText, cTile(index).Font)
        W_font = CInt(size.Width)
        H_font = CInt(size.Height)
        drawFormat = System.Windows.Forms.TextFormatFlags.Default
        brushForeColor = System.Drawing.SystemColors.ControlText
        TextRenderer.DrawText(e.Graphics, drawText, drawFont, _
        New Rectangle(((cTile(index).Width - W_font) / 2), _
        (cTile(index).Height - H_font) / 2, W_font, H_font), brushForeColor, drawFormat)
    End Sub
    ''' <summary>
    ''' Sets IntcurrentTile for any button. A left click without Ctrl starts dragging the existing
    ''' tile. Any other button, or Ctrl held, stops dragging and shows the tile color menu only when
    ''' the tile's Tag is "Fabric".
    ''' </summary>
    Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Tstpad8.MouseDown, Tstpad9.MouseDown, Tstpad10.MouseDown, Tstpad11.MouseDown, Tstpad12.MouseDown, Tstpad13.MouseDown, Tstpad14.MouseDown, _
        Tstpad6.MouseDown, Tstpad7.MouseDown, Tstpad4.MouseDown, Tstpad5.MouseDown, Tstpad2.MouseDown, Tstpad3.MouseDown, Tstpad1.MouseDown, Tstpad0.MouseDown

        Dim index As Short = CType(sender, TSTPAD).Index
        IntcurrentTile = index
        If e.Button = Windows.Forms.MouseButtons.Left And CtrL_Down = False Then
            Me.Cursor = cCursors.customCursors(0)
            TileMouseDown(index, cTile(index).Type, cTile(index).TileHeight, e, True)
        Else
            Dragging = False
            Dim buttontag As String = cTile(index).Tag.ToString
            If buttontag = "Fabric" Then mnuTileColor.Visible = True Else mnuTileColor.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Clears the tile's tooltip and restores the default cursor when the mouse leaves a tile.
    ''' </summary>
    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Tstpad8.MouseLeave, Tstpad9.MouseLeave, Tstpad10.MouseLeave, Tstpad11.MouseLeave, Tstpad12.MouseLeave, Tstpad13.MouseLeave, Tstpad14.MouseLeave, _
        Tstpad6.MouseLeave, Tstpad7.MouseLeave, Tstpad4.MouseLeave, Tstpad5.MouseLeave, Tstpad2.MouseLeave, Tstpad3.MouseLeave, Tstpad1.MouseLeave, Tstpad0.MouseLeave
        SetToolTips(sender, "", "", ToolTipIcon.None)
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Moves the tile only while a drag is active, the left button is held and Ctrl is up.
    ''' Otherwise it shows the hover cursor and a right-click hint, or the InsertStatus cursor while
    ''' Ctrl is held.
    ''' </summary>
    Private Sub cTile_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Tstpad8.MouseMove, Tstpad9.MouseMove, Tstpad10.MouseMove, Tstpad11.MouseMove, Tstpad12.MouseMove, Tstpad13.MouseMove, Tstpad14.MouseMove, _
        Tstpad6.MouseMove, Tstpad7.MouseMove, Tstpad4.MouseMove, Tstpad5.MouseMove, Tstpad2.MouseMove, Tstpad3.MouseMove, Tstpad1.MouseMove, Tstpad0.MouseMove
        Dim index As Integer = CType(sender, TSTPAD).Index
        If Dragging = True And e.Button = Windows.Forms.MouseButtons.Left And CtrL_Down = False Then
            TileMouseMove(index)
        Else
            If CtrL_Down = False Then
                Me.Cursor = cCursors.customCursors(1)
                Status_Text_Icon("Right click for Options", Nothing)
            Else
                Me.Cursor = InsertStatus(False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Finishes a drag of an existing tile, passing TileEvent True so that an invalid drop asks
    ''' before deleting.
    ''' </summary>
    Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        Tstpad8.MouseUp, Tstpad9.MouseUp, Tstpad10.MouseUp, Tstpad11.MouseUp, Tstpad12.MouseUp, Tstpad13.MouseUp, Tstpad14.MouseUp, _
        Tstpad6.MouseUp, Tstpad7.MouseUp, Tstpad4.MouseUp, Tstpad5.MouseUp, Tstpad2.MouseUp, Tstpad3.MouseUp, Tstpad1.MouseUp, Tstpad0.MouseUp
        Dim index As Short = CType(sender, TSTPAD).Index
        If Dragging = True And CtrL_Down = False Then
            TileMouseUp(index, True)
            Dragging = False
            Me.Cursor = cCursors.customCursors(1)
        End If

    End Sub
#End Region

#Region "EXTERIAL PANELS/LABELS EVENT PROCEDURES"
    ''' <summary>
    ''' Each palette handler passes the picture box Tag as the height selector for
    ''' newTile_MouseDown. The runcatalog check stops a new tile from starting while the catalog
    ''' reader is running.
    ''' </summary>
    Private Sub Ex_Tackable_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Tackable)
        End If
    End Sub
    Private Sub Ex_Acoustic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic4.MouseDown, Ex_Acoustic1.MouseDown, Ex_Acoustic0.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Acoustic)
        End If
    End Sub
    Private Sub Ex_Flintwoo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_wood6.MouseDown, Ex_wood5.MouseDown, Ex_wood4.MouseDown, Ex_wood3.MouseDown, Ex_wood2.MouseDown, Ex_wood1.MouseDown, Ex_wood0.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.Wood)
        End If
    End Sub
    Private Sub Ex_Baseboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Baseboard3.MouseDown, Ex_Baseboard2.MouseDown, Ex_Baseboard1.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' The character at position 12 of the control name is the digit after "Ex_Baseboard".
            ' It picks the finish: 1 gives L, 2 gives M and 3 gives V. For example,
            ' "Ex_Baseboard2" yields finish M.
            Select Case CInt(CType(sender, PictureBox).Name.Substring(12, 1))
                Case 1
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.BaseBoard, , , , TSTPAD.TileFinishStyles.L, TSTPAD.TileAccessDoorFinish.none, TSTPAD.WhiteBoardOptions.None)
                Case 2
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.BaseBoard, , , , TSTPAD.TileFinishStyles.M, TSTPAD.TileAccessDoorFinish.none, TSTPAD.WhiteBoardOptions.None)
                Case 3
                    newTile_MouseDown(CType(sender, PictureBox).Tag, e, TSTPAD.TileTypes.BaseBoard, , , , TSTPAD.TileFinishStyles.V, TSTPAD.TileAccessDoorFinish.none, TSTPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
#End Region
End Class
