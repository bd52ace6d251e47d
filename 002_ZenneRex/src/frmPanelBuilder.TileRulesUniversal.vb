' Decides whether one tile in the form's tile array may sit at its current vertical position on
' the panel held in cPanel(0). It returns True only when the panel uses frame style U and the
' tile's type, height, stacking level and Top position fit one of the allowed slots. The single
' function reads shared form state: cPanel(0), cTile(index) and the Tile_Level1 to Tile_Level4
' reference positions. It dispatches first on tile height, and hands most heights, plus every
' stacked tile of height 38 or 76, to separate Check…Placement routines. Heights 38 and 76 on the
' base level are judged inline by panel type, panel height and tile family, and some rejections
' post a red status-bar message through Status_Text_Icon before returning False.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports ZenneRex.TormeNex
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the placement verdict for cTile(index), so index must address an existing cTile
    ''' slot. A Boolean function result starts as False, so every path that never assigns it yields
    ''' False. That covers tile heights not listed below, panel types or heights with no matching
    ''' branch, and the jump to Start2. Only the explicit True assignments accept a placement, and
    ''' only cPanel(0) is ever consulted for the panel's properties.
    ''' </summary>
    Private Function CheckTilePlacedOnUnversal(ByVal index As Integer) As Boolean
        ' Only panels with frame style U are judged here. Any other frame style drops to the final
        ' Else and returns False.
        If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U Then
            ' Baseboard, wood power floor-flush and every floor-flush tile type, corridor variants
            ' included, are excluded outright. They return False from the matching Else, before
            ' any height or position is looked at.
            If cTile(index).Type <> TileTypes.BaseBoard And cTile(index).Type <> TileTypes.Architectural_FloorFlush And _
                cTile(index).Type <> TileTypes.Fabric_FloorFlush And cTile(index).Type <> TileTypes.Acoustic_FloorFlush And _
                cTile(index).Type <> TileTypes.BaseBoard_Corridor And cTile(index).Type <> TileTypes.Architectural_FloorFlush_Corridor And _
                cTile(index).Type <> TileTypes.Fabric_FloorFlush_Corridor And cTile(index).Type <> TileTypes.Acoustic_FloorFlush_Corridor And _
                cTile(index).Type <> TileTypes.Laminate_FloorFlush_Corridor And cTile(index).Type <> TileTypes.Laminate_FloorFlush And _
                cTile(index).Type <> TileTypes.Metal_FloorFlush_Corridor And cTile(index).Type <> TileTypes.Metal_FloorFlush And _
                cTile(index).Type <> TileTypes.Wood_Power_FloorFlush Then
                ' Dispatch on tile height. Heights 15, 91 and 114 are delegated with the index
                ' alone, while 23, 30, 53 and 61 also pass StackOnLevel to their routine. Any
                ' height not listed here leaves the result False.
                Select Case cTile(index).TileHeight
                    Case TileHeights.TH_15
                        CheckTilePlacedOnUnversal = Check15HeightTilePlacement(index)
                    Case TileHeights.TH_23
                        CheckTilePlacedOnUnversal = Check23HeightTilePlacement(index, cTile(index).StackOnLevel)
                    Case TileHeights.TH_30
                        CheckTilePlacedOnUnversal = Check30HeightTilePlacement(index, cTile(index).StackOnLevel)
                    Case TileHeights.TH_38
                        ' A 38-high tile stacked above the base level uses the add-on routine.
                        ' Only base-level tiles, with StackOnLevel 0 or below, reach the inline
                        ' rules that follow.
                        If cTile(index).StackOnLevel > 0 Then
                            CheckTilePlacedOnUnversal = Check38HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                        Else
                            ' Standard panels are judged here only at panel height 130. A Standard
                            ' panel of any other height matches none of the ElseIf branches below,
                            ' so the tile gets False.
                            If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard And cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Then
                                Select Case cTile(index).Type
                                    ' Power/comm tiles and corridor glazed tiles are never allowed
                                    ' at this tile height on a 130 Standard panel.
                                    Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.Wood_PowerComm, TileTypes.International_PowerComm, TileTypes.Glazed_Corridor, _
                                                TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                                        CheckTilePlacedOnUnversal = False
                                    ' Glazed tiles with frame style W are refused here, while
                                    ' other frame styles get the same window as the Case Else
                                    ' types.
                                    Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed
                                        If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                            CheckTilePlacedOnUnversal = False
                                        Else
                                            ' The window is half-open, from Tile_Level2 up to but
                                            ' not including Tile_Level1 - 3. Supposing Tile_Level2
                                            ' = 100 and Tile_Level1 = 200, a Top of 100 or 196
                                            ' passes while 197 fails.
                                            If cTile(index).Top >= Tile_Level2 And cTile(index).Top < (Tile_Level1 - 3) Then
                                                CheckTilePlacedOnUnversal = True
                                            Else
                                                CheckTilePlacedOnUnversal = False
                                            End If
                                        End If
                                    ' Every remaining type uses the same half-open window from
                                    ' Tile_Level2 to just before Tile_Level1 - 3 as the non-W
                                    ' glazed tiles.
                                    Case Else
                                        If cTile(index).Top >= Tile_Level2 And cTile(index).Top < (Tile_Level1 - 3) Then
                                            CheckTilePlacedOnUnversal = True
                                        Else
                                            CheckTilePlacedOnUnversal = False
                                        End If
                                End Select
                            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                                ' Semi-segmented panels only ever assign True in this block. A
                                ' tile outside its window keeps the default False and gets no
                                ' status message.
                                Select Case cTile(index).Type
                                    Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.Wood_PowerComm, TileTypes.International_PowerComm, TileTypes.Glazed_Corridor, _
                                            TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                                        ' Power/comm and corridor glazed tiles get a window
                                        ' starting at Tile_Level2 - 3 and ending just before
                                        ' Tile_Level1 - 3. That upper edge is shared by every case
                                        ' in this block.
                                        If cTile(index).Top >= (Tile_Level2 - 3) And cTile(index).Top < (Tile_Level1 - 3) Then
                                            CheckTilePlacedOnUnversal = True
                                        End If
                                    Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed
                                        ' W-framed glazed tiles follow the power/comm window.
                                        ' Other frame styles follow the window that starts at
                                        ' Tile_Level3, the same one used by the Case Else types.
                                        If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                            If cTile(index).Top >= (Tile_Level2 - 3) And cTile(index).Top < (Tile_Level1 - 3) Then
                                                CheckTilePlacedOnUnversal = True
                                            End If
                                        Else
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < (Tile_Level1 - 3) Then
                                                CheckTilePlacedOnUnversal = True
                                            End If
                                        End If
                                    Case Else
                                        ' Every remaining type must start at or past Tile_Level3
                                        ' and before Tile_Level1 - 3.
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < (Tile_Level1 - 3) Then
                                            CheckTilePlacedOnUnversal = True
                                        End If
                                End Select
                            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                                ' Segmented-rail panels split power/comm and all glazed tiles from
                                ' every other type.
                                Select Case cTile(index).Type
                                    Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.Wood_PowerComm, TileTypes.International_PowerComm, _
                                        TileTypes.Glazed, TileTypes.Glazed_Corridor, TileTypes.Double_Glazed, TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed, _
                                        TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed, TileTypes.Double_Architectural_Glazed_Corridor
                                        If cPanel(0).pHeight > 135 Then
                                            If cPanel(0).panelFrameStyle <> cTLE_EuroPanel.PanelFrameStyles.U Then

                                                If cTile(index).Top >= (Tile_Level3 - 3) And cTile(index).Top < (Tile_Level2 - 3) Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    Status_Text_Icon(StatusBar, "Only can be placed at level 3.", My.Resources.Button_Red)
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                            Else
                                                CheckTilePlacedOnUnversal = False
                                            End If
                                        Else
                                            CheckTilePlacedOnUnversal = False
                                        End If
                                    Case Else
                                        ' Other types may sit in one of two bands, from
                                        ' Tile_Level3 to before Tile_Level2 - 18 or from
                                        ' Tile_Level4 to before Tile_Level3 - 18. Each band stops
                                        ' 18 units short of the next level's position. Supposing
                                        ' Tile_Level3 = 50 and Tile_Level2 = 100, a Top of 81
                                        ' passes and 82 fails the first band.
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < (Tile_Level2 - 18) Then
                                            CheckTilePlacedOnUnversal = True
                                        ElseIf cTile(index).Top >= Tile_Level4 And cTile(index).Top < (Tile_Level3 - 18) Then
                                            CheckTilePlacedOnUnversal = True
                                        Else
                                            CheckTilePlacedOnUnversal = False
                                        End If
                                End Select
                            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                                ' On segmented panels the window depends on panel height. Heights
                                ' other than 91, 106, 130, 152 and 167 assign nothing and so
                                ' return False.
                                Select Case cPanel(0).pHeight
                                    Case cTLE_EuroPanel.PanelHeights.PH_91
                                        ' On a 91 panel, corridor glazed, W-framed glazed and
                                        ' power/comm tiles need Top at or past Tile_Level1, and a
                                        ' failure is explained in the status bar. Every other
                                        ' tile, non-W glazed included, is accepted at any
                                        ' position.
                                        Select Case cTile(index).Type
                                            Case TileTypes.Glazed_Corridor, TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                                                If cTile(index).Top >= Tile_Level1 Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Button_Red)
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                            Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed
                                                If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                                    If cTile(index).Top >= Tile_Level1 Then
                                                        CheckTilePlacedOnUnversal = True
                                                    Else
                                                        Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Button_Red)
                                                        CheckTilePlacedOnUnversal = False
                                                    End If
                                                Else
                                                    CheckTilePlacedOnUnversal = True
                                                End If
                                            Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.Wood_PowerComm, TileTypes.International_PowerComm
                                                If cTile(index).Top >= Tile_Level1 Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Button_Red)
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                            Case Else
                                                CheckTilePlacedOnUnversal = True
                                        End Select
                                    Case cTLE_EuroPanel.PanelHeights.PH_106, cTLE_EuroPanel.PanelHeights.PH_130
                                        ' Heights 106 and 130 apply the same type split as height
                                        ' 91, relaxed to Top >= Tile_Level2 - 3, which the status
                                        ' text describes as levels 1 and 2.
                                        Select Case cTile(index).Type
                                            Case TileTypes.Glazed_Corridor, TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                                                If cTile(index).Top >= Tile_Level2 - 3 Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Button_Red)
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                            Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed
                                                If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                                    If cTile(index).Top >= Tile_Level2 - 3 Then
                                                        CheckTilePlacedOnUnversal = True
                                                    Else
                                                        Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Button_Red)
                                                        CheckTilePlacedOnUnversal = False
                                                    End If
                                                Else
                                                    CheckTilePlacedOnUnversal = True
                                                End If
                                            Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.Wood_PowerComm, TileTypes.International_PowerComm
                                                If cTile(index).Top >= Tile_Level2 - 3 Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Button_Red)
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                            Case Else
                                                CheckTilePlacedOnUnversal = True
                                        End Select
                                    Case cTLE_EuroPanel.PanelHeights.PH_152
                                        ' At 152 no status message is posted. All glazed types,
                                        ' corridor or not and with any frame style, need Top
                                        ' strictly greater than Tile_Level2. Every other type
                                        ' needs Top strictly greater than Tile_Level3.
                                        Select Case cTile(index).Type
                                            Case TileTypes.Glazed, TileTypes.Glazed_Corridor, TileTypes.Double_Glazed, TileTypes.Double_Glazed_Corridor, _
                                            TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed, TileTypes.Double_Architectural_Glazed_Corridor
                                                If cTile(index).Top > Tile_Level2 Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                            Case Else
                                                If cTile(index).Top > Tile_Level3 Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                        End Select
                                    Case cTLE_EuroPanel.PanelHeights.PH_167
                                        ' At 167, power/comm tiles, corridor glazed tiles and
                                        ' W-framed glazed tiles need Top strictly greater than
                                        ' Tile_Level3 - 3, and failures get a status message. All
                                        ' other tiles are accepted anywhere.
                                        Select Case cTile(index).Type
                                            Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.Wood_PowerComm, TileTypes.International_PowerComm, _
                                            TileTypes.Glazed_Corridor, TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                                                If cTile(index).Top > Tile_Level3 - 3 Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2,3", My.Resources.Button_Red)
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                            Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed
                                                If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                                    If cTile(index).Top > Tile_Level3 - 3 Then
                                                        CheckTilePlacedOnUnversal = True
                                                    Else
                                                        Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2, 3", My.Resources.Button_Red)
                                                        CheckTilePlacedOnUnversal = False
                                                    End If
                                                Else
                                                    CheckTilePlacedOnUnversal = True
                                                End If
                                            Case Else
                                                CheckTilePlacedOnUnversal = True
                                        End Select
                                End Select
                            End If
                        End If
                    Case TileHeights.TH_53
                        CheckTilePlacedOnUnversal = Check53HeightTilePlacement(index, cTile(index).StackOnLevel)
                    Case TileHeights.TH_61
                        CheckTilePlacedOnUnversal = Check61HeightTilePlacement(index, cTile(index).StackOnLevel)
                    Case TileHeights.TH_76
                        ' As with height 38, a stacked 76-high tile is handed to its add-on
                        ' routine, so the inline rules below see only base-level tiles.
                        If cTile(index).StackOnLevel > 0 Then
                            CheckTilePlacedOnUnversal = Check76HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                        Else
                            If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
                                ' On a 167 Standard panel every check uses a 6-unit tolerance
                                ' around Tile_Level1.
                                If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167 Then
                                    Select Case cTile(index).Type
                                        Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.International_PowerComm, TileTypes.Glazed_Corridor, _
                                        TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                                            ' These types pass only when their Top is at or past
                                            ' Tile_Level1 - 6.
                                            If cTile(index).Top >= Tile_Level1 - 6 Then
                                                CheckTilePlacedOnUnversal = True
                                            Else
                                                CheckTilePlacedOnUnversal = False
                                            End If
                                        Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed
                                            If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                                If cTile(index).Top >= Tile_Level1 - 6 Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                            Else
                                                ' Non-W glazed tiles pass when their Bottom reaches
                                                ' no further than Tile_Level1 + 6, or when their Top
                                                ' is at or past Tile_Level1 - 6. A tile is therefore
                                                ' rejected only when it crosses the Tile_Level1 line
                                                ' by more than 6 units on both sides. Supposing
                                                ' Tile_Level1 = 200, a tile spanning 150 to 205
                                                ' passes on Bottom, one spanning 195 to 260 passes
                                                ' on Top, and one spanning 150 to 260 fails.
                                                If cTile(index).Bottom <= (Tile_Level1 + 6) Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    If cTile(index).Top >= Tile_Level1 - 6 Then
                                                        CheckTilePlacedOnUnversal = True
                                                    Else
                                                        CheckTilePlacedOnUnversal = False
                                                    End If
                                                End If
                                            End If
                                        Case Else
                                            ' The Case Else types use the same two-sided
                                            ' Bottom/Top test as non-W glazed tiles.
                                            If cTile(index).Bottom <= (Tile_Level1 + 6) Then
                                                CheckTilePlacedOnUnversal = True
                                            Else
                                                If cTile(index).Top >= Tile_Level1 - 6 Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                            End If

                                    End Select
                                ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Or cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152 Then
                                    ' Standard 130 and 152 panels accept any 76-high tile whose
                                    ' Top is at or past Tile_Level1, with no distinction by type
                                    ' or frame style.
                                    If cTile(index).Top >= Tile_Level1 Then
                                        CheckTilePlacedOnUnversal = True
                                    Else
                                        CheckTilePlacedOnUnversal = False
                                    End If
                                ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Then
                                    ' At 106 the comparison is strict, so a Top exactly at
                                    ' Tile_Level1 is rejected, unlike at 130 and 152.
                                    If cTile(index).Top > Tile_Level1 Then
                                        CheckTilePlacedOnUnversal = True
                                    Else
                                        CheckTilePlacedOnUnversal = False
                                    End If
                                ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_91 Then
                                    ' At 91, corridor glazed tiles and W-framed glazed tiles are
                                    ' refused outright. Every other type needs Top strictly past
                                    ' Tile_Level1.
                                    Select Case cTile(index).Type
                                        Case TileTypes.Glazed_Corridor, TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                                            CheckTilePlacedOnUnversal = False
                                        Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed
                                            If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                                CheckTilePlacedOnUnversal = False
                                            Else
                                                If cTile(index).Top > Tile_Level1 Then
                                                    CheckTilePlacedOnUnversal = True
                                                Else
                                                    CheckTilePlacedOnUnversal = False
                                                End If
                                            End If
                                        Case Else
                                            If cTile(index).Top > Tile_Level1 Then
                                                CheckTilePlacedOnUnversal = True
                                            Else
                                                CheckTilePlacedOnUnversal = False
                                            End If
                                    End Select
                                Else
                                    ' A Standard panel of any other height rejects a base-level
                                    ' 76-high tile.
                                    CheckTilePlacedOnUnversal = False
                                End If
                            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                                Select Case cTile(index).Type
                                    Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.International_PowerComm, _
                                    TileTypes.Glazed, TileTypes.Glazed_Corridor, TileTypes.Double_Glazed, TileTypes.Double_Glazed_Corridor, _
                                    TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed, TileTypes.Double_Architectural_Glazed_Corridor
                                        ' Power/comm and glazed tiles on a semi-segmented panel
                                        ' must start at or past Tile_Level1. Otherwise control
                                        ' jumps to Start2 at the end of the function, which leaves
                                        ' the result unassigned and therefore False.
                                        If cTile(index).Top >= Tile_Level1 Then
                                            CheckTilePlacedOnUnversal = True
                                        Else
                                            GoTo Start2
                                        End If
                                    Case Else
                                        ' Other types also pass at or past Tile_Level1, but they
                                        ' get a second chance in a lower band.
                                        If cTile(index).Top >= Tile_Level1 Then
                                            CheckTilePlacedOnUnversal = True
                                        Else
                                            ' The second band runs from Tile_Level3 up to but not
                                            ' including Tile_Level2 - 22.5. Supposing Tile_Level3
                                            ' = 50 and Tile_Level2 = 100, a Top of 77 passes and
                                            ' 77.5 fails.
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 22.5 Then
                                                CheckTilePlacedOnUnversal = True
                                            Else
                                                CheckTilePlacedOnUnversal = False
                                            End If
                                        End If
                                End Select
                            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                                ' Segmented panels hand the whole decision to
                                ' Check76HeightTilePlacement, passing only the index because the
                                ' stacking level is already known to be 0 or below here.
                                CheckTilePlacedOnUnversal = Check76HeightTilePlacement(index)
                            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                                Select Case cTile(index).Type
                                    ' Segmented-rail panels refuse every glazed type, corridor or
                                    ' not, with any frame style.
                                    Case TileTypes.Glazed, TileTypes.Glazed_Corridor, TileTypes.Double_Glazed, TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed, TileTypes.Double_Architectural_Glazed_Corridor
                                        CheckTilePlacedOnUnversal = False
                                    Case Else
                                        ' The remaining types pass in the band strictly past
                                        ' Tile_Level2 and before Tile_Level1 - 3. Power/comm tiles
                                        ' are allowed in this band.
                                        If cTile(index).Top > Tile_Level2 And cTile(index).Top < (Tile_Level1 - 3) Then
                                            CheckTilePlacedOnUnversal = True
                                        Else
                                            ' Failing that, the lower band from Tile_Level4 to
                                            ' before Tile_Level3 - 3 accepts every remaining type
                                            ' except power/comm tiles.
                                            If cTile(index).Top >= Tile_Level4 And cTile(index).Top < (Tile_Level3 - 3) Then
                                                Select Case cTile(index).Type
                                                    Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.Wood_PowerComm, TileTypes.International_PowerComm
                                                        CheckTilePlacedOnUnversal = False
                                                    Case Else
                                                        CheckTilePlacedOnUnversal = True
                                                End Select
                                            Else
                                                CheckTilePlacedOnUnversal = False
                                            End If
                                        End If
                                End Select
                            End If
                        End If
                    Case TileHeights.TH_91
                        ' Heights 91 and 114 are delegated with the index alone, like height 15.
                        ' Any stacking level they need has to be read inside those routines.
                        CheckTilePlacedOnUnversal = Check91HeightTilePlacement(index)
                    Case TileHeights.TH_114
                        CheckTilePlacedOnUnversal = Check114HeightTilePlacement(index)
                End Select
            Else
                ' Baseboard and floor-flush types end here with False, whatever their height or
                ' position.
                CheckTilePlacedOnUnversal = False
            End If
        Else
            ' Panels whose frame style is not U end here, so none of the placement rules above
            ' apply to them.
            CheckTilePlacedOnUnversal = False
        End If
' Target only of the GoTo in the semi-segmented height-76 branch. Reaching it skips every
' assignment, so the function returns its default False.
Start2:
    End Function
End Class
