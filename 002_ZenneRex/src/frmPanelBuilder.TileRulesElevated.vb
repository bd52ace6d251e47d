' Decides whether a tile being dragged onto an elevated panel may stay at its current vertical
' position. It returns True to accept the tile and False to reject it. The tile is found by its
' index in cTile, and the panel is always cPanel(0). The decision reads the tile's Type,
' TileHeight, StackOnLevel and Top, together with the panel's Type and pHeight. Floor-flush and
' baseboard tiles are refused first; then the tile height picks either a CheckNN helper or, for
' unstacked 38 and 76 tiles, an inline table of Top windows bounded by Tile_Level1 to Tile_Level4,
' and some refusals post a red status message.
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.io
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
    ' *** CHECKING DRAGGING OBJECT ON ELEVATED PANEL FUNCTIONS ***

    Private Function CheckTilePlacedOnElevatedPanel(ByVal index As Integer) As Boolean
        ' Any of these thirteen floor-flush or baseboard types skips every height test and is
        ' refused at the final Else, with no status message. Every other type goes on to the
        ' height dispatch below.
        If (cTile(index).Type <> TormeNex.TileTypes.BaseBoard And _
             cTile(index).Type <> TormeNex.TileTypes.Architectural_FloorFlush And _
             cTile(index).Type <> TormeNex.TileTypes.Fabric_FloorFlush And _
             cTile(index).Type <> TormeNex.TileTypes.Acoustic_FloorFlush And _
             cTile(index).Type <> TormeNex.TileTypes.BaseBoard_Corridor And _
             cTile(index).Type <> TormeNex.TileTypes.Architectural_FloorFlush_Corridor And _
             cTile(index).Type <> TormeNex.TileTypes.Fabric_FloorFlush_Corridor And _
             cTile(index).Type <> TormeNex.TileTypes.Acoustic_FloorFlush_Corridor And _
             cTile(index).Type <> TormeNex.TileTypes.Laminate_FloorFlush_Corridor And _
             cTile(index).Type <> TormeNex.TileTypes.Laminate_FloorFlush And _
             cTile(index).Type <> TormeNex.TileTypes.Metal_FloorFlush_Corridor And _
             cTile(index).Type <> TormeNex.TileTypes.Metal_FloorFlush And _
             cTile(index).Type <> TormeNex.TileTypes.Wood_Power_FloorFlush) Then
            ' Each tile height has its own rule set. A TileHeight not matched by any Case leaves
            ' the Select without a Return, so the function ends with Boolean's default value,
            ' False.
            Select Case cTile(index).TileHeight
                Case TormeNex.TileHeights.TH_15
                    ' The 15, 91 and 114 helpers receive only the index. The 23, 30, 45, 53 and 61
                    ' helpers also receive StackOnLevel. The 38 and 76 cases pass StackOnLevel on
                    ' only when the tile is stacked.
                    Return Check15HeightTilePlacement(index)

                Case TormeNex.TileHeights.TH_23

                    Return Check23HeightTilePlacement(index, cTile(index).StackOnLevel)

                Case TormeNex.TileHeights.TH_30
                    Return Check30HeightTilePlacement(index, cTile(index).StackOnLevel)

                Case TormeNex.TileHeights.TH_38
                    ' A StackOnLevel above zero sends the tile to the add-on helper. At zero the
                    ' tile is judged by the panel-type and panel-height rules that follow.
                    If cTile(index).StackOnLevel > 0 Then
                        Return Check38HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                    Else
                        ' ***** Starting One Level Platform *****
                        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
                            ' On a Standard panel only the 130 height accepts an unstacked 38
                            ' tile; every other height refuses it silently.
                            If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Then
                                ' The accepted window starts at Tile_Level2 inclusive and stops 18
                                ' units short of Tile_Level1. For example, with Tile_Level2 at 100
                                ' and Tile_Level1 at 200, a Top of 150 passes, while 182 or more
                                ' fails.
                                If cTile(index).Top >= Tile_Level2 And cTile(index).Top < (Tile_Level1 - 18) Then
                                    Return True
                                Else
                                    Return False
                                End If
                            Else
                                Return False
                            End If
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                            ' Segmented-rail panels of height 130 or 152 share one window and 167
                            ' uses a wider one; any other height refuses silently.
                            Select Case cPanel(0).pHeight
                                Case cTLE_EuroPanel.PanelHeights.PH_130, cTLE_EuroPanel.PanelHeights.PH_152
                                    ' The window runs from Tile_Level3 inclusive to 18 units short
                                    ' of Tile_Level2, which is the same margin the Standard 130
                                    ' rule uses one level further along.
                                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < (Tile_Level2 - 18) Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                                Case cTLE_EuroPanel.PanelHeights.PH_167
                                    ' This window runs from Tile_Level4 up to Tile_Level2 itself,
                                    ' with no 18-unit margin at its upper end.
                                    If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                                Case Else
                                    Return False
                            End Select
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                            ' The lower bound is strict here, so a Top exactly equal to
                            ' Tile_Level3 is refused, unlike the inclusive checks in the other
                            ' branches.
                            If cTile(index).Top > Tile_Level3 And cTile(index).Top < (Tile_Level1 - 18) Then
                                Return True
                            Else
                                ' Unlike the silent refusals above, this one tells the user the
                                ' allowed levels in red on StatusBar before returning False.
                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3", My.Resources.Button_Red)
                                Return False
                            End If
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                            ' Segmented panels split on pHeight first. Within each height, the
                            ' eight glazed types get their own, usually tighter, window.
                            If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                                Select Case cTile(index).Type
                                    ' On a 76 panel every glazed tile is refused with a message,
                                    ' whatever its Top.
                                    Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                        Return False
                                    Case Else
                                        ' Non-glazed tiles on a 76 panel only need Top at or past
                                        ' Tile_Level1, with no second bound.
                                        If cTile(index).Top >= Tile_Level1 Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                End Select
                            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_91 Or _
                                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Then
                                ' Glazed tiles get 3 units of tolerance before Tile_Level2 but
                                ' must still end 18 short of Tile_Level1. For example, with
                                ' Tile_Level2 at 100 a Top of 97 is accepted and 96 is refused
                                ' with a message.
                                Select Case cTile(index).Type
                                    Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                        If cTile(index).Top >= (Tile_Level2 - 3) And cTile(index).Top < (Tile_Level1 - 18) Then
                                            Return True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            Return False
                                        End If
                                    Case Else
                                        ' Non-glazed tiles on 91 and 106 panels need only reach
                                        ' Tile_Level2, with no tolerance and no upper bound.
                                        If cTile(index).Top >= Tile_Level2 Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                End Select
                            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Then
                                Select Case cTile(index).Type
                                    Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                        ' On 130 panels glazed tiles may start from Tile_Level3,
                                        ' which the message presents as level 2 or 3, and must
                                        ' still stop 18 short of Tile_Level1.
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < (Tile_Level1 - 18) Then
                                            Return True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                            Return False
                                        End If
                                    Case Else
                                        ' Non-glazed 38 tiles on a 130 segmented panel are
                                        ' accepted at any Top.
                                        Return True
                                End Select
                            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152 Then
                                ' For 152 panels the glazed and non-glazed cases run the same
                                ' pHeight chain, and with pHeight being 152 the deciding test is
                                ' Top against Tile_Level3 minus 3. Glazed tiles are also refused
                                ' once Top reaches Tile_Level1 minus 3. With Tile_Level3 at 50 and
                                ' Tile_Level1 at 200, a glazed Top of 47 passes, 46 fails and 197
                                ' fails, while a non-glazed 197 passes.
                                Select Case cTile(index).Type
                                    Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                        ' Divider < Veneer Panel
                                        If cTile(index).Top >= (Tile_Level1 - 3) Then
                                            Return False
                                        ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Then
                                            If cTile(index).Top >= (Tile_Level2 - 3) Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                                            If cTile(index).Top >= (Tile_Level1 - 3) Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152 Then
                                            If cTile(index).Top >= (Tile_Level3 - 3) Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        Else
                                            Return True
                                        End If
                                    Case Else
                                        If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Then
                                            If cTile(index).Top >= (Tile_Level2 - 3) Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                                            If cTile(index).Top >= (Tile_Level1 - 3) Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152 Then
                                            If cTile(index).Top >= (Tile_Level3 - 3) Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        Else
                                            Return True
                                        End If
                                End Select
                            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167 Then
                                ' On 167 panels glazed tiles may sit anywhere from Tile_Level4 to
                                ' 18 short of Tile_Level1, and a refusal names levels 2, 3 or 4.
                                Select Case cTile(index).Type
                                    Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < (Tile_Level1 - 18) Then
                                            Return True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2, 3 or 4.", My.Resources.Button_Red)
                                            Return False
                                        End If
                                    Case Else
                                        ' Non-glazed 38 tiles on a 167 segmented panel are
                                        ' accepted at any Top.
                                        Return True
                                End Select
                            Else
                                ' Segmented panels of any height not listed above refuse an
                                ' unstacked 38 tile.
                                Return False
                            End If
                        Else
                            ' Panel types other than Standard, SegmentedRail, Semi_Segmented and
                            ' Segmented refuse an unstacked 38 tile.
                            Return False
                        End If
                    End If

                Case TormeNex.TileHeights.TH_45
                    ' Tiles of height 45 always go to the add-on helper, even with StackOnLevel
                    ' zero, unlike 38 and 76 which split on it.
                    Return Check45HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)

                Case TormeNex.TileHeights.TH_53
                    Return Check53HeightTilePlacement(index, cTile(index).StackOnLevel)

                Case TormeNex.TileHeights.TH_61
                    Return Check61HeightTilePlacement(index, cTile(index).StackOnLevel)

                Case TormeNex.TileHeights.TH_76

                    ' As with 38, a stacked 76 tile is judged by the add-on helper and an
                    ' unstacked one by the panel rules below.
                    If cTile(index).StackOnLevel > 0 Then
                        Return Check76HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                    Else
                        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
                            ' On a 167 Standard panel, glazed tiles need Top below Tile_Level1
                            ' minus 3, and other tiles need Top of at least Tile_Level2 minus 3;
                            ' each rule has only that one bound.
                            If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167 Then
                                Select Case cTile(index).Type
                                    Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                        If cTile(index).Top < (Tile_Level1 - 3) Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    Case Else
                                        If cTile(index).Top >= (Tile_Level2 - 3) Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                End Select
                            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_91 Then
                                ' On 91 panels the glazed types and the three listed PowerComm
                                ' types are refused silently. Other tiles need Top of at least
                                ' Tile_Level1 minus 3.
                                Select Case cTile(index).Type
                                    Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                        Return False
                                    Case TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.International_PowerComm
                                        Return False
                                    Case Else
                                        If cTile(index).Top >= (Tile_Level1 - 3) Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                End Select
                            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Or _
                                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Or _
                                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152 Then
                                ' Panels of 106, 130 and 152 refuse glazed tiles but, unlike 91,
                                ' accept PowerComm tiles under the same Tile_Level1 minus 3 floor.
                                ' A Standard panel of any other height matches none of these
                                ' tests, so control leaves the If and the function returns the
                                ' default False.
                                Select Case (cTile(index).Type)
                                    Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                        Return False
                                    Case Else
                                        If cTile(index).Top >= (Tile_Level1 - 3) Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                End Select
                            End If
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                            ' Non Acoustic/Whiteboard should be the top level
                            If (cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Or _
                                cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or _
                                cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Or _
                                cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or _
                                cTile(index).Type = TormeNex.TileTypes.Glazed Or _
                                cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or _
                                cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or _
                                cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor) Then
                                ' All eight glazed types are refused on semi-segmented panels,
                                ' with no message.
                                Return False
                            ElseIf (cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or _
                                cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or _
                                 cTile(index).Type = TormeNex.TileTypes.International_PowerComm) Then
                                ' These three PowerComm types are held to a single rule: Top at or
                                ' past Tile_Level1.
                                If cTile(index).Top >= Tile_Level1 Then
                                    Return True
                                Else
                                    Return False

                                End If
                            Else
                                ' Other tiles get two separate windows: anything at or past
                                ' Tile_Level1, or a band from Tile_Level3 to 22.5 short of
                                ' Tile_Level2. With Tile_Level3 at 50 and Tile_Level2 at 100, a
                                ' Top of 70 passes and 78 fails, because 78 is not below 77.5.
                                If cTile(index).Top >= Tile_Level1 Then
                                    Return True
                                Else
                                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < (Tile_Level2 - 22.5) Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                                End If
                            End If
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                            ' Segmented 76 panels refuse an unstacked 76 tile. Other segmented
                            ' heights delegate to Check76HeightTilePlacement, which receives only
                            ' the index.
                            If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                                Return False
                            Else
                                Return Check76HeightTilePlacement(index)
                            End If
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                            ' This PowerComm list includes Wood_PowerComm, which the Standard and
                            ' semi-segmented rules above do not name. These four types accept only
                            ' the band from Tile_Level4 to 3 short of Tile_Level3.
                            Select Case cTile(index).Type
                                Case TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm, TormeNex.TileTypes.International_PowerComm
                                    If cTile(index).Top >= Tile_Level4 And cTile(index).Top < (Tile_Level3 - 3) Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                                Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                    ' Glazed tiles are refused on segmented-rail panels without a
                                    ' message.
                                    Return False
                                ' Every other tile may take either of two bands. One is the veneer
                                ' band, strictly past Tile_Level2 and up to 3 short of
                                ' Tile_Level1. The other is the accessory band shared with the
                                ' PowerComm tiles.
                                Case Else
                                    'Veneer
                                    If cTile(index).Top > Tile_Level2 And cTile(index).Top < (Tile_Level1 - 3) Then
                                        Return True
                                        'Accessory
                                    ElseIf cTile(index).Top >= Tile_Level4 And cTile(index).Top < (Tile_Level3 - 3) Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                            End Select
                        Else
                            ' Panel types other than the four handled refuse an unstacked 76 tile.
                            Return False
                        End If
                    End If

                Case TormeNex.TileHeights.TH_91
                    ' The 91 and 114 helpers receive no StackOnLevel, so stacked and unstacked
                    ' tiles of these heights reach the same call.
                    Return Check91HeightTilePlacement(index)

                Case TormeNex.TileHeights.TH_114
                    Return Check114HeightTilePlacement(index)

            End Select
        Else
            ' Reached only for the thirteen excluded floor-flush and baseboard types, which are
            ' refused whatever their height or position.
            Return False
        End If
    End Function
End Class
