' Decides whether the tile at a given index in cTile may stay at its current vertical position,
' returning True to accept it and False to reject it. The decision reads shared form state: the
' tile's Type, TileHeight, StackOnLevel, TileFrameStyle and Top; the Type, pHeight and
' panelFrameStyle of cPanel(0) only; and the thresholds Tile_Level1 to Tile_Level4. Nine tile
' heights are handled. Seven of them go straight to per-height helper functions, while unstacked
' 38 and 76 heights are judged inline by nested branches on panel type and height. Some rejections
' also write a red-icon message to StatusBar through Status_Text_Icon, so the user sees a reason
' only on those paths. The tile's fields must be set before the call, since nothing here updates
' them.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' The function name serves as the return variable. Each path assigns it at most once and then
	''' falls through to End Function. Any path that assigns nothing returns the Boolean default,
	''' False. index is used without a range check, so it must be a valid cTile subscript.
	''' </summary>
	Private Function CheckTilePlacedOnHightCapacityElevatedPanel(ByVal index As Integer) As Boolean
		' Thirteen base-board and floor-flush types, corridor variants included, are rejected
		' before height is looked at. VB's And does not short-circuit, so all thirteen comparisons
		' run on every call, and the order of the terms does not change the result.
		If (cTile(index).Type <> TormeNex.TileTypes.BaseBoard) And (cTile(index).Type <> TormeNex.TileTypes.Architectural_FloorFlush) And (cTile(index).Type <> TormeNex.TileTypes.Fabric_FloorFlush) And (cTile(index).Type <> TormeNex.TileTypes.Acoustic_FloorFlush) And (cTile(index).Type <> TormeNex.TileTypes.BaseBoard_Corridor) And (cTile(index).Type <> TormeNex.TileTypes.Architectural_FloorFlush_Corridor) And (cTile(index).Type <> TormeNex.TileTypes.Fabric_FloorFlush_Corridor) And (cTile(index).Type <> TormeNex.TileTypes.Acoustic_FloorFlush_Corridor) And (cTile(index).Type <> TormeNex.TileTypes.Laminate_FloorFlush_Corridor) And (cTile(index).Type <> TormeNex.TileTypes.Laminate_FloorFlush) And (cTile(index).Type <> TormeNex.TileTypes.Metal_FloorFlush_Corridor) And (cTile(index).Type <> TormeNex.TileTypes.Metal_FloorFlush) And (cTile(index).Type <> TormeNex.TileTypes.Wood_Power_FloorFlush) Then
			' A TileHeight outside the nine listed cases matches no Case, leaves the result
			' unassigned, and so returns False.
			Select Case cTile(index).TileHeight
				Case TormeNex.TileHeights.TH_15
					' The 15-height helper receives only the index, so any stacking rule for this
					' size must come from the tile itself.
					CheckTilePlacedOnHightCapacityElevatedPanel = Check15HeightTilePlacement(index)
				Case TormeNex.TileHeights.TH_23
					' For 23, 30, 53 and 61 heights, StackOnLevel is passed through, so the helper
					' alone settles both stacked and unstacked placement for these sizes.
					CheckTilePlacedOnHightCapacityElevatedPanel = Check23HeightTilePlacement(index, cTile(index).StackOnLevel)
				Case TormeNex.TileHeights.TH_30
					CheckTilePlacedOnHightCapacityElevatedPanel = Check30HeightTilePlacement(index, cTile(index).StackOnLevel)
				Case TormeNex.TileHeights.TH_38
					' Stacked 38-height tiles (StackOnLevel above zero) go to the add-on helper.
					' Zero or negative stack levels fall to the inline rules below, chosen by
					' cPanel(0).Type. A panel Type matching none of the four branches assigns
					' nothing and returns False.
					If cTile(index).StackOnLevel > 0 Then
						CheckTilePlacedOnHightCapacityElevatedPanel = Check38HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
					Else
						' On a Standard panel, power-comm and glazed-corridor types are refused.
						' Anything else is allowed only on a PH_130 panel and only with Top in the
						' window above Tile_Level2 and at most 18 below Tile_Level1.
						If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
							Select Case cTile(index).Type
                                Case TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm, TormeNex.TileTypes.International_PowerComm, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
								Case Else
                                    ' Every Standard panel height other than PH_130 rejects all
                                    ' remaining 38-height tiles, whatever their position.
                                    If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Then
                                        Select Case cTile(index).Type
                                            Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed
                                                ' W-framed glazed tiles are refused on a Standard
                                                ' PH_130 panel. Other frame styles get the same
                                                ' window as the non-glazed types under Case Else.
                                                If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                                Else
                                                    ' The lower bound is strict and the upper bound
                                                    ' inclusive. With Tile_Level2 = 40 and Tile_Level1 =
                                                    ' 100, the upper limit is 82, so a Top of 82 passes,
                                                    ' while a Top of 40 or 83 fails.
                                                    If cTile(index).Top > Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then
                                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                                    Else
                                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                                    End If
                                                End If
                                            Case Else
                                                If cTile(index).Top > Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                                Else
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                                End If
                                        End Select
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If
							End Select
						ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
							' On a SegmentedRail panel, only PH_130 and PH_167 heights accept
							' anything. The windows here include the lower Tile_Level and exclude
							' the upper limit, the reverse of the Standard branch, and no message
							' is posted on rejection.
							Select Case cPanel(0).pHeight
								Case cTLE_EuroPanel.PanelHeights.PH_130
                                    Select Case cTile(index).Type
                                        ' On a PH_130 SegmentedRail panel, glazed corridor tiles
                                        ' are refused at any position.
                                        Case TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        Case TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm, TormeNex.TileTypes.International_PowerComm
                                            ' Power-comm tiles are judged by the panel's frame
                                            ' style, not by position. An H-framed panel refuses
                                            ' them, and any other frame accepts them wherever Top
                                            ' is.
                                            If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.H Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            Else : CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            End If
                                        Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed
                                            ' W-framed glazed tiles are refused here. Other frames
                                            ' use the Level3 window below.
                                            If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            Else
                                                ' The window runs from Tile_Level3 inclusive up to
                                                ' 18 below Tile_Level2, exclusive. With Tile_Level3
                                                ' = 10 and Tile_Level2 = 40, a Top of 10 passes,
                                                ' anything just under 22 passes, and a Top of 22
                                                ' fails.
                                                If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 18 Then '2 And Offset
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                                Else
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                                End If
                                            End If
                                        Case Else
                                            ' Non-glazed, non-power-comm types use the same Level3
                                            ' window as non-W glazed tiles.
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 18 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                    End Select
								Case cTLE_EuroPanel.PanelHeights.PH_167
									Select Case cTile(index).Type
										' On PH_167, glazed corridor tiles are allowed instead of
										' refused. Their upper limit is only 3 below Tile_Level2,
										' so their window reaches higher than the 18-offset
										' windows.
										Case TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed
                                            ' The W frame style, refused on PH_130, is accepted
                                            ' here but kept to the Level3 window with the 3
                                            ' offset. Other frames use a window starting at
                                            ' Tile_Level4.
                                            If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                                If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                                Else
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                                End If
                                            Else
                                                ' The lower bound is Tile_Level4 rather than
                                                ' Tile_Level3, and the upper bound stays 18 below
                                                ' Tile_Level2, exclusive.
                                                If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - 18 Then
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                                Else
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                                End If
                                            End If
                                        Case TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm, TormeNex.TileTypes.International_PowerComm
                                            ' H-framed PH_167 panels allow power-comm tiles only
                                            ' in the Level3 window with the 3 offset. Any other
                                            ' frame style accepts them at any Top, as on PH_130.
                                            If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.H Then
                                                If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                                Else
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                                End If
                                            Else : CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            End If
										Case Else
                                            ' All remaining types share the
                                            ' Level4-to-Level2-minus-18 window used by non-W
                                            ' glazed tiles.
                                            If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - 18 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
									End Select
								' SegmentedRail heights other than PH_130 and PH_167 reject every
								' 38-height tile.
								Case Else
									CheckTilePlacedOnHightCapacityElevatedPanel = False
							End Select
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then '300813
                            If cTile(index).Type = TormeNex.TileTypes.Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Then
                                If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                    ' W-framed glazed tiles are limited to the range from
                                    ' Tile_Level2 up to 18 below Tile_Level1. Both ends count as
                                    ' inside.
                                    If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= (Tile_Level1 - 18) Then '2 And Offset
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        ' StatusBar is written only on rejection. This method does
                                        ' not touch it when a placement is accepted.
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Resources.Button_Red)
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If
                                Else
                                    ' Other frame styles lower the floor to Tile_Level3, but the
                                    ' upper bound is strict. A Top of exactly Tile_Level1 - 18
                                    ' therefore fails for these frames while it passes for W
                                    ' frames.
                                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < (Tile_Level1 - 18) Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Resources.Button_Red)
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If
                                End If
                            ElseIf cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then
                                ' Glazed corridor tiles use the same inclusive Level2 window as
                                ' W-framed glazed tiles.
                                If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= (Tile_Level1 - 18) Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Resources.Button_Red)
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                End If
                            ElseIf cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or cTile(index).Type = TormeNex.TileTypes.International_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm Then
								' Power-comm tiles get the Level2 window with a strict upper
								' bound, so a Top equal to Tile_Level1 - 18 is refused here.
								If cTile(index).Top >= Tile_Level2 And cTile(index).Top < (Tile_Level1 - 18) Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Resources.Button_Red)
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                End If
							Else
                                ' All other types pass anywhere strictly between Tile_Level3 and
                                ' Tile_Level1, with no 18 offset and no status message.
                                If cTile(index).Top > Tile_Level3 And cTile(index).Top < Tile_Level1 Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                End If
                            End If
						ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
							' Segmented panels split by height into PH_91, PH_106, PH_130, PH_152
							' and PH_167. Any other height assigns nothing and returns False.
							Select Case cPanel(0).pHeight
								Case cTLE_EuroPanel.PanelHeights.PH_91
                                    ' On PH_91, glazed corridor tiles are refused at every
                                    ' position and always get the base-placement message.
                                    If cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Then
                                        Call Status_Text_Icon(StatusBar, "Cannot be placed at the base of Segmented Hight-Capacity Panel.", My.Resources.Resources.Button_Red)
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Then
                                        ' W-framed glazed tiles are refused silently on PH_91.
                                        ' Other frames get the inclusive Level2 window and a
                                        ' message on failure.
                                        If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        Else
                                            If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= (Tile_Level1 - 18) Then '2 And Offset
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Resources.Button_Red)
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm Or cTile(index).Type = TormeNex.TileTypes.International_PowerComm Then
                                        ' Power-comm tiles need Top strictly above Tile_Level1,
                                        ' and the remaining types need Top strictly above
                                        ' Tile_Level2. Neither has an upper limit.
                                        If cTile(index).Top > Tile_Level1 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    Else
                                        If cTile(index).Top > Tile_Level2 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    End If
								Case cTLE_EuroPanel.PanelHeights.PH_106
                                    ' PH_106 treats all eight glazed and glazed corridor types
                                    ' alike, regardless of frame style.
                                    If cTile(index).Type = TormeNex.TileTypes.Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Then
                                        If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= (Tile_Level1 - 18) Then '2 And Offset
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Resources.Button_Red)
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    Else
                                        ' The floor sits 3 below Tile_Level2 and is exclusive.
                                        ' With Tile_Level2 = 40, a Top of 38 passes and a Top of
                                        ' 37 fails.
                                        If cTile(index).Top > (Tile_Level2 - 3) Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True 'can't be placed at the bottom
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    End If
								Case cTLE_EuroPanel.PanelHeights.PH_130
                                    ' On PH_130, power-comm tiles have only a lower bound,
                                    ' Tile_Level2 inclusive, and nothing caps how high they sit.
                                    If cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or cTile(index).Type = TormeNex.TileTypes.International_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm Then
                                        If cTile(index).Top >= Tile_Level2 Then 'cant be placed at the bottom
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 1 or 2.", My.Resources.Resources.Button_Red)
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then
                                        If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= (Tile_Level1 - 18) Then '2 And Offset
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Resources.Button_Red)
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Then
                                        ' Glazed tiles on PH_130 use two windows. W frames use the
                                        ' inclusive Level2 window, and other frames use the
                                        ' inclusive Level3 window. Each has its own failure
                                        ' message, and both end 18 below Tile_Level1.
                                        If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                            If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then '2 & OFFSET
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Resources.Button_Red)
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        Else
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top <= (Tile_Level1 - 18) Then ' 3 & OFFSET
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Resources.Button_Red)
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        End If
                                    Else
                                        ' Other types need Top strictly above Tile_Level3, with no
                                        ' upper limit and no message.
                                        If cTile(index).Top > Tile_Level3 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True  'cant be placed at the bottom
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    End If
								Case cTLE_EuroPanel.PanelHeights.PH_152
                                    Select Case cTile(index).Type
                                        ' On PH_152, all eight glazed and glazed corridor types,
                                        ' in any frame style, share a Level2 window whose
                                        ' exclusive upper limit is 3 below Tile_Level1. None of
                                        ' the PH_152 rejections posts a message.
                                        Case TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                            If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 3 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        Case Else
                                            ' All other types need only Top at or above
                                            ' Tile_Level3.
                                            If cTile(index).Top >= Tile_Level3 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                    End Select
								Case cTLE_EuroPanel.PanelHeights.PH_167
                                    ' PH_167 power-comm tiles are accepted at a Top at or above
                                    ' Tile_Level3. Below that no branch assigns the result, so the
                                    ' function returns False without a message.
                                    If cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm Or cTile(index).Type = TormeNex.TileTypes.International_PowerComm Then
                                        If cTile(index).Top >= Tile_Level3 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Then
                                        ' W-framed glazed tiles on PH_167 get the inclusive Level3
                                        ' window, and other frames get the inclusive Level4
                                        ' window. Both end 18 below Tile_Level1.
                                        If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top <= Tile_Level1 - 18 Then '3 & OFFSET
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Resources.Button_Red)
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        Else
                                            If cTile(index).Top >= Tile_Level4 And cTile(index).Top <= Tile_Level1 - 18 Then '4 & OFFSET
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 2, 3 or 4.", My.Resources.Resources.Button_Red)
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then
                                        ' Glazed corridor tiles share the Level3 window of
                                        ' W-framed glazed tiles, with the same failure message.
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top <= Tile_Level1 - 18 Then '3 & OFFSET
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Resources.Button_Red)
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    Else
                                        ' Any other type is accepted on a PH_167 Segmented panel
                                        ' whatever its Top.
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    End If
							End Select
						End If
					End If
				' 53 and 61 heights are delegated with StackOnLevel, as 23 and 30 are.
				Case TormeNex.TileHeights.TH_53
					CheckTilePlacedOnHightCapacityElevatedPanel = Check53HeightTilePlacement(index, cTile(index).StackOnLevel)
				Case TormeNex.TileHeights.TH_61
					CheckTilePlacedOnHightCapacityElevatedPanel = Check61HeightTilePlacement(index, cTile(index).StackOnLevel)
				Case TormeNex.TileHeights.TH_76
					' Stacked 76-height tiles use the add-on helper, and unstacked ones are judged
					' inline by panel type. Unlike the 38 branch, an unlisted panel type is
					' explicitly assigned False.
					If cTile(index).StackOnLevel > 0 Then
						CheckTilePlacedOnHightCapacityElevatedPanel = Check76HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
					Else
						If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
							' On a Standard panel, 76-height glazed corridor types are refused at
							' any position.
							Select Case cTile(index).Type
								Case TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
								Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed
                                    If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    Else
                                        Select Case cPanel(0).pHeight
                                            ' Non-W glazed tiles need a PH_167 panel. PH_91,
                                            ' PH_106 and PH_130 refuse them, and any other height
                                            ' matches no Case and returns False.
                                            Case cTLE_EuroPanel.PanelHeights.PH_91, cTLE_EuroPanel.PanelHeights.PH_106, cTLE_EuroPanel.PanelHeights.PH_130
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            Case cTLE_EuroPanel.PanelHeights.PH_167
                                                ' Both bounds are strict here: Top must be above
                                                ' Tile_Level2 and below Tile_Level1 - 18.
                                                If cTile(index).Top > Tile_Level2 And cTile(index).Top < (Tile_Level1 - 18) Then '2 & OFFSET
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                                Else
                                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                                End If
                                        End Select
                                    End If
                                ' This Case lists three power-comm types. Wood_PowerComm is not
                                ' among them, so it reaches Case Else. The next line compares
                                ' pHeight's underlying numeric value with 91, which Option Strict
                                ' Off permits.
                                Case TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.International_PowerComm
                                    If cPanel(0).pHeight > 91 Then
                                        ' Power-comm tiles are accepted only at or above
                                        ' Tile_Level1, and panels at or below the 91 threshold
                                        ' refuse them outright.
                                        If cTile(index).Top >= Tile_Level1 Then '300813
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If
								Case Else
									' On panels whose pHeight value exceeds 108, Top must lie
									' above a point 3 below Tile_Level2. On lower panels, Top must
									' be strictly above Tile_Level1.
									If cPanel(0).pHeight > 108 Then
                                        If cTile(index).Top > Tile_Level2 - 3 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    Else
										If cTile(index).Top > Tile_Level1 Then
											CheckTilePlacedOnHightCapacityElevatedPanel = True
										Else
											CheckTilePlacedOnHightCapacityElevatedPanel = False
										End If
									End If
							End Select
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                            ' On Semi_Segmented panels, all eight glazed and glazed corridor types
                            ' are refused for 76-height tiles, regardless of position or frame.
                            If cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then
                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                            ElseIf cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or cTile(index).Type = TormeNex.TileTypes.International_PowerComm Then
                                If cTile(index).Top >= Tile_Level1 Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                End If
                            Else
                                ' Other types pass in two separate bands: at or above Tile_Level1,
                                ' or in a Level3 window ending 22.5 below Tile_Level2. With
                                ' Tile_Level3 = 10 and Tile_Level2 = 40, a Top from 10 up to just
                                ' under 17.5 passes in the lower band.
                                If cTile(index).Top >= Tile_Level1 Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 22.5 Then '3
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If
                                End If
                            End If
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                            ' Segmented PH_76 panels refuse 76-height tiles. Every other Segmented
                            ' height delegates to Check76HeightTilePlacement with only the index.
                            If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                            Else : CheckTilePlacedOnHightCapacityElevatedPanel = Check76HeightTilePlacement(index)
                            End If
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                            ' On SegmentedRail panels with 76-height tiles, all eight glazed types
                            ' are refused. Power-comm tiles are limited to the band from
                            ' Tile_Level4 up to 3 below Tile_Level3.
                            Select Case cTile(index).Type
                                Case TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm, TormeNex.TileTypes.International_PowerComm
                                    If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - 3 Then '4 and offset
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If
                                Case TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                Case Else
                                    ' Other types may sit in either of two bands. One lies
                                    ' strictly between Tile_Level2 and 3 below Tile_Level1, and
                                    ' the other runs from Tile_Level4 up to 3 below Tile_Level3.
                                    ' Positions between the two bands are refused.
                                    If cTile(index).Top > Tile_Level2 And cTile(index).Top < Tile_Level1 - 3 Then '2 and offset
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    ElseIf cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - 3 Then '4 and offset
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If
                            End Select
                        Else : CheckTilePlacedOnHightCapacityElevatedPanel = False
                        End If
					End If
						
				' 91 and 114 heights delegate with only the index, so stack level is not passed to
				' these helpers.
				Case TormeNex.TileHeights.TH_91
					CheckTilePlacedOnHightCapacityElevatedPanel = Check91HeightTilePlacement(index)
				Case TormeNex.TileHeights.TH_114
					CheckTilePlacedOnHightCapacityElevatedPanel = Check114HeightTilePlacement(index)
			End Select
			
		Else
			' Reached only for the thirteen excluded base-board and floor-flush types, which are
			' refused whatever their height or position.
			CheckTilePlacedOnHightCapacityElevatedPanel = False
		End If
	End Function
	
End Class
