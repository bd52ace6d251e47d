' Decides whether a tile dropped onto a floor-flush panel, of either the ordinary or the
' high-capacity kind, sits at an allowed vertical position. Each entry function branches on the
' tile's height enum. Most heights, and every stacked add-on tile (StackOnLevel above zero), go to
' a height-specific checker. The 38 and 76 heights are settled inline from the panel type and
' height of cPanel(0), the tile type and its frame style. A placement passes when the tile's Top
' lies in a band bounded by the shared Tile_Level1 to Tile_Level4 values, often with a tolerance
' of 3, 6, 18 or 22.5 units. Many rejections also pass a red-icon message to Status_Text_Icon. Any
' path that ends a function without a Return yields False, the Boolean default.
#Region "Imports"

Imports TLE_Euro_Dll.EuroComponents

#End Region

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Attach tile to null panel function ***********************************"

    ''' <summary>
    ''' Returns True when tile index may stay at its current Top on an ordinary floor-flush panel.
    ''' Only cPanel(0) is read, so the panel being edited must sit in slot 0. A tile height with no
    ''' Case here, and every inner path that leaves without a Return, gives False, because a VB
    ''' Function returns its type's default when no value is set.
    ''' </summary>
    Private Function CheckTilePlacedOnFloorFlushPanel(ByVal index As Integer) As Boolean

        Select Case cTile(index).TileHeight
            Case TormeNex.TileHeights.TH_15
                Return Check15HeightTilePlacement(index)
            Case TormeNex.TileHeights.TH_23
                ' The 23 and 30 heights pass the tile's stack level to their checkers along with
                ' the index, whether or not the tile is stacked.
                Return Check23HeightTilePlacement(index, cTile(index).StackOnLevel)
            Case TormeNex.TileHeights.TH_30
                Return Check30HeightTilePlacement(index, cTile(index).StackOnLevel)
            Case TormeNex.TileHeights.TH_38
                ' A stacked 38-height tile is judged only by the add-on rule, whatever the panel
                ' type. Only base-level tiles reach the panel-specific bands below.
                If cTile(index).StackOnLevel > 0 Then
                    Return Check38HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Else
                    ' Panel types other than the three tested here, SegmentedRail for instance,
                    ' leave this If chain without a Return and so yield False.
                    If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
                        If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Then
                            ' The band is half-open: from Tile_Level2 inclusive up to 3 short of
                            ' Tile_Level1. If Tile_Level1 were 100, a Top of 96.9 would pass and
                            ' 97 would fail.
                            If (cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 3) Then
                                Return True
                            Else
                                Return False
                            End If
                        Else
                            ' Standard panels of any other height reject a base-level 38 tile
                            ' outright. No status message is posted on this path.
                            Return False
                        End If
                    ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                        ' Semi-segmented panels widen the lower bound of the same band from
                        ' Tile_Level2 to Tile_Level3, while keeping the 3-unit margin below
                        ' Tile_Level1.
                        If (cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 3) Then
                            Return True
                        Else
                            Return False
                        End If
                    ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                        ' Segmented panels have only a lower bound: 106 panels need Top at least
                        ' Tile_Level2 - 3, and 76 panels need Top at least Tile_Level1 - 3.
                        If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Then
                            If (cTile(index).Top >= Tile_Level2 - 3) Then
                                Return True
                            Else
                                Return False
                            End If
                        ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                            If (cTile(index).Top >= Tile_Level1 - 3) Then
                                Return True
                            Else
                                Return False
                            End If
                        Else
                            ' Segmented panels of any other height accept a base-level 38 tile at
                            ' any Top.
                            Return True
                        End If
                    End If
                End If

            Case TormeNex.TileHeights.TH_45
                ' The 45 height always goes to the add-on checker, even when StackOnLevel is zero.
                Return Check45HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
            Case TormeNex.TileHeights.TH_40
                Return Check40HeightTilePlacement(index)
            Case TormeNex.TileHeights.TH_60
                Return Check60FloorHeightTilePlacement(index)
            Case TormeNex.TileHeights.TH_80
                Return Check80HeightTilePlacement(index)
            Case TormeNex.TileHeights.TH_90
                Return Check90HeightTilePlacement(index)
            Case TormeNex.TileHeights.TH_120
                Return Check120HeightTilePlacement(index)
            Case TormeNex.TileHeights.TH_53
                Return Check53HeightTilePlacement(index, cTile(index).StackOnLevel)
            Case TormeNex.TileHeights.TH_76
                ' As with height 38, a stacked 76 tile is decided by the add-on checker before any
                ' panel type is considered.
                If cTile(index).StackOnLevel > 0 Then
                    Return Check76HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Else
                    If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
                        ' On the 167 Standard panel there are two accepted slots. One takes a tile
                        ' whose Bottom is no more than 6 past Tile_Level1. The other takes a tile
                        ' whose Top is at least Tile_Level1 - 6. A tile matching neither falls
                        ' through to False.
                        If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167 Then
                            If cTile(index).Bottom <= Tile_Level1 + 6 Then
                                Return True
                            ElseIf cTile(index).Top >= Tile_Level1 - 6 Then
                                Return True
                            End If
                        ElseIf CInt(cPanel(0).pHeight) > 73 Then
                            If cTile(index).Top >= Tile_Level1 - 6 Then
                                Return True
                            End If
                        End If
                    ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                        ' On semi-segmented panels, any tile with Top at or above Tile_Level1 is
                        ' accepted. The second band, from Tile_Level3 up to 22.5 short of
                        ' Tile_Level2, is accepted only for tile types not listed below. Every
                        ' other Top is rejected.
                        If cTile(index).Top >= Tile_Level1 Then
                            Return True
                        ElseIf cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 22.5 Then

                            ' Power-comm and all glazed variants are refused in the upper band.
                            ' Wood_PowerComm is not in this list, so it is accepted there like
                            ' plain tiles.
                            Select Case cTile(index).Type
                                Case TormeNex.TileTypes.Acoustic_PowerComm, _
                                TormeNex.TileTypes.Fabric_PowerComm, _
                                TormeNex.TileTypes.International_PowerComm, _
                                TormeNex.TileTypes.Glazed, _
                                TormeNex.TileTypes.Glazed_Corridor, _
                                TormeNex.TileTypes.Double_Glazed, _
                                TormeNex.TileTypes.Double_Glazed_Corridor, _
                                TormeNex.TileTypes.Architectural_Glazed, _
                                TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                                TormeNex.TileTypes.Double_Architectural_Glazed, _
                                TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                    Return False
                                Case Else
                                    Return True
                            End Select

                        Else
                            Return False
                        End If

                    ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                        ' Segmented panels hand the whole decision for a base-level 76 tile to the
                        ' height-specific checker.
                        Return Check76HeightTilePlacement(index)
                    ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then

                        ' On SegmentedRail panels, glazed types are rejected at any position.
                        ' Other types, power-comm included, need Top in the half-open band from
                        ' Tile_Level4 up to 3 short of Tile_Level3. Otherwise they fall through to
                        ' False.
                        Select Case cTile(index).Type
                            Case TormeNex.TileTypes.Glazed, _
                            TormeNex.TileTypes.Glazed_Corridor, _
                            TormeNex.TileTypes.Double_Glazed, _
                            TormeNex.TileTypes.Double_Glazed_Corridor, _
                            TormeNex.TileTypes.Architectural_Glazed, _
                            TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                            TormeNex.TileTypes.Double_Architectural_Glazed, _
                            TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                Return False
                            Case Else
                                If (cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - 3) Then
                                    Return True
                                End If
                        End Select
                    End If
                End If

            Case TormeNex.TileHeights.TH_91
                ' Architectural 91-height tiles are refused with a message before the general 91
                ' check runs, so that checker never sees these two types from here.
                If cTile(index).Type = TormeNex.TileTypes.Architectural OrElse cTile(index).Type = TormeNex.TileTypes.Architectural_Corridor Then
                    Status_Text_Icon(StatusBar, "Cannot be placed to the Floor Flush Panel.", My.Resources.Button_Red)
                    Return False
                End If
                Return Check91HeightTilePlacement(index)
            Case TormeNex.TileHeights.TH_114
                Return Check114HeightTilePlacement(index)
        End Select

    End Function

    ''' <summary>
    ''' Accepts a 120-height tile only when the panel frame style is X or Y. The lower bound depends
    ''' on panel type. Segmented and SegmentedRail panels need an enum integer height from 135 to
    ''' 180 inclusive and Top at least Tile_Level3 - 3. Standard panels must be the 130 height and
    ''' need Top at least Tile_Level2 - 3. Semi-segmented panels of any height need Top at least
    ''' Tile_Level2 - 3.
    ''' </summary>
    Private Function Check120HeightTilePlacement(ByVal index As Integer) As Boolean

        If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
            If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Or cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                If CInt(cPanel(0).pHeight) <= 180 And CInt(cPanel(0).pHeight) >= 135 Then
                    If (cTile(index).Top >= (Tile_Level3 - 3)) Then
                        Return True
                    End If
                End If
            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
                If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Then
                    If (cTile(index).Top >= (Tile_Level2 - 3)) Then
                        Return True
                    End If
                End If
            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                If (cTile(index).Top >= (Tile_Level2 - 3)) Then
                    Return True
                End If
            End If
        End If
        ' Every combination not accepted above ends here. So each rejection of a 120 tile posts
        ' the base-level message, including a wrong frame style or panel type.
        Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
        Return False

    End Function

    ''' <summary>
    ''' Only segmented and SegmentedRail panels take a 40-height tile, with no frame-style test. The
    ''' bound is strict: if Tile_Level1 were 100, a Top of 97 would fail and 97.5 would pass.
    ''' </summary>
    Private Function Check40HeightTilePlacement(ByVal index As Integer) As Boolean

        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Or cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
            If (cTile(index).Top > (Tile_Level1 - 3)) Then
                Return True
            End If
        End If
        Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
        Return False

    End Function

    ''' <summary>
    ''' Requires frame style X or Y. Standard and semi-segmented panels need Top strictly above
    ''' Tile_Level1 - 3, and segmented and SegmentedRail panels need Top strictly above Tile_Level2
    ''' - 3, at any panel height.
    ''' </summary>
    Private Function Check80HeightTilePlacement(ByVal index As Integer) As Boolean

        If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
            If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Or cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                If (cTile(index).Top > (Tile_Level1 - 3)) Then
                    Return True
                End If
            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Or cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                If (cTile(index).Top > (Tile_Level2 - 3)) Then
                    Return True
                End If
            End If
        End If
        Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
        Return False

    End Function

    ''' <summary>
    ''' Requires frame style X or Y and a panel of the 106 height. Standard panels need Top strictly
    ''' above Tile_Level2 - 3, and segmented or SegmentedRail panels need Top strictly above
    ''' Tile_Level3 - 3. Semi-segmented panels have no branch and always reach the rejection.
    ''' </summary>
    Private Function Check90HeightTilePlacement(ByVal index As Integer) As Boolean

        If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
            If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
                If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Then
                    If (cTile(index).Top > (Tile_Level2 - 3)) Then
                        Return True
                    End If
                End If
            ElseIf (cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Or cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail) Then
                If (cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106) Then
                    If (cTile(index).Top > (Tile_Level3 - 3)) Then
                        Return True
                    End If
                End If
            End If
        End If
        Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
        Return False

    End Function

    ''' <summary>
    ''' Requires frame style X or Y. SegmentedRail panels of any height, and Standard panels of the
    ''' 76 height, need Top strictly greater than Tile_Level1, so a Top exactly on Tile_Level1
    ''' fails. Segmented 76 panels relax this to Top strictly above Tile_Level2 - 3.
    ''' </summary>
    Private Function Check60FloorHeightTilePlacement(ByVal index As Integer) As Boolean

        If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
            If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                If (cTile(index).Top > (Tile_Level1)) Then
                    Return True
                End If
            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
                If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                    If (cTile(index).Top > (Tile_Level1)) Then
                        Return True
                    End If
                End If
            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                    If (cTile(index).Top > (Tile_Level2 - 3)) Then
                        Return True
                    End If
                End If
            End If
        End If
        Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
        Return False

    End Function

    ''' <summary>
    ''' The high-capacity counterpart of CheckTilePlacedOnFloorFlushPanel, again reading only
    ''' cPanel(0). It shares the 15, 23, 30, 53, 91 and 114 delegations and adds a 61 case. The 38
    ''' and 76 rules are stricter and depend on tile type. Heights 45, 40, 60, 80, 90 and 120 have
    ''' no Case here, so they return False without a status message.
    ''' </summary>
    Private Function CheckTilePlacedOnHighCapacityFloorFlushPanel(ByVal index As Integer) As Boolean

        Select Case cTile(index).TileHeight
            Case TormeNex.TileHeights.TH_15
                Return Check15HeightTilePlacement(index)
            Case TormeNex.TileHeights.TH_23
                Return Check23HeightTilePlacement(index, cTile(index).StackOnLevel)
            Case TormeNex.TileHeights.TH_30
                Return Check30HeightTilePlacement(index, cTile(index).StackOnLevel)

            Case TormeNex.TileHeights.TH_38
                If cTile(index).StackOnLevel > 0 Then
                    Return Check38HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Else
                    ' Base-level 38 tiles are judged by panel type. SegmentedRail has no Case, so
                    ' on such a panel the tile is rejected silently.
                    Select Case cPanel(0).Type
                        Case cTLE_EuroPanel.PanelTypes.Standard
                            If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Then
                                ' On a 130 Standard panel, power-comm and corridor glazed types
                                ' are refused with a message. Non-corridor glazed types are
                                ' refused only with frame style W. Everything else must have Top
                                ' in the band from Tile_Level2 up to, but not including,
                                ' Tile_Level1 + 18. If Tile_Level1 were 100, the band would run up
                                ' to 117.9, past the level, unlike the -3 margin of the ordinary
                                ' panel.
                                If (cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm) Or _
                                (cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm) Or _
                                (cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm) Or _
                                (cTile(index).Type = TormeNex.TileTypes.International_PowerComm) Or _
                                (cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor) Or _
                                (cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor) Or _
                                (cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor) Or _
                                (cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor) Then

                                    Status_Text_Icon(StatusBar, "Cannot be applied to High-Capacity Floor-Flush Panel.", My.Resources.Button_Red)
                                    Return False
                                ElseIf (cTile(index).Type = TormeNex.TileTypes.Glazed) Or _
                                (cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed) Or _
                                (cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed) Or _
                                (cTile(index).Type = TormeNex.TileTypes.Double_Glazed) Then

                                    If (cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W) Then
                                        Status_Text_Icon(StatusBar, "Cannot be applied to High-Capacity Floor-Flush Panel.", My.Resources.Button_Red)
                                        Return False
                                    Else
                                        If (cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 + 18) Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    End If
                                Else
                                    If (cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 + 18) Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                                End If
                            Else
                                ' A Standard high-capacity panel of any height other than 130
                                ' rejects base-level 38 tiles with no message.
                                Return False
                            End If
                        ' On semi-segmented panels, power-comm and corridor glazed types use the
                        ' closed band from Tile_Level2 to Tile_Level1, both ends included. Glazed
                        ' types with frame W use the band from Tile_Level2 up to 3 short of
                        ' Tile_Level1. Other glazed frames and all remaining types may start
                        ' lower, at Tile_Level3. A Top outside its band leaves the Select and
                        ' yields False.
                        Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                            Select Case cTile(index).Type
                                Case TormeNex.TileTypes.Acoustic_PowerComm, _
                                TormeNex.TileTypes.Fabric_PowerComm, _
                                TormeNex.TileTypes.Wood_PowerComm, _
                                TormeNex.TileTypes.International_PowerComm, _
                                TormeNex.TileTypes.Glazed_Corridor, _
                                TormeNex.TileTypes.Double_Glazed_Corridor, _
                                TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                                TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                    If (cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1) Then
                                        Return True
                                    End If
                                Case TormeNex.TileTypes.Glazed, _
                                TormeNex.TileTypes.Double_Glazed, _
                                TormeNex.TileTypes.Architectural_Glazed, _
                                TormeNex.TileTypes.Double_Architectural_Glazed
                                    If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                        If (cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 3) Then
                                            Return True
                                        End If
                                    Else
                                        If (cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 3) Then
                                            Return True
                                        End If
                                    End If
                                Case Else
                                    If (cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 3) Then
                                        Return True
                                    End If
                            End Select
                        ' Segmented panels branch on panel height. Any height besides 91, 106, 130
                        ' and 167 has no Case and yields False.
                        Case cTLE_EuroPanel.PanelTypes.Segmented
                            Select Case cPanel(0).pHeight
                                Case cTLE_EuroPanel.PanelHeights.PH_91
                                    ' On the 91 segmented panel, corridor glazed tiles must have
                                    ' Top at or above Tile_Level1. If not, they are refused with
                                    ' the level-1 message.
                                    If cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then
                                        If (cTile(index).Top >= Tile_Level1) Then
                                            Return True
                                        End If
                                        Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Button_Red)
                                        Return False
                                    Else
                                        If cTile(index).Type = TormeNex.TileTypes.Glazed OrElse _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed OrElse _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Glazed OrElse _
                                        cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Then

                                            ' Non-corridor glazed tiles are held to the level-1
                                            ' rule only with frame style W. Other frame styles are
                                            ' accepted at any Top.
                                            If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                                If (cTile(index).Top >= Tile_Level1) Then
                                                    Return True
                                                End If
                                                Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Button_Red)
                                                Return False
                                            Else
                                                Return True
                                            End If
                                        Else
                                            ' Power-comm types, Wood included here, get the same
                                            ' level-1 rule. Any type not matched so far is
                                            ' accepted at any Top on the 91 panel.
                                            If cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm OrElse _
                                       cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm OrElse _
                                       cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm OrElse _
                                       cTile(index).Type = TormeNex.TileTypes.International_PowerComm Then
                                                If (cTile(index).Top >= Tile_Level1) Then
                                                    Return True
                                                End If
                                                Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Button_Red)
                                                Return False
                                            Else
                                                Return True
                                            End If
                                        End If
                                    End If
                                ' The 106 and 130 segmented panels share one rule set. Corridor
                                ' glazed and power-comm tiles need Top at or above Tile_Level2.
                                ' Glazed tiles with frame W need the same, and anything else
                                ' passes at any Top.
                                Case cTLE_EuroPanel.PanelHeights.PH_106, cTLE_EuroPanel.PanelHeights.PH_130
                                    If cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.International_PowerComm Then
                                        If (cTile(index).Top >= Tile_Level2) Then
                                            Return True
                                        End If
                                        Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Button_Red)
                                        Return False
                                    Else
                                        If cTile(index).Type = TormeNex.TileTypes.Glazed OrElse _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed OrElse _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Glazed OrElse _
                                        cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Then

                                            If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                                If (cTile(index).Top >= Tile_Level2) Then
                                                    Return True
                                                End If
                                                Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Button_Red)
                                                Return False
                                            Else
                                                Return True
                                            End If
                                        Else
                                            Return True
                                        End If
                                    End If
                                ' On the 167 segmented panel, corridor glazed, power-comm and
                                ' W-framed glazed tiles need Top strictly above Tile_Level3. These
                                ' rejections post no message, unlike the shorter panels.
                                Case cTLE_EuroPanel.PanelHeights.PH_167
                                    If cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.International_PowerComm Then
                                        If (cTile(index).Top > Tile_Level3) Then
                                            Return True
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Glazed OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Double_Glazed OrElse _
                                    cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Then

                                        If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                            If (cTile(index).Top > Tile_Level3) Then
                                                Return True
                                            End If
                                        Else
                                            Return True
                                        End If
                                    Else
                                        Return True
                                    End If
                            End Select
                    End Select
                End If

            Case TormeNex.TileHeights.TH_61
                ' The 61 height is handled only on high-capacity panels; the ordinary floor-flush
                ' function has no Case for it and returns False.
                Return Check61HeightTilePlacement(index, cTile(index).StackOnLevel)
            Case TormeNex.TileHeights.TH_53
                Return Check53HeightTilePlacement(index, cTile(index).StackOnLevel)
            Case TormeNex.TileHeights.TH_76
                If cTile(index).StackOnLevel > 0 Then
                    Return Check76HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Else
                    ' On Standard panels, a base-level 76 tile's rule depends on its type. A type
                    ' matching a Case but no inner condition leaves the Select and yields False.
                    If (cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard) Then
                        Select Case cTile(index).Type
                            Case TormeNex.TileTypes.Glazed_Corridor, _
                            TormeNex.TileTypes.Double_Glazed_Corridor, _
                            TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                            TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                ' Corridor glazed tiles cannot go on the 91 Standard panel at all.
                                ' On other heights they need Top strictly greater than
                                ' Tile_Level1.
                                If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_91 Then
                                    Return False
                                Else
                                    If cTile(index).Top > Tile_Level1 Then
                                        Return True
                                    End If
                                End If
                            Case TormeNex.TileTypes.Glazed, _
                            TormeNex.TileTypes.Double_Glazed, _
                            TormeNex.TileTypes.Architectural_Glazed, _
                            TormeNex.TileTypes.Double_Architectural_Glazed
                                ' W-framed glazed tiles follow the corridor rule. Other frames
                                ' accept Top at or above Tile_Level1 on the 91, 106 and 130
                                ' panels. On the 167 panel the bound moves to strictly above
                                ' Tile_Level2. Panel heights outside these four reject the tile.
                                If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                    If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_91 Then
                                        Return False
                                    Else
                                        If cTile(index).Top > Tile_Level1 Then
                                            Return True
                                        End If
                                    End If
                                Else
                                    Select Case cPanel(0).pHeight
                                        Case cTLE_EuroPanel.PanelHeights.PH_91, cTLE_EuroPanel.PanelHeights.PH_106, cTLE_EuroPanel.PanelHeights.PH_130
                                            If cTile(index).Top >= Tile_Level1 Then
                                                Return True
                                            End If
                                        Case cTLE_EuroPanel.PanelHeights.PH_167
                                            If cTile(index).Top > Tile_Level2 Then
                                                Return True
                                            End If
                                    End Select
                                End If

                            ' Only Acoustic, Fabric and International power-comm are listed, so
                            ' Wood_PowerComm takes the Case Else branch. These three need a panel
                            ' whose enum integer height is at most 135 and a Top strictly above
                            ' Tile_Level1. Taller panels reject them.
                            Case TormeNex.TileTypes.Acoustic_PowerComm, _
                            TormeNex.TileTypes.Fabric_PowerComm, _
                            TormeNex.TileTypes.International_PowerComm
                                If CInt(cPanel(0).pHeight) <= 135 Then
                                    If cTile(index).Top > Tile_Level1 Then
                                        Return True
                                    End If
                                End If
                            Case Else

                                ' Remaining types use Tile_Level1 on panels up to an integer
                                ' height of 135 and Tile_Level2 on taller ones. Both bounds are
                                ' strict.
                                If CInt(cPanel(0).pHeight) <= 135 Then
                                    If cTile(index).Top > Tile_Level1 Then
                                        Return True
                                    End If
                                Else
                                    If cTile(index).Top > Tile_Level2 Then
                                        Return True
                                    End If
                                End If
                        End Select

                    ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                        ' Semi-segmented high-capacity panels apply the same two-band rule as the
                        ' ordinary floor-flush panel, with the same excluded types in the lower
                        ' band.
                        If cTile(index).Top >= Tile_Level1 Then
                            Return True
                        ElseIf (cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 22.5) Then

                            Select Case cTile(index).Type
                                Case TormeNex.TileTypes.Acoustic_PowerComm, _
                                TormeNex.TileTypes.Fabric_PowerComm, _
                                TormeNex.TileTypes.International_PowerComm, _
                                TormeNex.TileTypes.Glazed, _
                                TormeNex.TileTypes.Glazed_Corridor, _
                                TormeNex.TileTypes.Double_Glazed, _
                                TormeNex.TileTypes.Double_Glazed_Corridor, _
                                TormeNex.TileTypes.Architectural_Glazed, _
                                TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                                TormeNex.TileTypes.Double_Architectural_Glazed, _
                                TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                    Return False
                                Case Else
                                    Return True
                            End Select

                        Else
                            Return False
                        End If
                    ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                        ' Segmented 76 panels reject a base-level 76 tile. Other segmented heights
                        ' delegate to the height-specific checker. No branch exists for
                        ' SegmentedRail here, so such panels yield False.
                        If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                            Return False
                        Else
                            Return Check76HeightTilePlacement(index)
                        End If
                    End If
                End If

            Case TormeNex.TileHeights.TH_91
                If cTile(index).Type = TormeNex.TileTypes.Architectural OrElse cTile(index).Type = TormeNex.TileTypes.Architectural_Corridor Then
                    Status_Text_Icon(StatusBar, "Cannot be placed to the Floor Flush Panel.", My.Resources.Button_Red)
                    Return False
                End If
                Return Check91HeightTilePlacement(index)
            Case TormeNex.TileHeights.TH_114
                Return Check114HeightTilePlacement(index)
        End Select

    End Function

    ''' <summary>
    ''' Returns a tile to an unplaced state: panel location set to Panel2sides, level reset to 0,
    ''' and the text of the second and third StatusBar items cleared. StatusBar must hold at least
    ''' three items, or Items.Item throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub PlaceResultFalse(Index As Integer)

        cTile(Index).PanelLocation = TormeNex.PanelLocations.Panel2sides
        cTile(Index).Level = 0
        StatusBar.Items.Item(1).Text = ""
        StatusBar.Items.Item(2).Text = ""

    End Sub

#End Region

End Class
