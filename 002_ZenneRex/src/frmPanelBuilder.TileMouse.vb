' Lets the user drag tiles onto a panel layout and gives feedback while they do. TileMouseDown or
' newTile_MouseDown starts a drag. TileMouseMove then moves the tile with the cursor, marks it
' placeable or not, and keeps it inside pnlGroup and above the status bar. TileMouseUp deletes the
' tile, restores it or snaps it into place, and adds a hidden back tile for glazed types. The
' three routines share Dragging, mouseX/mouseY and GlazedBackIndex, so a mouse down must come
' before moves and the mouse up. Further routines fill panel option status from the catalog or
' with placeholders, and show insert cursors over inside panels.
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Define Arrays - Controls & Tiles and index values"

#End Region

#Region " Set Declarations"

#End Region
    ''' <summary>
    ''' Does nothing unless a drag is active. Each call has two phases: decide whether the tile can
    ''' be placed where it now sits, then move it to follow the cursor within bounds. Index 100 is
    ''' the value used elsewhere in this file for "no tile", so it is ignored here.
    ''' </summary>
    Private Sub TileMouseMove(ByVal Index As Integer)
        If Dragging = True Then
            If Index = 100 Then
                Exit Sub
            End If
            Dim E As Integer
            Dim F As Integer
            Dim G As Integer
            Dim H As Integer
            Dim FollowMouse As New Point
            Dim Xpoint As Integer
            Dim Ypoint As Integer

            ' The cursor position is converted to form coordinates. It is then offset by the
            ' negated grab point that TileMouseDown stored, plus 2, so the tile keeps the same
            ' spot under the cursor. Example: grabbed at (10,5) with the cursor at (300,200),
            ' mouseX is -10 and mouseY is -5, so FollowMouse becomes (292,197).
            FollowMouse = Nothing
            FollowMouse = PointToClient(MousePosition)
            FollowMouse.Offset(mouseX + 2, mouseY + 2)

            ' F is the tile's right edge and E is its bottom edge, both in form coordinates, as
            ' they were before this move.
            F = (mDeclare.cTile(Index).Left) + (mDeclare.cTile(Index).Width)
            E = (mDeclare.cTile(Index).Top) + (mDeclare.cTile(Index).Height)

            ' One set of right and bottom limits is taken from a single panel pair: pair 1 when
            ' the panel type is PT_None, otherwise pair 0 with 18 extra pixels at the bottom. H
            ' and G bound the outside panels, and Xpoint bounds the inside panels on the right.
            If mDeclare.cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
                H = Outsidepanel(1).Left + Outsidepanel(1).Width + panelLeft
                G = Outsidepanel(1).Top + Outsidepanel(1).Height + panelTop
                Xpoint = Insidepanel(1).Left + Insidepanel(1).Width + panelLeft
            Else
                H = Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft
                G = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop + 18
                Xpoint = Insidepanel(0).Left + Insidepanel(0).Width + panelLeft
            End If
            ' The inside panels use the same bottom limit as the outside ones.
            Ypoint = G

            ' Each visible outside panel 0 to 3 is tested in turn, then each inside panel, and the
            ' first match decides. A match needs the tile's right and bottom edges within 3 pixels
            ' past the shared limits, its left edge beyond that panel's left minus 3, and its top
            ' below that panel's top. Example: with H = 500, a tile at Left 420 and Width 80 gives
            ' F = 500, which is less than 503, so it passes.
            If F < H + 3 And E <= G + 3 And mDeclare.cTile(Index).Left > (Outsidepanel(0).Left - 3) + panelLeft And mDeclare.cTile(Index).Top > Outsidepanel(0).Top + panelTop And Outsidepanel(0).Visible = True Then
                ' Placeable = Place_OK is what TileMouseUp later reads to snap the tile in.
                ' Otherwise the tile goes to CanNotPlace.
                If CheckIf_OK_ToPlaceTile(Index, TormeNex.PanelLocations.PanelOutside) = True Then
                    mDeclare.cTile(Index).Placeable = TormeNex.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf F < H + 3 And E < G + 3 And mDeclare.cTile(Index).Left > (Outsidepanel(1).Left - 3) + panelLeft And mDeclare.cTile(Index).Top > Outsidepanel(1).Top + panelTop And Outsidepanel(1).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TormeNex.PanelLocations.PanelOutside) = True Then
                    mDeclare.cTile(Index).Placeable = TormeNex.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf F < H + 3 And E < G + 3 And mDeclare.cTile(Index).Left > (Outsidepanel(2).Left - 3) + panelLeft And mDeclare.cTile(Index).Top > Outsidepanel(2).Top + panelTop And Outsidepanel(2).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TormeNex.PanelLocations.PanelOutside) = True Then
                    mDeclare.cTile(Index).Placeable = TormeNex.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf F < H + 3 And E < G + 3 And mDeclare.cTile(Index).Left > (Outsidepanel(3).Left - 3) + panelLeft And mDeclare.cTile(Index).Top > Outsidepanel(3).Top + panelTop And Outsidepanel(3).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TormeNex.PanelLocations.PanelOutside) = True Then
                    mDeclare.cTile(Index).Placeable = TormeNex.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
                'insidePanels
            ElseIf F < Xpoint + 3 And E < Ypoint + 3 And mDeclare.cTile(Index).Left > (Insidepanel(0).Left - 3) + panelLeft And mDeclare.cTile(Index).Top > Insidepanel(0).Top + panelTop And Insidepanel(0).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TormeNex.PanelLocations.PanelInside) = True Then
                    mDeclare.cTile(Index).Placeable = TormeNex.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf F < Xpoint + 3 And E < Ypoint + 3 And mDeclare.cTile(Index).Left > (Insidepanel(1).Left - 3) + panelLeft And mDeclare.cTile(Index).Top > Insidepanel(1).Top + panelTop And Insidepanel(1).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TormeNex.PanelLocations.PanelInside) = True Then
                    mDeclare.cTile(Index).Placeable = TormeNex.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf F < Xpoint + 3 And E < Ypoint + 3 And mDeclare.cTile(Index).Left > (Insidepanel(2).Left - 3) + panelLeft And mDeclare.cTile(Index).Top > Insidepanel(2).Top + panelTop And Insidepanel(2).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TormeNex.PanelLocations.PanelInside) = True Then
                    mDeclare.cTile(Index).Placeable = TormeNex.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf F < Xpoint + 3 And E < Ypoint + 3 And mDeclare.cTile(Index).Left > (Insidepanel(3).Left - 3) + panelLeft And mDeclare.cTile(Index).Top > Insidepanel(3).Top + panelTop And Insidepanel(3).Visible = True Then
                If CheckIf_OK_ToPlaceTile(Index, TormeNex.PanelLocations.PanelInside) = True Then
                    mDeclare.cTile(Index).Placeable = TormeNex.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            Else
                ' A tile over no visible panel area gets the same CanNotPlace treatment as one
                ' that fails the placement check.
                CanNotPlace(Index)
            End If
            ' This block clamps the position. Each test looks at both the cursor target and the
            ' tile's current position, so a tile already past an edge is pulled back even after
            ' the cursor returns. The nested tests handle corners. Example: with pnlGroup Left 10,
            ' Width 600 and a tile Width of 80, the furthest X allowed is 530, so a target X of
            ' 560 moves the tile to 530.
            If FollowMouse.X < pnlGroup.Left Or mDeclare.cTile(Index).Left < pnlGroup.Left Then
                If FollowMouse.Y < pnlGroup.Top Or mDeclare.cTile(Index).Top < pnlGroup.Top Then
                    mDeclare.cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                ElseIf FollowMouse.Y > StatusBar.Top - mDeclare.cTile(Index).Height Or mDeclare.cTile(Index).Top > StatusBar.Top - mDeclare.cTile(Index).Height Then
                    mDeclare.cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - mDeclare.cTile(Index).Height)
                Else
                    mDeclare.cTile(Index).TileMove(pnlGroup.Left, FollowMouse.Y)
                End If
            ElseIf FollowMouse.Y < pnlGroup.Top Or mDeclare.cTile(Index).Top < pnlGroup.Top Then
                If FollowMouse.X < pnlGroup.Left Or mDeclare.cTile(Index).Left < pnlGroup.Left Then
                    mDeclare.cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                ElseIf FollowMouse.X > pnlGroup.Width + pnlGroup.Left - mDeclare.cTile(Index).Width Or mDeclare.cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - mDeclare.cTile(Index).Width Then
                    mDeclare.cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - mDeclare.cTile(Index).Width, pnlGroup.Top)
                Else
                    mDeclare.cTile(Index).TileMove(FollowMouse.X, pnlGroup.Top)
                End If
            ElseIf FollowMouse.Y > (StatusBar.Top - mDeclare.cTile(Index).Height) Or mDeclare.cTile(Index).Top > StatusBar.Top - mDeclare.cTile(Index).Height Then
                If FollowMouse.X > Me.pnlGroup.Width + pnlGroup.Left - mDeclare.cTile(Index).Width Or mDeclare.cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - mDeclare.cTile(Index).Width Then
                    mDeclare.cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - mDeclare.cTile(Index).Width, StatusBar.Top - mDeclare.cTile(Index).Height)
                Else
                    mDeclare.cTile(Index).TileMove(FollowMouse.X, StatusBar.Top - mDeclare.cTile(Index).Height)
                End If
            ElseIf FollowMouse.X > Me.pnlGroup.Width + pnlGroup.Left - mDeclare.cTile(Index).Width Or mDeclare.cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - mDeclare.cTile(Index).Width Then
                mDeclare.cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - mDeclare.cTile(Index).Width, FollowMouse.Y)
            Else
                ' No edge was crossed, so the tile goes straight to the offset cursor point.
                mDeclare.cTile(Index).Location = FollowMouse
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ends a drag. TileEvent False is the path newTile_MouseDown uses for a fresh tile. True is
    ''' the path for a tile whose type and height TileMouseDown left unchanged. A Placeable value
    ''' other than Place_OK or Place_NotOK reaches neither branch; only the status bar is reset.
    ''' </summary>
    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)
        ' Defaults to No, so nothing is deleted unless the user confirms.
        Dim Response As MsgBoxResult = MsgBoxResult.No
        If Dragging = True Then
            Dragging = False
            ' An unplaceable tile dragged with TileEvent True asks before deleting. Answering No
            ' restores its last placed level and location and snaps it back. If it had a glazed
            ' back, the back is cleared and rebuilt for the restored position. A fresh tile
            ' (TileEvent False) is cleared without asking.
            If mDeclare.cTile(Index).Placeable = TormeNex.PlacementConstants.Place_NotOK Then
                If TileEvent = True Then
                    Response = MsgBox("Are you sure you want to delete this tile?", _
                         MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "  Confirm Delete")
                    If Response = MsgBoxResult.No Then
                        mDeclare.cTile(Index).Level = mDeclare.cTile(Index).PlacedLevel
                        mDeclare.cTile(Index).PanelLocation = mDeclare.cTile(Index).PlacedLocation
                        SnapTileIntoPlace(Index, mDeclare.cTile(Index).PanelLocation)
                        If GlazedBackIndex <> 100 Then
                            mTileInfo.ClearTile(GlazedBackIndex)
                            PlaceGlazeOpenBack(Index)
                        End If
                    Else
                        mTileInfo.ClearTile(Index)
                    End If
                Else
                    mTileInfo.ClearTile(Index)
                End If
                ' Whichever way the tile was handled, strays are checked and the capture is
                ' released, with Captured_Index set back to the 100 sentinel.
                mTileInfo.CheckForStrays()
                mDeclare.Captured = False
                Captured_Index = 100
            ElseIf mDeclare.cTile(Index).Placeable = TormeNex.PlacementConstants.Place_OK Then
                SnapTileIntoPlace(Index, mDeclare.cTile(Index).PanelLocation)
                ' For glazed types dropped fresh, the options dialog is shown modally and disposed
                ' before the part number is looked up below.
                If mDeclare.cTile(Index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Architectural_Glazed Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Glazed_Corridor Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Glazed Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Glazed Then
                    If TileEvent = False Then
                        Dim F As New frmTileOptions()
                        F.ShowDialog()
                        F.Dispose()
                    End If
                End If
                If TileEvent = False Then
                    ' Only fresh tiles get a part number, built from the height string and width.
                    ' In catalog view the catalog reader runs with RunCatalog raised only for that
                    ' call. Otherwise placeholder options are filled in. The tile's part number
                    ' and image are assigned afterward.
                    mDeclare.cTile(Index).PartNumber = mTileInfo.FindPartNumber_Tile(Index, mTileInfo.ConvertTileHeight_TH_STR(mDeclare.cTile(Index).TileHeight), mDeclare.cTile(Index).Specials.sWidth)
                    If boolCatalogView = True Then
                        mPanelBuilder.RunCatalog = True
                        mReadCatalog.getCatalogReader(Index, mDeclare.CatalogCode, FindPartNumber_Full(mDeclare.cTile(Index).PartNumber, "09"), False, False, False)
                        mPanelBuilder.RunCatalog = False
                    Else
                        mPanelBuilder.IncompleteOptions_Tile(Index)
                    End If
                    mTileInfo.AssignTilePartnumber(Index)
                    AssignTileImage(Index)
                End If

                ' Glazed tiles, fresh or moved, get a new back tile. Any back found at mouse down
                ' (GlazedBackIndex) is cleared first, so a moved glazed tile does not leave its
                ' old back behind.
                If (mDeclare.cTile(Index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor) Or (mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor) Or (mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Architectural_Glazed) Or (mDeclare.cTile(Index).Type = TormeNex.TileTypes.Architectural_Glazed) Or (mDeclare.cTile(Index).Type = TormeNex.TileTypes.Glazed_Corridor) Or (mDeclare.cTile(Index).Type = TormeNex.TileTypes.Glazed) Or (mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Glazed_Corridor) Or (mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Glazed) Then
                    If GlazedBackIndex <> 100 Then
                        mTileInfo.ClearTile(GlazedBackIndex)
                    End If
                    PlaceGlazeOpenBack(Index)
                End If
                UpdateElementProperty(Index)
                ' The dropped tile becomes the captured tile used by InsidePanelMouseMove.
                ' IntcurrentTile goes back to the 100 sentinel, and DoEvents lets pending messages
                ' run before typeChanged is set.
                CaptureTile(Index)
                mTileInfo.IntcurrentTile = 100
                Application.DoEvents()
                typeChanged = True
            End If
            ' Every completed drag clears the red/green status flags and resets the status bar.
            IconRed = False
            IconGreen = False
            Call Status_Text_Icon(StatusBar, "", My.Resources.Button_Default)
        End If
        ' Reset even when no drag was active, so a stale back index never carries into the next
        ' drag.
        GlazedBackIndex = 100
    End Sub
    ''' <summary>
    ''' Builds the hidden back tile for a glazed tile. It takes a free slot, or does nothing when
    ''' none is left (100). It copies the front tile's settings, forces PanelLocation to inside, and
    ''' maps each glazed front type to its _Back type. A front type not listed leaves the slot's
    ''' earlier Type in place. The slot is hidden while being filled, then shown, snapped in and
    ''' checked for strays.
    ''' </summary>
    Private Sub PlaceGlazeOpenBack(ByVal Index As Integer)
        Dim Slot As Short
        Slot = mTileInfo.FindAvailableTileIndex()
        If Slot = 100 Then
            Exit Sub
        End If
        With mDeclare.cTile(Slot)
            .Visible = False
            .Enabled = False
            .Index = Slot
            .TileHeight = mDeclare.cTile(Index).TileHeight
            .Level = mDeclare.cTile(Index).Level
            .Placed = True
            .Placeable = TormeNex.PlacementConstants.Place_Default
            .PanelLocation = TormeNex.PanelLocations.PanelInside
            .Caption = mDeclare.cTile(Index).Caption
            .Patterns = mDeclare.cTile(Index).Patterns
            .FinishStyle = mDeclare.cTile(Index).FinishStyle
            .PowerConfiguration = mDeclare.cTile(Index).PowerConfiguration
            .InterationalPowerConfiguration = mDeclare.cTile(Index).InterationalPowerConfiguration
            .TileFrameStyle = mDeclare.cTile(Index).TileFrameStyle
            .GlazingFinish = mDeclare.cTile(Index).GlazingFinish
            .VeritcalPosition = mDeclare.cTile(Index).VeritcalPosition
            .StackOnLevel = mDeclare.cTile(Index).StackOnLevel
            .Visible = True
            If mDeclare.cTile(Index).Type = TormeNex.TileTypes.Glazed Then
                .Type = TormeNex.TileTypes.Glazed_Back
            ElseIf mDeclare.cTile(Index).Type = TormeNex.TileTypes.Glazed_Corridor Then
                .Type = TormeNex.TileTypes.Glazed_Corridor_Back
            ElseIf mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Glazed Then
                .Type = TormeNex.TileTypes.Double_Glazed_Back
            ElseIf mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Then
                .Type = TormeNex.TileTypes.Double_Glaze_Corridor_Back
            ElseIf mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Then
                .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Back
            ElseIf mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Then
                .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back
            ElseIf mDeclare.cTile(Index).Type = TormeNex.TileTypes.Architectural_Glazed Then
                .Type = TormeNex.TileTypes.Architectural_Glazed_Back
            ElseIf mDeclare.cTile(Index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then
                .Type = TormeNex.TileTypes.Architectural_Glazed_Corridor_Back
            End If
            ' The back tile starts with an empty part number, and Place_Type mirrors the mapped
            ' back type.
            .PartNumber = ""
            .Place_Type = .Type
            .ButtonColor = mDeclare.cTile(Index).ButtonColor
            SnapTileIntoPlace(Slot, .PanelLocation)
            mTileInfo.CheckForStrays()
        End With
    End Sub
    ''' <summary>
    ''' Starts a drag on the tile at Index. UpdateElementProperty runs before the sentinel check.
    ''' Index 100 means no free tile, so the drag is cancelled with a message. For glazed types, the
    ''' tile on the opposite side is recorded in GlazedBackIndex so TileMouseUp can clear it.
    ''' </summary>
    Private Sub TileMouseDown(ByVal Index As Short, ByVal TP As TormeNex.TileTypes, ByVal TH As TormeNex.TileHeights, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileEvent As Boolean)
        UpdateElementProperty(Index)
        If Index = 100 Then
            MsgBox("Run out of Tiles.")
            Dragging = False
            Exit Sub
        End If
        GlazedBackIndex = 100
        If mDeclare.cTile(Index).Type = TormeNex.TileTypes.Glazed Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Glazed_Corridor Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Double_Glazed Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Architectural_Glazed Or mDeclare.cTile(Index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then
            GlazedBackIndex = mTileInfo.FindTile_OppositeSide_Index(Index)
        End If
        Dragging = True
        ' The grab point inside the tile is stored negated, so TileMouseMove can add it to the
        ' cursor position to get the tile's top-left corner.
        mouseX = 0 - e.X
        mouseY = 0 - e.Y
        With mDeclare.cTile(Index)
            ' Only fresh tiles get the type, index and height passed in. An existing tile keeps
            ' its own. Every tile is brought to the front so it draws over others while dragged.
            If TileEvent = False Then
                .Type = TP
                .Index = Index
                .TileHeight = TH
                .Visible = True
            End If
            .BringToFront()
        End With
        If TileEvent <> True AndAlso (TP = TormeNex.TileTypes.Acoustic Or TP = TormeNex.TileTypes.Fabric Or TP = TormeNex.TileTypes.Acoustic_Corridor Or TP = TormeNex.TileTypes.Acoustic_FloorFlush Or TP = TormeNex.TileTypes.Acoustic_PowerComm Or TP = TormeNex.TileTypes.Fabric_Corridor Or TP = TormeNex.TileTypes.Fabric_FloorFlush Or TP = TormeNex.TileTypes.Fabric_PowerComm Or TP = TormeNex.TileTypes.International_PowerComm) Then
            'Added: 04/23/2009 to solve bug:   Tile Color ACAD color incomplete.
            mDeclare.cTile(Index).ButtonColor = picStatusBarColor.BackColor
            ' Fresh acoustic, fabric and power tiles take the colour currently shown in
            ' picStatusBarColor, and their ACAD colour is looked up from that colour.
            mDeclare.cTile(Index).ACADColor = mDeclare.cColor.FindACAD_Color(mDeclare.cTile(Index).ButtonColor)
        End If
    End Sub
    ''' <summary>
    ''' Handles mouse down on a palette entry. It reserves a free tile slot in
    ''' mTileInfo.IntcurrentTile, writes the option arguments into it, then maps Index to a tile
    ''' height and starts the drag. The mapping follows position in the list, not size: 3 gives
    ''' TH_38, 6 gives TH_61 and 7 gives TH_60. An Index outside 0 to 14 starts no drag, but the
    ''' options are still written to the slot.
    ''' </summary>
    Private Sub newTile_MouseDown(ByVal Index As Integer, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileType As TormeNex.TileTypes, Optional ByVal Pattern As TormeNex.TilePatterns = TormeNex.TilePatterns.None, Optional ByVal FS As TormeNex.TileFrameStyles = TormeNex.TileFrameStyles.N, Optional ByVal GF As TormeNex.GlazingFinishStyles = TormeNex.GlazingFinishStyles.None, Optional ByVal PWC As TormeNex.PowerConfigurations = TormeNex.PowerConfigurations.None, Optional ByVal IPWC As TormeNex.InternationalPowerConfigurations = TormeNex.InternationalPowerConfigurations.None, Optional ByVal Finish As TormeNex.TileFinishStyles = TormeNex.TileFinishStyles.None, Optional ByVal WhiteBrdOptions As TormeNex.WhiteBoardOptions = TormeNex.WhiteBoardOptions.None)
        'Capture array index of the tile  This is used in the Tilemousedown to assign transfer                                        One TileMouseDown FOR ALL ROUTINE DECLARATION
        'the TYPE listOdTiles control.
        Me.Cursor = cCursors.customCursors(0)
        ' 100 from FindAvailableTileIndex means every tile slot is in use, so nothing is reserved
        ' and no drag begins.
        mTileInfo.IntcurrentTile = mTileInfo.FindAvailableTileIndex()
        If mTileInfo.IntcurrentTile = 100 Then
            MsgBox("Error - Ran out of Tiles to place.", MsgBoxStyle.Question Or MsgBoxStyle.Information, "  ProjectPanel - Error")
            Exit Sub
        End If

        mDeclare.cTile(mTileInfo.IntcurrentTile).Patterns = Pattern
        mDeclare.cTile(mTileInfo.IntcurrentTile).TileFrameStyle = FS
        mDeclare.cTile(mTileInfo.IntcurrentTile).GlazingFinish = GF
        mDeclare.cTile(mTileInfo.IntcurrentTile).PowerConfiguration = PWC
        mDeclare.cTile(mTileInfo.IntcurrentTile).InterationalPowerConfiguration = IPWC
        mDeclare.cTile(mTileInfo.IntcurrentTile).FinishStyle = Finish
        mDeclare.cTile(mTileInfo.IntcurrentTile).WhiteBoardOption = WhiteBrdOptions
        Select Case Index
            Case 0
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_15, e, False)
            Case 1
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_23, e, False)
            Case 2
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_30, e, False)
            Case 3
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_38, e, False)
            Case 4
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_40, e, False)
            Case 5
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_53, e, False)
            Case 6
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_61, e, False)
            Case 7
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_60, e, False)
            Case 8
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_76, e, False)
            Case 9
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_80, e, False)
            Case 10
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_91, e, False)
            Case 11
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_90, e, False)
            Case 12
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_114, e, False)
            Case 13
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_120, e, False)
            Case 14
                TileMouseDown(mTileInfo.IntcurrentTile, TileType, TormeNex.TileHeights.TH_45, e, False)
        End Select

    End Sub
    ''' <summary>
    ''' Sets a panel's option status. With CatalogView True it runs the catalog reader for panel 0's
    ''' top trim or for the frame of panel index. The icon shows Complete only when at least one
    ''' option was read and the complete flag is set. A zero count forces Incomplete and clears the
    ''' flag. A top trim of N clears the image without reading. With CatalogView False, placeholder
    ''' options are written instead.
    ''' </summary>
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal CatalogView As Boolean = True, Optional ByVal edition As Boolean = False, Optional ByVal toptrimOption As Boolean = False)

        If CatalogView = True Then
            If toptrimOption = True Then
                If mDeclare.cPanel(0).TopTrim <> cTLE_EuroPanel.PanelTopTrim.N Then
                    mReadCatalog.getCatalogReader(index, mDeclare.CatalogCode, FindPartNumber_Full(mDeclare.cPanel(0).TopTrimPartnumber, "09"), True, True, edition)
                    If mDeclare.cPanel(0).TopTrimON_Counter > 0 Then
                        If mDeclare.cPanel(0).TopTrimOptionComplete = True Then
                            picTopTrimOption.Image = My.Resources.Complete
                        Else
                            picTopTrimOption.Image = My.Resources.Incomplete
                        End If
                    Else
                        mDeclare.cPanel(0).TopTrimOptionComplete = False
                        picTopTrimOption.Image = My.Resources.Incomplete
                    End If
                Else
                    picTopTrimOption.Image = Nothing
                End If
            Else
                mReadCatalog.getCatalogReader(index, mDeclare.CatalogCode, FindPartNumber_Full(mDeclare.cPanel(index).PartNumber, "09"), True, False, edition)
                If mDeclare.cPanel(index).FrameON_Counter > 0 Then
                    If mDeclare.cPanel(index).Complete = True Then
                        outsidePic(index).Image = My.Resources.Complete
                    Else
                        outsidePic(index).Image = My.Resources.Incomplete
                    End If
                Else
                    mDeclare.cPanel(index).Complete = False
                    outsidePic(index).Image = My.Resources.Incomplete

                End If
            End If
        Else
            If toptrimOption = True Then
                ' Without catalog view the placeholders are filled in and the status is forced to
                ' Incomplete. Top trim always works on panel 0, and frames work on panel index.
                IncompleteOptions(False, 0)
                mDeclare.cPanel(0).TopTrimOptionComplete = False
                picTopTrimOption.Image = My.Resources.Incomplete
            Else
                IncompleteOptions(True, index)
                mDeclare.cPanel(index).Complete = False
                outsidePic(index).Image = My.Resources.Incomplete
            End If
        End If
    End Sub
    ''' <summary>
    ''' Replaces a panel's option data with a single placeholder row ("??" / "INCOMPLETE OPTIONS")
    ''' and counters set to 1. ReDim without Preserve discards every earlier option. Row and column
    ''' 1 hold the entry, and index 0 is left unused. isFrame False fills the top-trim set and True
    ''' fills the frame set.
    ''' </summary>
    Private Sub IncompleteOptions(ByVal isFrame As Boolean, ByVal Index As Integer)
        With mDeclare.cPanel(Index)

            If isFrame = False Then
                .TopTrimON_Counter = 1
                .TopTrim_Gtable_Counter = 1
                ' The top-trim description always comes from panel 0's top trim, whichever panel
                ' Index the With block targets.
                .TopTrimOption.PD = ConvertPanelToptrim_Str(mDeclare.cPanel(0).TopTrim) & " 90cm w"
                ''Redefine Topfrim Option array
                ReDim .TopTrimON_Level(1)
                ReDim .TopTrimOption.ONs(1, 1) : ReDim .TopTrimOption.ODs(1, 1) : ReDim .TopTrimOption.OGs(1, 1) : ReDim .TopTrimOption.OLs(1, 1)
                .TopTrimON_Level(1) = 1 : .TopTrimOption.ONs(1, 1) = "??" : .TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS" : .TopTrimOption.OGs(1, 1) = "" : .TopTrimOption.OLs(1, 1) = ""
                picTopTrimOption.Image = My.Resources.Incomplete
            Else
                .FrameON_Counter = 1
                .GTable_Counter = 1
                .sifData.PD = PanelDescriptionToolTip(mDeclare.cPanel(Index).Type, mDeclare.cPanel(Index).pHeightSTR, "90")
                'Redefine Frame Option array
                ReDim .FrameON_Level(1)
                ReDim .sifData.ONs(1, 1) : ReDim .sifData.ODs(1, 1) : ReDim .sifData.OGs(1, 1) : ReDim .sifData.OLs(1, 1) : ReDim .sifData.OriginalON(1, 1)
                .FrameON_Level(1) = 1 : .sifData.ONs(1, 1) = "??" : .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS" : .Complete = False : .sifData.OGs(1, 1) = "" : .sifData.OLs(1, 1) = ""
                outsidePic(Index).Image = My.Resources.Incomplete
            End If
        End With
    End Sub
    ''' <summary>
    ''' Sets Ctrl_Insert to match the answer, writes a red or green status message, and returns
    ''' custom cursor 5 for a bad point or 7 for a good one, ready to assign to a control.
    ''' </summary>
    Private Function InsertStatus(ByVal goodPoint As Boolean) As Cursor
        If goodPoint = False Then
            Ctrl_Insert = False
            Call Status_Text_Icon(StatusBar, "Cannot insert tile.", My.Resources.Button_Red)
            Return cCursors.customCursors(5)
        Else
            Ctrl_Insert = True
            Call Status_Text_Icon(StatusBar, "Click to insert tile.", My.Resources.Button_Green)
            Return cCursors.customCursors(7)
        End If
    End Function
    ''' <summary>
    ''' Records which tile is captured. InsidePanelMouseMove reads Captured_Index for the size of
    ''' the tile being inserted.
    ''' </summary>
    Public Sub CaptureTile(ByVal Index As Integer)
        Captured_Index = Index
        Captured = True
    End Sub

    ''' <summary>
    ''' Shared by all four inside panels. Each panel's Tag holds its index as text, which selects
    ''' the Insidepanel entry.
    ''' </summary>
    Private Sub InsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_0.MouseMove, InsidePanel_3.MouseMove, InsidePanel_2.MouseMove, InsidePanel_1.MouseMove
        Dim index As Integer
        Dim ex As Integer
        Dim ey As Integer

        index = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        ex = e.X
        ey = e.Y
        Call InsidePanelMouseMove(index, ex, ey)
    End Sub
    ''' <summary>
    ''' Turns the panel-relative mouse point into form coordinates and lays the captured tile's
    ''' rectangle at that point. With Ctrl held, it picks a level from the tile's top and shows
    ''' whether insertion is allowed. The panel cursor is reset to Default on every move, so a stale
    ''' insert cursor never lingers.
    ''' </summary>
    Private Sub InsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)
        Dim TLx As Integer
        Dim TRx As Integer
        Dim TTy As Integer
        Dim TBy As Integer
        Insidepanel(index).Cursor = Cursors.Default()
        If Captured = True Then
            '********Insert Tile or change tile ***Step 1:  Check for one of Insert Points********
            Status_Text_Icon(StatusBar, "Inserting element...", Nothing)
            Call Insidepanel(index).Focus()
            TLx = ex + Insidepanel(index).Left + panelLeft
            TRx = TLx + mDeclare.cTile(Captured_Index).Width
            TTy = ey + Insidepanel(index).Top + panelTop
            TBy = TTy + mDeclare.cTile(Captured_Index).Height
            Dim ptBottom As Integer
            Dim ptTop As Integer
            Dim ptLeft As Integer
            Dim ptRight As Integer
            ptTop = panelTop + Insidepanel(index).Top
            ptBottom = ptTop + Insidepanel(index).Height
            ptLeft = panelLeft + Insidepanel(index).Left
            ptRight = ptLeft + Insidepanel(index).Width
            ' A fit needs the tile's top strictly below the panel top and its bottom no lower than
            ' the panel bottom. Example: panelTop 40 with the inside panel at Top 20 and Height
            ' 300 gives 60 to 360. With ey 10 and a tile height of 100, the tile spans 70 to 170,
            ' which fits. BadInsertionPoint then decides the cursor.
            If CtrL_Down = True Then
                Insert_Level = CheckTileLevel(TTy)
                Status_Text_Icon(StatusBar, CStr(Insert_Level), Nothing)
                If TTy > ptTop And TBy <= ptBottom Then
                    StatusBar.Items(2).Text = CStr(Insert_Level)
                    StatusBar.Items(1).Text = "Inside"
                    If BadInsertionPoint(TLx, TTy, TBy) Then
                        Insidepanel(index).Cursor = InsertStatus(False)
                    Else
                        Insidepanel(index).Cursor = InsertStatus(True)
                    End If
                Else
                    ' Outside the vertical range the form cursor, not the panel's, shows the
                    ' refusal cursor.
                    Me.Cursor = InsertStatus(False)
                End If
            Else
                Me.Cursor = Cursors.Arrow
            End If
        Else
            ' With nothing captured, the panel only shows a hint in the status bar.
            Status_Text_Icon(StatusBar, "Right click for options.", Nothing)
        End If
    End Sub
End Class
