' Places tiles on the panel builder form and keeps their pictures and captions in line with the
' display options. While a tile is dragged, CheckIf_OK_ToPlaceTile runs a chain of checks: panel
' visibility, CheckTilePlacement, the open and glazed rules, and overlap. On failure it calls
' PlaceResultFalse; on success it records the tile's side and level and turns the status icon
' green. SnapTileIntoPlace then moves the tile to the fixed column for its side and the row for
' its level, and records the placed state. Tiles are indexed 0 to 14 and panels 0 to 4, and the
' boolViewImgOnTile, boolViewPartNumber, IconRed and IconGreen flags are state shared with the
' rest of the form.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sets the picture of one tile from its type and, for some types, its style, pattern, finish,
    ''' door style or height.
    ''' </summary>
    Private Sub AssignTileImage(ByVal Index As Integer)

        With cTile(Index)

            ' A tile that is not placed is skipped entirely, so its picture is left as it was.
            If cTile(Index).Placed = True Then


                If boolViewImgOnTile = True Then

                    ' A type, or a style and pattern combination, that no branch below matches
                    ' leaves the current picture in place.
                    Select Case cTile(Index).Type
                        Case TSTPAD.TileTypes.Perforated
                            .Picture = My.Resources.Perforated15
                        Case TSTPAD.TileTypes.Architectural
                            ' Only styles E and P, each with the SquareCollective or SquareSolo
                            ' pattern, get an architectural picture.
                            If cTile(Index).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.E Then
                                If cTile(Index).Patterns = TSTPAD.TilePatterns.SquareCollective Then
                                    .Picture = My.Resources.Architectural_Square_E30
                                ElseIf cTile(Index).Patterns = TSTPAD.TilePatterns.SquareSolo Then
                                    .Picture = My.Resources.Architectural_Square_Solo_Emb30
                                End If
                            ElseIf cTile(Index).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.P Then
                                If cTile(Index).Patterns = TSTPAD.TilePatterns.SquareCollective Then
                                    .Picture = My.Resources.Architectural_Square30
                                ElseIf cTile(Index).Patterns = TSTPAD.TilePatterns.SquareSolo Then
                                    .Picture = My.Resources.Architectural_Square_Solo_30
                                End If
                            End If
                        Case TSTPAD.TileTypes.Laminate
                            .Picture = My.Resources.Laminate

                        Case TSTPAD.TileTypes.BaseBoard
                            If .FinishStyle = TSTPAD.TileFinishStyles.V Then
                                .Picture = My.Resources.wood
                            ElseIf .FinishStyle = TSTPAD.TileFinishStyles.L Then
                                .Picture = My.Resources.Laminate
                            ElseIf .FinishStyle = TSTPAD.TileFinishStyles.M Then
                                .Picture = My.Resources.Baseboard_Mica6
                            End If
                        ' Front and back glazed architectural tiles share pictures. TH_76 picks
                        ' one variant and every other height picks the other; for example, a
                        ' Louvered tile at TH_76 gets Glazed_Louvered30, and at any other height
                        ' it gets Glazed_Louvered15.
                        Case TSTPAD.TileTypes.Architectural_Glazed, TSTPAD.TileTypes.Architectural_Glazed_Back
                            Select Case .Patterns
                                Case TSTPAD.TilePatterns.Louvered
                                    If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                        .Picture = My.Resources.Glazed_Louvered30
                                    Else
                                        .Picture = My.Resources.Glazed_Louvered15
                                    End If
                                Case TSTPAD.TilePatterns.SquareCollective
                                    If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                        .Picture = My.Resources.Glazed_Square_coll30
                                    Else
                                        .Picture = My.Resources.Glazed_Square_colll15
                                    End If
                                Case TSTPAD.TilePatterns.SquarePortal

                                    If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                        .Picture = My.Resources.Glazed_Square_Portal30
                                    Else
                                        .Picture = My.Resources.Glazed_Square_Portal15
                                    End If
                                Case TSTPAD.TilePatterns.SquareSolo
                                    If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                        .Picture = My.Resources.Glazed_Square_solo
                                    Else
                                        .Picture = My.Resources.Glazed_Square_solo15
                                    End If
                            End Select
                        Case TSTPAD.TileTypes.Access_Door
                            If .AccessDoorStyle = TSTPAD.TileAccessDoorStyles.D Then
                                .Picture = My.Resources.AccessDoubleDoor
                            Else
                                .Picture = My.Resources.Accessdoor
                            End If
                        Case TSTPAD.TileTypes.Acoustic
                            cTile(Index).Picture = My.Resources.Fabric
                        Case TSTPAD.TileTypes.Tackable
                            cTile(Index).Picture = My.Resources.Tackable
                        Case TSTPAD.TileTypes.Accessory
                            cTile(Index).Picture = My.Resources.accessory
                        Case TSTPAD.TileTypes.Glazed, TSTPAD.TileTypes.Glazed_Back

                            If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                cTile(Index).Picture = My.Resources.Glazed30
                            Else
                                cTile(Index).Picture = My.Resources.Glazed
                            End If
                        Case TSTPAD.TileTypes.Open, TSTPAD.TileTypes.Open_Back
                            If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                cTile(Index).Picture = My.Resources.Open30
                            Else
                                cTile(Index).Picture = My.Resources.Open15
                            End If
                        Case TSTPAD.TileTypes.Whiteboard
                            cTile(Index).Picture = My.Resources.Whiteboard
                        Case TSTPAD.TileTypes.Wood
                            cTile(Index).Picture = My.Resources.wood
                        Case TSTPAD.TileTypes.Painted
                            cTile(Index).Picture = My.Resources.Painted
                    End Select
                Else
                    ' With tile images switched off, the picture is cleared, but only for placed
                    ' tiles.
                    cTile(Index).Picture = Nothing
                End If

            End If
        End With
    End Sub

    Private Sub AssignAllTileImage()
        Dim I As Integer
        ' Walks all 15 tile slots; AssignTileImage itself ignores the ones that are not placed.
        For I = 0 To 14
            AssignTileImage(I)
        Next
    End Sub
    ''' <summary>
    ''' The panel label shows the part number or, when part numbers are hidden, the name of the
    ''' panel's type enum value.
    ''' </summary>
    Private Sub AssignPanelPartnumber(ByVal I As Integer)
        If boolViewPartNumber = True Then
            lblpanelout(I).Text = cPanel(I).PartNumber
        Else

            lblpanelout(I).Text = cPanel(I).Type.ToString
        End If
    End Sub
    Private Sub AssignTilePartnumber(ByVal I As Integer)

        ' The caption changes only for placed tiles, and Refresh repaints the tile so the new text
        ' shows at once.
        If cTile(I).Placed = True Then
            If boolViewPartNumber = True Then
                cTile(I).Caption = cTile(I).PartNumber
            Else
                cTile(I).Caption = cTile(I).TypeSTR
            End If
            cTile(I).Refresh()
        End If
    End Sub
    Private Sub AssignAllPartNumber()
        Dim I As Integer
        For I = 0 To 14
            AssignTilePartnumber(I)
        Next


        ' Panel labels are refreshed every time, whether or not any tile is placed on them.
        For I = 0 To 4
            AssignPanelPartnumber(I)
        Next

    End Sub
    ''' <summary>
    ''' Expects .Level to hold the level last computed by CheckIf_OK_ToPlaceTile through
    ''' CheckTileLevel, because the target row is taken from it here.
    ''' </summary>
    Public Sub SnapTileIntoPlace(ByVal Index As Integer, ByVal TileLocation As TSTPAD.PanelLocations)

        With cTile(Index)

            ' A location other than PanelInside or PanelOutside skips the positioning, but the
            ' tile is still recorded as placed below at its current position.
            If TileLocation = TSTPAD.PanelLocations.PanelInside Then
                ' A level outside 0 to 7 matches no case, so the tile keeps its current
                ' coordinates and is still recorded as placed.
                Select Case .Level
                    Case 0
                        ' Level 0 is only for baseboards. Any other type at level 0 leaves the sub
                        ' before the placed state is recorded, so the tile stays unplaced.
                        If .Type = TSTPAD.TileTypes.BaseBoard Then
                            .Left = insidePanelLeft
                            .Top = Tile_Level0
                        Else
                            Exit Sub
                        End If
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

            ElseIf TileLocation = TSTPAD.PanelLocations.PanelOutside Then

                Select Case .Level
                    Case 0
                        If .Type = TSTPAD.TileTypes.BaseBoard Then
                            .Left = outsidePanelLeft
                            .Top = Tile_Level0
                        Else
                            Exit Sub
                        End If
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

            ' Once the tile is positioned, its final type, coordinates, level and side are stored
            ' in the Placed fields.
            .Placeable = DragButtonLib.DragButton.PlacementConstants.None
            .Placed = True
            .Place_Type = .Type
            .PlacedLeft = .Left
            .PlacedTop = .Top
            .PlacedLevel = .Level
            ' When panel 0 is PT_None, the vertical position is one less than the level, so level
            ' 3 gives 2; otherwise level 3 gives 3.
            .VeritcalPosition = IIf(cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None, .Level - 1, .Level)
            .PlacedLocation = .PanelLocation
            .ACADColor = cColor.FindACAD_Color(.ButtonColor)
            ' The part number is built from the tile's height string, so it must come after the
            ' height is final.
            .PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(.TileHeight), "xx")

            ' Recomputed after the move because the stacking result depends on the final position.
            .StackOnLevel = CheckTileStackOnLevel(Index)

            Call .BringToFront()

            .Visible = True

            ' Caption and picture come last so that AssignTileImage sees Placed = True and the
            ' caption uses the part number just set.
            AssignTilePartnumber(Index)
            AssignTileImage(Index)

        End With

        ' Clears the side and level text that CheckIf_OK_ToPlaceTile wrote during the drag.
        With StatusBar
            .Items(1).Text = ""
            .Items(2).Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Returns a tile to its unplaced drag state: only placeable on the opposite side, both sides,
    ''' level 0. It also blanks the status texts and shows the red icon.
    ''' </summary>
    Private Sub CanNotPlace(ByVal Index As Integer)

        With cTile(Index)
            .Placeable = DragButtonLib.DragButton.PlacementConstants.PlaceOnlyOnOpposite
            .PanelLocation = TSTPAD.PanelLocations.Panel2sides
            .Level = 0
        End With

        With StatusBar
            .Items(2).Text = ""
            .Items(1).Text = ""
            ' The IconRed and IconGreen pair means the icon image is set only when the colour
            ' actually changes, not on every call.
            If IconRed = False Then
                Call Status_Text_Icon("", My.Resources.Button_Red)
                IconRed = True
                IconGreen = False
            End If
        End With

    End Sub

    ''' <summary>
    ''' Decides whether tile Index may go at Location. Returns False after PlaceResultFalse, or True
    ''' after storing the side and level and showing them in the status bar.
    ''' </summary>
    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer _
                   , ByVal Location As TSTPAD.PanelLocations) _
                   As Boolean

        ' Refreshed before any check so the stored stacking value matches the current drag
        ' position whatever the outcome.
        cTile(Index).StackOnLevel = CheckTileStackOnLevel(Index)

        Dim intPanelOffset As Integer = 0
        ' When panel 0 is PT_None, panel 1 is the one whose visibility decides whether placing is
        ' possible.
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then intPanelOffset = 1


        ' The checks run in order and the first failure ends the call, so a later check never runs
        ' for a tile an earlier one rejected.
        If cPanel(intPanelOffset).Visible = False Then
            PlaceResultFalse(Index)
            Return False

        ElseIf CheckTilePlacement(Index) = False Then
            PlaceResultFalse(Index)
            Return False

        ElseIf CheckPlaceOpenGlazedTile(Index) = True Then
            PlaceResultFalse(Index)
            Return False

        ElseIf CheckIfTileOverTile(Index) = True Then
            PlaceResultFalse(Index)
            Return False
        End If

        ' The side is stored only after every check has passed.
        cTile(Index).PanelLocation = Location

        With StatusBar
            If cTile(Index).PanelLocation = TSTPAD.PanelLocations.PanelInside Then


                ' The text is compared first so the status item is written only when the side
                ' actually changes.
                If .Items(1).Text <> "Inside" Then


                    .Items(1).Text = "Inside"
                End If
            ElseIf cTile(Index).PanelLocation = TSTPAD.PanelLocations.PanelOutside Then


                If .Items(1).Text <> "Outside" Then


                    .Items(1).Text = "Outside"
                End If


            End If

            ' The level is derived from the tile's current Top on each call, so it follows the
            ' drag; SnapTileIntoPlace later uses it to pick the row.
            cTile(Index).Level = CheckTileLevel(cTile(Index).Top)

            ' The integer level is converted to text for the status item.
            .Items(2).Text = cTile(Index).Level


            If IconGreen = False Then
                Call Status_Text_Icon("", My.Resources.Button_Green)
                IconGreen = True
                IconRed = False
            End If

        End With


        Return True

    End Function


    ''' <summary>
    ''' Returns True when tile Index overlaps any other placed tile, using a 3-unit allowance at top
    ''' and bottom edges so stacked tiles that just touch are not treated as overlapping.
    ''' </summary>
    Private Function CheckIfTileOverTile(ByVal Index As Integer) As Boolean
        Dim I As Integer
        For I = 0 To 14

            Dim TileLeft_1 As Integer
            Dim TileRight_1 As Integer
            Dim TileTop_1 As Integer
            Dim TileBottom_1 As Integer

            Dim TileTop As Integer
            Dim TileBottom As Integer
            Dim TileLeft As Integer
            Dim TileRight As Integer


            If I <> Index Then
                If cTile(I).Placed = True Then

                    ' Edges are taken as left + width and top + height for both tiles.
                    TileLeft_1 = cTile(I).Left
                    TileRight_1 = cTile(I).Left + cTile(I).Width
                    TileTop_1 = cTile(I).Top
                    TileBottom_1 = cTile(I).Top + cTile(I).Height

                    TileLeft = cTile(Index).Left
                    TileRight = cTile(Index).Left + cTile(Index).Width
                    TileTop = cTile(Index).Top
                    TileBottom = cTile(Index).Top + cTile(Index).Height

                    '---------------------------------------
                    If TileTop >= TileTop_1 And TileTop <= (TileBottom_1 - 3) Then
                        ' Reached when the candidate's top lies between the other tile's top and 3
                        ' above its bottom. For example, with the other tile at Top 100 and Height
                        ' 50, a candidate top of 147 qualifies and 148 does not. A hit also needs
                        ' the candidate's left or right edge to lie within the other tile's
                        ' horizontal span.
                        If TileLeft >= TileLeft_1 And TileLeft <= TileRight_1 Then
                            Return True
                        ElseIf TileRight <= TileRight_1 And TileRight >= TileLeft_1 Then
                            Return True
                        Else
                        End If
                    End If
                    '---------------------------------------
                    If TileBottom >= (TileTop_1 + 3) And TileBottom <= TileBottom_1 Then
                        ' Reached when the candidate's bottom lies between 3 below the other
                        ' tile's top and its bottom, with the same horizontal edge test.
                        If TileLeft >= TileLeft_1 And TileLeft <= TileRight_1 Then
                            Return True
                        ElseIf TileRight <= TileRight_1 And TileRight >= TileLeft_1 Then
                            Return True
                        Else
                        End If
                    End If
                    '---------------------------------------
                    If TileTop <= TileTop_1 And TileBottom >= TileBottom_1 Then
                        ' Reached when the candidate spans the other tile from top to bottom, with
                        ' the same horizontal edge test.
                        If TileLeft >= TileLeft_1 And TileLeft <= TileRight_1 Then
                            Return True
                        ElseIf TileRight <= TileRight_1 And TileRight >= TileLeft_1 Then
                            Return True
                        Else
                        End If
                    End If


                End If
            End If
        Next
        ' No other placed tile met any of the three cases.
        Return False
    End Function
    ''' <summary>
    ''' Returns the lowest index of another placed tile whose vertical span overlaps tile Index.
    ''' Horizontal position is not compared, and the same 3-unit edge allowance applies.
    ''' </summary>
    Private Function FindTile_OppositeSide_Index(ByVal Index As Integer) As Integer


        Dim TileTop_Index As Integer
        Dim TileBottom_Index As Integer
        Dim TileTop As Integer
        Dim TileBottom As Integer
        Dim I As Integer

        For I = 0 To 14
            If I <> Index Then
                If cTile(I).Placed = True Then

                    TileTop_Index = cTile(Index).Top
                    TileBottom_Index = cTile(Index).Top + cTile(Index).Height

                    TileTop = cTile(I).Top
                    TileBottom = cTile(I).Top + cTile(I).Height

                    ' The three cases are: the candidate covers the other tile's bottom, starting
                    ' more than 3 above it; the candidate lies wholly within the other tile; or
                    ' the candidate's bottom falls between 3 below the other tile's top and its
                    ' bottom.
                    If TileTop_Index <= TileBottom - 3 And TileBottom_Index >= TileBottom Then
                        Return I
                    ElseIf TileTop_Index >= TileTop And TileBottom_Index <= TileBottom Then
                        Return I
                    ElseIf TileBottom_Index >= TileTop + 3 And TileBottom_Index <= TileBottom Then
                        Return I
                    End If

                End If
            End If
        Next

        ' 100 means no matching tile, and CheckPlaceOpenGlazedTile compares against this exact
        ' value.
        Return 100
    End Function

    ''' <summary>
    ''' Returns True to reject a Glazed, Open or Architectural_Glazed tile; every other type reaches
    ''' End Function and returns the VB default of False.
    ''' </summary>
    Private Function CheckPlaceOpenGlazedTile(ByVal Index As Integer) As Boolean
        Dim TileOpposideIndex As Integer = FindTile_OppositeSide_Index(Index)

        Select Case cTile(Index).Type
            Case TSTPAD.TileTypes.Glazed, TSTPAD.TileTypes.Open, TSTPAD.TileTypes.Architectural_Glazed
                ' Rejected when the tile's right edge passes the right edge of Outsidepanel(0),
                ' offset by panelLeft, by more than 3. For example, with a panel Left of 0, Width
                ' of 200 and panelLeft of 10, a right edge of 214 is rejected and 213 is allowed.
                If cTile(Index).Left + cTile(Index).Width > (Outsidepanel(0).Left + Outsidepanel(0).Width) + panelLeft + 3 Then
                    Return True
                Else
                    If TileOpposideIndex <> 100 Then
                        ' An overlapping placed tile is allowed only if it is a Glazed_Back,
                        ' Open_Back or Architectural_Glazed_Back tile; any other type causes a
                        ' rejection.
                        If cTile(TileOpposideIndex).Type <> TSTPAD.TileTypes.Glazed_Back And _
                           cTile(TileOpposideIndex).Type <> TSTPAD.TileTypes.Open_Back And _
                           cTile(TileOpposideIndex).Type <> TSTPAD.TileTypes.Architectural_Glazed_Back Then
                            Return True
                        End If
                    End If

                End If
        End Select


    End Function

End Class
