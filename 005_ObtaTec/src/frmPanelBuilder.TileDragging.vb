' Lets the user drag tiles onto the panel layout and drop them in place. TileMouseDown must run
' first. It sets Dragging, stores the negated grab offset in mouseX/mouseY, and looks up any
' glazed back tile into GlazedBackIndex. TileMouseMove then moves the tile inside the area bounded
' by pnlGroup and the status bar, and marks whether its current spot fits an inside or outside
' panel. TileMouseUp reads that mark. It then either deletes the tile or restores it from its
' saved placement, or it snaps the tile to its level row and fills in part number, catalog data
' and any glazed back tile. Throughout, the value 100 means "no tile".
Imports System.Math
Imports System.Drawing
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing unless TileMouseDown has set Dragging. It first decides placeability from the
    ''' tile's bounds before this move, then moves the tile. So the mark reflects where the tile was
    ''' on the previous event.
    ''' </summary>
    Private Sub TileMouseMove(ByVal Index As Integer)
        If Dragging Then
            If Index = 100 Then
                Exit Sub 'Being used to stop errors from occurring when ran out of elements.
            End If
            Dim pnt As Point = Nothing
            ' mouseX and mouseY hold the negated grab point, so the tile keeps its offset from the
            ' cursor, shifted by 2 pixels. Example: grabbed at (10,5) inside the tile with the
            ' cursor at client (200,150), pnt becomes (192,147).
            pnt = Me.PointToClient(MousePosition)
            pnt.Offset(mouseX + 2, mouseY + 2)
            Dim xTile, yTile As Integer
            ' Right and bottom edges of the tile in form coordinates.
            xTile = cTile(Index).Left + cTile(Index).Width
            yTile = cTile(Index).Top + cTile(Index).Height
            Dim xPanel, yPanel, xTile2 As Integer
            ' When panel 0 has no type, the right and bottom limits come from panel 1's outlines
            ' instead. panelLeft and panelTop convert panel coordinates to form coordinates.
            If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None Then
                xPanel = Outsidepanel(1).Left + Outsidepanel(1).Width + panelLeft
                yPanel = Outsidepanel(1).Top + Outsidepanel(1).Height + panelTop
                xTile2 = Insidepanel(1).Left + Insidepanel(1).Width + panelLeft
            Else
                xPanel = Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft
                yPanel = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop
                xTile2 = Insidepanel(0).Left + Insidepanel(0).Width + panelLeft
            End If
            ' Inside-panel checks below reuse the same bottom limit as the outside checks.
            Dim yPanel2 As Integer
            yPanel2 = yPanel
            ' Every branch shares one right/bottom limit and differs only in the left/top edge of
            ' panel i. The first match wins, so panel 0 outside is tried first and inside panels
            ' only after all outside ones fail. There is 3 px slack on the left, right and bottom
            ' but none on top. Example: Outsidepanel(0).Left = 20 and panelLeft = 100 require a
            ' tile Left above 117.
            If xTile < xPanel + 3 And yTile < yPanel + 3 And cTile(Index).Left > Outsidepanel(0).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(0).Top + panelTop And Outsidepanel(0).Visible Then
                If CheckIf_OK_ToPlaceTile(Index, GaldaLinPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK
                Else
                    CanNotPlace(Index)
                End If

            ElseIf xTile < xPanel + 3 And yTile < yPanel + 3 And cTile(Index).Left > Outsidepanel(1).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(1).Top + panelTop And Outsidepanel(1).Visible Then
                ' A panel slot whose type is Over_Panel refuses tiles even when the geometry fits.
                If cPanel(1).Type <> cGaldaLinPanel.PanelTypes.Over_Panel Then
                    If CheckIf_OK_ToPlaceTile(Index, GaldaLinPAD.PanelLocations.PanelOutside) Then
                        cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK
                    Else
                        CanNotPlace(Index)
                    End If
                Else
                    CanNotPlace(Index)
                End If
            ElseIf xTile < xPanel + 3 And yTile < yPanel + 3 And cTile(Index).Left > Outsidepanel(2).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(2).Top + panelTop And Outsidepanel(2).Visible Then
                If cPanel(2).Type <> cGaldaLinPanel.PanelTypes.Over_Panel Then
                    If CheckIf_OK_ToPlaceTile(Index, GaldaLinPAD.PanelLocations.PanelOutside) Then
                        cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK
                    Else
                        CanNotPlace(Index)
                    End If
                Else
                    CanNotPlace(Index)
                End If
            ElseIf xTile < xPanel + 3 And yTile < yPanel + 3 And cTile(Index).Left > Outsidepanel(3).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(3).Top + panelTop And Outsidepanel(3).Visible Then
                If cPanel(3).Type <> cGaldaLinPanel.PanelTypes.Over_Panel Then
                    If CheckIf_OK_ToPlaceTile(Index, GaldaLinPAD.PanelLocations.PanelOutside) Then
                        cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK
                    Else
                        CanNotPlace(Index)
                    End If
                Else
                    CanNotPlace(Index)
                End If
            ElseIf xTile < xPanel + 3 And yTile < yPanel + 3 And cTile(Index).Left > Outsidepanel(4).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(4).Top + panelTop And Outsidepanel(4).Visible Then
                If cPanel(4).Type <> cGaldaLinPanel.PanelTypes.Over_Panel Then
                    If CheckIf_OK_ToPlaceTile(Index, GaldaLinPAD.PanelLocations.PanelOutside) Then
                        cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK
                    Else
                        CanNotPlace(Index)
                    End If
                Else
                    CanNotPlace(Index)
                End If
            ElseIf xTile < xTile2 + 3 And yTile < yPanel2 + 3 And cTile(Index).Left > Insidepanel(0).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(0).Top + panelTop And Insidepanel(0).Visible Then
                If CheckIf_OK_ToPlaceTile(Index, GaldaLinPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf xTile < xTile2 + 3 And yTile < yPanel2 + 3 And cTile(Index).Left > Insidepanel(1).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(1).Top + panelTop And Insidepanel(1).Visible Then
                If cPanel(1).Type <> cGaldaLinPanel.PanelTypes.Over_Panel Then
                    If CheckIf_OK_ToPlaceTile(Index, GaldaLinPAD.PanelLocations.PanelInside) Then
                        cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK
                    Else
                        CanNotPlace(Index)
                    End If
                Else
                    CanNotPlace(Index)
                End If
            ElseIf xTile < xTile2 + 3 And yTile < yPanel2 + 3 And cTile(Index).Left > Insidepanel(2).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(2).Top + panelTop And Insidepanel(2).Visible Then
                If cPanel(2).Type <> cGaldaLinPanel.PanelTypes.Over_Panel Then
                    If CheckIf_OK_ToPlaceTile(Index, GaldaLinPAD.PanelLocations.PanelInside) Then
                        cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK
                    Else
                        CanNotPlace(Index)
                    End If
                Else
                    CanNotPlace(Index)
                End If
            ElseIf xTile < xTile2 + 3 And yTile < yPanel2 + 3 And cTile(Index).Left > Insidepanel(3).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(3).Top + panelTop And Insidepanel(3).Visible Then
                If cPanel(3).Type <> cGaldaLinPanel.PanelTypes.Over_Panel Then
                    If CheckIf_OK_ToPlaceTile(Index, GaldaLinPAD.PanelLocations.PanelInside) Then
                        cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK
                    Else
                        CanNotPlace(Index)
                    End If
                Else
                    CanNotPlace(Index)
                End If
            ElseIf xTile < xTile2 + 3 And yTile < yPanel2 + 3 And cTile(Index).Left > Insidepanel(4).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(4).Top + panelTop And Insidepanel(4).Visible Then
                If cPanel(4).Type <> cGaldaLinPanel.PanelTypes.Over_Panel Then
                    If CheckIf_OK_ToPlaceTile(Index, GaldaLinPAD.PanelLocations.PanelInside) Then
                        cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK
                    Else
                        CanNotPlace(Index)
                    End If
                Else
                    CanNotPlace(Index)
                End If
            Else
                ' Tiles outside every visible panel box are handed to CanNotPlace.
                CanNotPlace(Index)
            End If

            ' The clamps below keep the tile between pnlGroup's left edge, pnlGroup's top edge,
            ' pnlGroup's right edge minus the tile width, and the status bar top minus the tile
            ' height. Each test uses either the cursor point or the tile's current spot. Each
            ' block exits after one move, so only one clamp runs per event. Example: pnlGroup.Left
            ' 0, Width 800 and tile width 60 allow a Left of at most 740.
            If pnt.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                If pnt.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                    cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                ElseIf pnt.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                    cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - cTile(Index).Height)
                Else
                    cTile(Index).TileMove(pnlGroup.Left, pnt.Y)
                End If
                Exit Sub
            End If

            If pnt.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                If pnt.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                    cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                ElseIf pnt.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                    cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, pnlGroup.Top)
                Else
                    cTile(Index).TileMove(pnt.X, pnlGroup.Top)
                End If
                Exit Sub
            End If
            If pnt.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                If pnt.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                    cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, StatusBar.Top - cTile(Index).Height)
                Else
                    cTile(Index).TileMove(pnt.X, StatusBar.Top - cTile(Index).Height)
                End If
                Exit Sub
            End If
            If pnt.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, pnt.Y)
            Else
                ' Fully inside the bounds, so the tile follows the cursor directly.
                cTile(Index).Location = pnt
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the tile's row from its Level (1 to 7 map to Tile_Level1 to Tile_Level7) and its column
    ''' from the inside or outside left edge. It then records the placement snapshot that
    ''' TileMouseUp restores when a delete is cancelled. Level 0 exits before anything is recorded.
    ''' Other levels still get recorded without being moved.
    ''' </summary>
    Public Sub SnapTileIntoPlace(ByVal Index As Integer, ByVal TileLocation As GaldaLinPAD.PanelLocations)

        With cTile(Index)
            If TileLocation = GaldaLinPAD.PanelLocations.PanelInside Then
                Select Case .Level
                    Case 0
                        Exit Sub
                    Case 1
                        .Left = insidePanelLeft
                        .Top = Tile_Level1
                    Case 2
                        .Left = insidePanelLeft
                        .Top = Tile_Level2
                    Case 3
                        .Left = insidePanelLeft
                        .Top = Tile_Level3
                    Case 4
                        .Left = insidePanelLeft
                        .Top = Tile_Level4
                    Case 5
                        .Left = insidePanelLeft
                        .Top = Tile_Level5
                    Case 6
                        .Left = insidePanelLeft
                        .Top = Tile_Level6
                    Case 7
                        .Left = insidePanelLeft
                        .Top = Tile_Level7
                End Select
            ElseIf TileLocation = GaldaLinPAD.PanelLocations.PanelOutside Then
                Select Case .Level
                    Case 0
                        Exit Sub
                    Case 1
                        .Left = outsidePanelLeft
                        .Top = Tile_Level1
                    Case 2
                        .Left = outsidePanelLeft
                        .Top = Tile_Level2
                    Case 3
                        .Left = outsidePanelLeft
                        .Top = Tile_Level3
                    Case 4
                        .Left = outsidePanelLeft
                        .Top = Tile_Level4
                    Case 5
                        .Left = outsidePanelLeft
                        .Top = Tile_Level5
                    Case 6
                        .Left = outsidePanelLeft
                        .Top = Tile_Level6
                    Case 7
                        .Left = outsidePanelLeft
                        .Top = Tile_Level7
                End Select
            End If

            ' The Placed* fields keep this position as the fallback for a later failed drag.
            .Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_NONE
            .Placed = True
            .Place_Type = .Type
            .PlacedLeft = .Left
            .PlacedTop = .Top
            .PlacedLevel = .Level
            .PlacedLocation = .PanelLocation
            .PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(.TileHeight), "xx")
            ' Level 1 gives a VeritcalPosition of 0, so the vertical position is zero-based.
            .VeritcalPosition = .Level - 1
            .ACADColor = cColor.FindACAD_Color(.ButtonColor)
            ' Computed from the Top just assigned, so it must follow the position change.
            .StackOnLevel = CheckTileStackOnLevel(Index)
            .Visible = True
            .BringToFront()
        End With
        ' Runs after the With block so that these helpers see the tile's finished placement
        ' fields.
        AssignTilePartnumber(Index)
        AssignTileImage(Index)
        With StatusBar
            ' Clears the hint text shown while dragging.
            .Items(1).Text = ""
            .Items(2).Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Finishes a drag started by TileMouseDown. When TileEvent is set, the tile was not given a
    ''' new type or height at mouse down, so it is treated as an already placed tile. For such a
    ''' tile a failed drop asks before deleting, and part-number lookup is skipped.
    ''' </summary>
    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)
        Dim intMessage As MsgBoxResult = MsgBoxResult.No
        If Dragging Then
            ' Cleared first so later move events stop moving the tile.
            Dragging = False
            ' On a failed drop, a new tile is always cleared. An existing tile is cleared only
            ' after the user confirms.
            If cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_ERROR Then
                If TileEvent Then
                    intMessage = MsgBox("Are you sure you want to delete this tile?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "  Confirm Delete")
                    If intMessage = MsgBoxResult.No Then
                        ' Answering No puts the tile back from the snapshot that SnapTileIntoPlace
                        ' saved.
                        cTile(Index).Level = cTile(Index).PlacedLevel
                        cTile(Index).PanelLocation = cTile(Index).PlacedLocation
                        SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                        ' GlazedBackIndex was set at mouse down for glazed types. The old back
                        ' tile is replaced with a fresh one matching the restored tile.
                        If Not GlazedBackIndex = 100 Then
                            ClearTile(GlazedBackIndex)
                            PlaceGlazeOpenBack(Index)
                        End If
                    Else
                        ClearTile(Index)
                    End If
                Else
                    ClearTile(Index)
                End If
                CheckForStrays()
                Captured = False
                ' 100 marks that no tile is captured.
                Captured_Index = 100
            ElseIf cTile(Index).Placeable = DragButtonLib.DragButton.PlacementConstants.PLACEMENT_OK Then
                SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                If cTile(Index).Type = GaldaLinPAD.TileTypes.Special Then
                    ' A new Special tile asks for a name through frmInput unless UseSpecialName is
                    ' set. Otherwise the name is the part number minus its last 4 characters; for
                    ' example, a 12-character part number gives its first 8. An empty name
                    ' discards the tile.
                    If Not TileEvent And Not UseSpecialName Then
                        frmInput.ShowDialog()
                    Else
                        SpecialTileName = cTile(Index).PartNumber.Substring(0, cTile(Index).PartNumber.Length - 4)
                    End If
                    If SpecialTileName = "" Then
                        ClearTile(Index)
                        Exit Sub
                    End If
                End If
                If Not TileEvent Then
                    ' Only new tiles get their part number recomputed here; existing tiles keep
                    ' theirs.
                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(cTile(Index).TileHeight), "xx")
                    If boolCatalogView Then
                        ' runcatalog is raised only for the duration of the catalog read.
                        runcatalog = True
                        mReadCatalog.GetCatalogReader(Index, (cTile(Index).PartNumber), "90", False, False, False)
                        runcatalog = False
                        ' Door tiles with catalog options get their finish style re-derived from
                        ' the first option text, then redrawn.
                        If cTile(Index).TileON_Counter > 0 Then
                            If cTile(Index).Type = GaldaLinPAD.TileTypes.Access_Door Or cTile(Index).Type = GaldaLinPAD.TileTypes.Split_Access_Door Then
                                cTile(Index).FinishStyle = TileFinishStyle(Index)
                                cTile(Index).Refresh()
                            End If
                        End If
                    Else
                        IncompleteOptions_Tile(Index)
                    End If
                    AssignTilePartnumber(Index)
                    AssignTileImage(Index)
                End If

                ' Glazed and pass-through tiles need a matching back tile on the inside. Any
                ' existing opposite-side back tile is cleared first so only one remains.
                If (cTile(Index).Type = GaldaLinPAD.TileTypes.Pass_Through Or cTile(Index).Type = GaldaLinPAD.TileTypes.Architectural_Glazed Or cTile(Index).Type = GaldaLinPAD.TileTypes.Glazed_Centered Or cTile(Index).Type = GaldaLinPAD.TileTypes.Glazed_Double) Then
                    If Not GlazedBackIndex = 100 Then ClearTile(GlazedBackIndex)
                    PlaceGlazeOpenBack(Index)
                End If

                UpdateElementProperty(Index)

                CaptureTile(Index)

                ' 100 marks that no tile is current. DoEvents lets the form repaint before
                ' typeChanged is raised.
                intcurrentTile = 100
                System.Windows.Forms.Application.DoEvents()
                typeChanged = True
            End If
            ' The status icon resets after every drag, whether or not the tile was placed.
            IconRed = False
            IconGreen = False
            Status_Text_Icon("", My.Resources.Button_Default)
        End If
        ' Reset on every call, even when no drag was active, so a stale back-tile index never
        ' carries into the next drag.
        GlazedBackIndex = 100
    End Sub

    ''' <summary>
    ''' Returns the number of the first visible inside panel, checked from 0 up, whose top in form
    ''' coordinates is at or above the tile's Top. Example: tile Top 300, panelTop 50 and
    ''' Insidepanel(0).Top 100 give 300 &gt;= 150, so 0. With no match the function ends without
    ''' Return and yields Short's default, 0.
    ''' </summary>
    Private Function CheckTileStackOnLevel(ByVal Index As Integer) As Short
        If cTile(Index).Top >= Insidepanel(0).Top + panelTop And Insidepanel(0).Visible Then Return 0
        If cTile(Index).Top >= Insidepanel(1).Top + panelTop And Insidepanel(1).Visible Then Return 1
        If cTile(Index).Top >= Insidepanel(2).Top + panelTop And Insidepanel(2).Visible Then Return 2
        If cTile(Index).Top >= Insidepanel(3).Top + panelTop And Insidepanel(3).Visible Then Return 3
        If cTile(Index).Top >= Insidepanel(4).Top + panelTop And Insidepanel(4).Visible Then Return 4
    End Function

    ''' <summary>
    ''' Creates the disabled back tile for a glazed or pass-through tile in the next free slot; 100
    ''' means no slot is free. The back tile copies height, level, caption, glazing, patterns,
    ''' vertical position and colour. It always sits on the inside. Its type is the matching _Back
    ''' variant.
    ''' </summary>
    Private Sub PlaceGlazeOpenBack(Index As Integer)
        Dim openIndex As Short = FindAvailableTileIndex()
        If openIndex = 100 Then
            MsgBox("Ran out of Elements.", MsgBoxStyle.Information, "Place Element")
            Exit Sub
        End If

        With cTile(openIndex)
            .Enabled = False
            .Index = openIndex
            .TileHeight = cTile(Index).TileHeight
            .Level = cTile(Index).Level
            .PanelLocation = GaldaLinPAD.PanelLocations.PanelInside
            .Caption = cTile(Index).Caption
            .GlazingStyles = cTile(Index).GlazingStyles
            .Patterns = cTile(Index).Patterns
            .VeritcalPosition = cTile(Index).VeritcalPosition

            If cTile(Index).Type = GaldaLinPAD.TileTypes.Glazed_Centered Then
                .Type = GaldaLinPAD.TileTypes.Glazed_Centered_Back
            ElseIf cTile(Index).Type = GaldaLinPAD.TileTypes.Glazed_Double Then
                .Type = GaldaLinPAD.TileTypes.Glazed_Double_Back
            ElseIf cTile(Index).Type = GaldaLinPAD.TileTypes.Pass_Through Then
                .Type = GaldaLinPAD.TileTypes.Pass_Through_Back
            ElseIf cTile(Index).Type = GaldaLinPAD.TileTypes.Architectural_Glazed Then
                .Type = GaldaLinPAD.TileTypes.Architectural_Glazed_Back
            End If

            ' The part number is blanked before snapping, because SnapTileIntoPlace fills it in
            ' again from FindPartNumber_Tile.
            .PartNumber = ""
            .ButtonColor = cTile(Index).ButtonColor
            SnapTileIntoPlace(openIndex, .PanelLocation)
        End With
        ' Runs after the back tile is snapped, so it sees the new tile in place.
        CheckForStrays()
    End Sub

    ''' <summary>
    ''' Door tiles get finish W when the first catalog option text contains "EuroVen", and F
    ''' otherwise. Other types fall through to the enum's default value.
    ''' </summary>
    Private Function TileFinishStyle(ByVal Index As Integer) As GaldaLinPAD.TileFinishStyles
        If cTile(Index).Type = GaldaLinPAD.TileTypes.Access_Door Or cTile(Index).Type = GaldaLinPAD.TileTypes.Split_Access_Door Then
            If InStr(cTile(Index).sifData.ONs(1, 1), "EuroVen") > 0 Then
                Return GaldaLinPAD.TileFinishStyles.W
            Else
                Return GaldaLinPAD.TileFinishStyles.F
            End If
        End If
    End Function

    ''' <summary>
    ''' Starts a drag. It records the grab offset and, for new tiles (TileEvent not set), gives the
    ''' slot its type, index and height. It also picks the starting colour. UpdateElementProperty
    ''' runs before the sentinel check, so it also sees index 100.
    ''' </summary>
    Private Sub TileMouseDown(ByVal Index As Short, ByVal TP As GaldaLinPAD.TileTypes, ByVal TH As GaldaLinPAD.TileHeights, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileEvent As Boolean)
        UpdateElementProperty(Index)

        If Index = 100 Then
            MsgBox("Ran out of Elements.", MsgBoxStyle.Information, "Place Element")
            Dragging = False
            Exit Sub 'Being used to stop errors from occurring when ran out of elements.
        End If
        ' For glazed types, the opposite-side back tile is found now so TileMouseUp can replace or
        ' restore it. For other types it stays 100.
        GlazedBackIndex = 100
        If cTile(Index).Type = GaldaLinPAD.TileTypes.Architectural_Glazed Or cTile(Index).Type = GaldaLinPAD.TileTypes.Pass_Through Or cTile(Index).Type = GaldaLinPAD.TileTypes.Glazed_Centered Or cTile(Index).Type = GaldaLinPAD.TileTypes.Glazed_Double Then
            GlazedBackIndex = FindTile_OppositeSide_Index(Index)
        End If
        Dragging = True
        ' Stored negated so TileMouseMove can add them to the cursor point to get the tile's
        ' top-left corner.
        mouseX = -e.X
        mouseY = -e.Y
        With cTile(Index)
            If Not TileEvent Then
                .Type = TP
                .Index = Index
                .TileHeight = TH
                .Visible = True
            End If
            .BringToFront()
        End With

        If Not TileEvent Then
            ' These panel-style tile types take the colour currently shown in picStatusBarColor.
            If TP = GaldaLinPAD.TileTypes.Acoustic Or TP = GaldaLinPAD.TileTypes.Access_Cover Or TP = GaldaLinPAD.TileTypes.Tackable Or TP = GaldaLinPAD.TileTypes.Tackable_Square Or
            TP = GaldaLinPAD.TileTypes.Acoustic_Base Or TP = GaldaLinPAD.TileTypes.Acoustic_Square Or TP = GaldaLinPAD.TileTypes.Acoustic_Base_Square Or TP = GaldaLinPAD.TileTypes.Power Or
            TP = GaldaLinPAD.TileTypes.Power_Square Or TP = GaldaLinPAD.TileTypes.Communications_Square Or TP = GaldaLinPAD.TileTypes.Communications Then

                cTile(Index).ButtonColor = picStatusBarColor.BackColor
                cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)

            ElseIf TP = GaldaLinPAD.TileTypes.Access_Door Or TP = GaldaLinPAD.TileTypes.Split_Access_Door Then

                ' Doors use the wood colour when their finish style is W, and otherwise the
                ' current status bar colour. Other tile types keep their existing colour.
                If cTile(Index).FinishStyle = GaldaLinPAD.TileFinishStyles.W Then
                    cTile(Index).ButtonColor = cColor.tileColorWood
                    cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
                Else
                    cTile(Index).ButtonColor = picStatusBarColor.BackColor
                    cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
                End If
            End If
        End If

    End Sub
End Class
