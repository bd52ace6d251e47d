' Decides whether a tile placed at the base of an elevated high-capacity panel may stay where it
' is, returning True to accept it and False to reject it. The decision runs from the tile's type,
' to its TileHeight, then, for unstacked 38- and 76-height tiles, to the Type, pHeight and frame
' style of cPanel(0). It ends in a comparison of the tile's Top against the Tile_Level thresholds,
' with cTile_Height or cTile_Height_Corridor as the margin. Other heights, and stacked tiles, are
' handed to the Check...HeightTilePlacement helpers, whose results are returned unchanged. Some
' rejections also post a red status-bar message through Status_Text_Icon, so a call can have a
' visible effect besides its result.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True when cTile(index) may stay at its current position. It reads only cTile(index),
    ''' cPanel(0) and the level and height fields, so index must be a valid cTile index. Any path
    ''' that ends without a Return yields False, the Boolean default. That covers tile heights not
    ''' listed in the Select below and several panel heights that match no Case.
    ''' </summary>
    Private Function CheckTilePlacedOnHightCapacityElevatedPanel(ByVal index As Integer) As Boolean
#Region "Height Re-Assignment"
        ' Not binds more loosely than = in Visual Basic, so each clause reads Not (Type = X). The
        ' And chain is therefore true only when the type is none of the thirteen baseboard,
        ' floor-flush and Wood_Power_FloorFlush types listed. Those types all drop to the Else at
        ' the end and are rejected without a message.
        If _
            Not cTile(index).Type = TormeNex.TileTypes.BaseBoard And _
            Not cTile(index).Type = TormeNex.TileTypes.Architectural_FloorFlush And _
             Not cTile(index).Type = TormeNex.TileTypes.Fabric_FloorFlush And _
             Not cTile(index).Type = TormeNex.TileTypes.Acoustic_FloorFlush And _
             Not cTile(index).Type = TormeNex.TileTypes.BaseBoard_Corridor And _
             Not cTile(index).Type = TormeNex.TileTypes.Architectural_FloorFlush_Corridor And _
             Not cTile(index).Type = TormeNex.TileTypes.Fabric_FloorFlush_Corridor And _
             Not cTile(index).Type = TormeNex.TileTypes.Acoustic_FloorFlush_Corridor And _
             Not cTile(index).Type = TormeNex.TileTypes.Laminate_FloorFlush_Corridor And _
             Not cTile(index).Type = TormeNex.TileTypes.Laminate_FloorFlush And _
             Not cTile(index).Type = TormeNex.TileTypes.Metal_FloorFlush_Corridor And _
             Not cTile(index).Type = TormeNex.TileTypes.Metal_FloorFlush And _
             Not cTile(index).Type = TormeNex.TileTypes.Wood_Power_FloorFlush Then

            ' Dispatches on tile height. Heights 15, 91 and 114 go to helpers that receive only
            ' the index, while 23, 30, 53 and 61 also pass StackOnLevel. Heights 38 and 76 are
            ' decided inline when the tile is not stacked. A height outside these cases leaves the
            ' Select without a Return, which gives False.
            Select Case cTile(index).TileHeight
                Case TormeNex.TileHeights.TH_15
                    Return Check15HeightTilePlacement(index)
                Case TormeNex.TileHeights.TH_23
                    Return Check23HeightTilePlacement(index, cTile(index).StackOnLevel)
                Case TormeNex.TileHeights.TH_30
                    Return Check30HeightTilePlacement(index, cTile(index).StackOnLevel)
                Case TormeNex.TileHeights.TH_38
                    ' A 38-height tile with StackOnLevel above zero is judged by the add-on
                    ' helper, so the panel-base rules below never see it. A level of zero or less
                    ' falls through to the inline rules.
                    If cTile(index).StackOnLevel > 0 Then
                        Return Check38HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                    Else

                        ' Only the first panel, cPanel(0), is consulted, and the rules branch on
                        ' its Type: Standard, SegmentedRail, Semi_Segmented or Segmented. A panel
                        ' type outside these four matches no branch, and the function yields
                        ' False.
                        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then

                            ' On a Standard panel, the four PowerComm types and the four corridor
                            ' glazed types are rejected at once, whatever the panel height or tile
                            ' position.
                            Select Case cTile(index).Type
                                Case _
                                    TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm, _
                                    TormeNex.TileTypes.International_PowerComm, _
                                    TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed_Corridor, _
                                    TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                    Return False
                                Case Else
                                    ' Every other type is accepted only on a PH_130 panel; any
                                    ' other Standard panel height rejects it silently.
                                    If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Then

                                        Select Case cTile(index).Type
                                            Case _
                                                TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Architectural_Glazed, _
                                                TormeNex.TileTypes.Double_Architectural_Glazed

                                                ' Glazed types with frame style W are refused here.
                                                ' Other frame styles go on to exactly the same
                                                ' position test that Case Else applies, so the two
                                                ' branches differ only in this W check.
                                                If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                                    Return False
                                                Else
                                                    ' The window is exclusive at Tile_Level2 and
                                                    ' inclusive at Tile_Level1 minus cTile_Height. A
                                                    ' tile whose Top equals Tile_Level2 exactly fails
                                                    ' here, yet the Semi_Segmented branch below, which
                                                    ' uses >=, accepts that same Top.
                                                    If cTile(index).Top > Tile_Level2 And cTile(index).Top <= _
                                                        Tile_Level1 - cTile_Height Then
                                                        Return True
                                                    Else
                                                        Return False
                                                    End If
                                                End If
                                            Case Else

                                                If cTile(index).Top > Tile_Level2 And cTile(index).Top <= Tile_Level1 - _
                                                    cTile_Height Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                        End Select
                                    Else
                                        Return False
                                    End If
                            End Select
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then

                            ' SegmentedRail panels allow 38-height tiles only on PH_130 and
                            ' PH_167; any other panel height returns False through Case Else.
                            Select Case cPanel(0).pHeight
                                Case cTLE_EuroPanel.PanelHeights.PH_130

                                    Select Case cTile(index).Type
                                        Case _
                                            TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed_Corridor, _
                                            TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                            Return False
                                        Case _
                                            TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm, _
                                            TormeNex.TileTypes.International_PowerComm

                                            ' PowerComm tiles on a PH_130 rail panel ignore
                                            ' position entirely. Panel frame style H rejects them,
                                            ' and every other frame style accepts them at any Top.
                                            If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.H Then
                                                Return False
                                            Else
                                                Return True
                                            End If

                                        Case _
                                            TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Architectural_Glazed, _
                                            TormeNex.TileTypes.Double_Architectural_Glazed

                                            If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                                Return False
                                            Else
                                                ' This test uses the band from Tile_Level3
                                                ' (inclusive) to Tile_Level2 minus cTile_Height
                                                ' (exclusive), not the Tile_Level2-to-Tile_Level1
                                                ' band used on Standard panels. Non-W glazed tiles
                                                ' and the Case Else types share it.
                                                If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - _
                                                    cTile_Height Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            End If
                                        Case Else

                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - _
                                                cTile_Height Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                    End Select
                                Case cTLE_EuroPanel.PanelHeights.PH_167

                                    ' On PH_167 the allowed band depends on both tile type and
                                    ' frame style. Corridor glazed tiles and W-framed glazed tiles
                                    ' use cTile_Height_Corridor as the upper margin. Non-W glazed
                                    ' tiles and ordinary types start from Tile_Level4 and use
                                    ' cTile_Height.
                                    Select Case cTile(index).Type
                                        Case _
                                            TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed_Corridor, _
                                            TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor

                                            ' Corridor glazed tiles are accepted from Tile_Level3
                                            ' up to, but excluding, Tile_Level2 minus
                                            ' cTile_Height_Corridor.
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - _
                                                cTile_Height_Corridor Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        Case _
                                            TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Architectural_Glazed, _
                                            TormeNex.TileTypes.Double_Architectural_Glazed

                                            ' For plain glazed types, the W frame style gets the
                                            ' same Tile_Level3 window with the corridor margin as
                                            ' the corridor glazed case above. Every other frame
                                            ' style gets a window starting at Tile_Level4 with the
                                            ' cTile_Height margin.
                                            If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then

                                                If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - _
                                                    cTile_Height_Corridor Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            Else

                                                If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - _
                                                    cTile_Height Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            End If
                                        Case _
                                            TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm, _
                                            TormeNex.TileTypes.International_PowerComm

                                            ' Panel frame style H confines PowerComm tiles to the
                                            ' Tile_Level3 band with the corridor margin, and any
                                            ' other style accepts them at any Top. This is the
                                            ' reverse of PH_130, where H rejected them outright.
                                            If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.H Then

                                                If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - _
                                                    cTile_Height_Corridor Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            Else
                                                Return True
                                            End If
                                        Case Else

                                            If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - _
                                                cTile_Height Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                    End Select
                                Case Else
                                    Return False
                            End Select
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then

                            ' Semi_Segmented panels test the tile type with If/ElseIf chains
                            ' instead of Select. Each rejection except the final catch-all posts a
                            ' red status message before returning False.
                            If cTile(index).Type = TormeNex.TileTypes.Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or _
                                cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or _
                                cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Then

                                ' W-framed glazed tiles get only the Tile_Level2 window, which is
                                ' closed at both ends. Other frame styles may start from
                                ' Tile_Level3 and must stay strictly below Tile_Level1 minus
                                ' cTile_Height, which matches the "level 2 or 3" message.
                                If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then

                                    If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - _
                                        cTile_Height Then
                                        Return True
                                    Else
                                        Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                        Return False
                                    End If
                                Else

                                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - cTile_Height Then
                                        Return True
                                    Else
                                        Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                        Return False
                                    End If
                                End If
                            ElseIf _
                                cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or _
                                cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or _
                                cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then

                                ' Corridor glazed types use the same closed Tile_Level2 window as
                                ' W-framed glazed tiles, whatever their own frame style.
                                If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - cTile_Height Then
                                    Return True
                                Else
                                    Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                    Return False
                                End If
                            ElseIf _
                                cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or _
                                cTile(index).Type = TormeNex.TileTypes.International_PowerComm Or cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm Then

                                ' The upper bound here is strict (<). So a PowerComm tile whose
                                ' Top equals Tile_Level1 minus cTile_Height is rejected, while a
                                ' corridor glazed tile at that same Top is accepted by the test
                                ' above.
                                If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - cTile_Height Then
                                    Return True
                                Else
                                    Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                    Return False
                                End If
                            Else

                                ' Every other type is accepted strictly between Tile_Level3 and
                                ' Tile_Level1 with no height margin, and a failure shows no status
                                ' message.
                                If cTile(index).Top > Tile_Level3 And cTile(index).Top < Tile_Level1 Then
                                    Return True
                                Else
                                    Return False
                                End If
                            End If

                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then

                            ' Segmented panels branch on PH_91, PH_106, PH_130, PH_152 and PH_167.
                            ' Any other height leaves the Select with no Return, so the tile is
                            ' rejected without a message.
                            Select Case cPanel(0).pHeight
                                Case cTLE_EuroPanel.PanelHeights.PH_91
                                    If cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or _
                                        cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Then
                                        Status_Text_Icon(Me.StatusBar, "Cannot be placed at the base of Segmented Hight-Capacity Panel.", My.Resources.Button_Red)
                                        Return False
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Glazed Or cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Then
                                        ' On PH_91, W-framed glazed tiles are refused silently.
                                        ' Other frame styles get the closed Tile_Level2 window,
                                        ' and a message appears when the tile is outside it.
                                        If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                            Return False
                                        Else
                                            If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - cTile_Height Then
                                                Return True
                                            Else
                                                Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or _
                                        cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or _
                                        cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm Or _
                                        cTile(index).Type = TormeNex.TileTypes.International_PowerComm Then
                                        ' PowerComm tiles on PH_91 need Top strictly greater than
                                        ' Tile_Level1, and the remaining types need Top strictly
                                        ' greater than Tile_Level2. Neither test has an upper
                                        ' limit, and neither posts a message.
                                        If cTile(index).Top > Tile_Level1 Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    Else
                                        If cTile(index).Top > Tile_Level2 Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    End If
                                Case cTLE_EuroPanel.PanelHeights.PH_106
                                    ' On PH_106, all eight glazed types share the closed
                                    ' Tile_Level2 window, corridor or not and regardless of frame
                                    ' style.
                                    If cTile(index).Type = TormeNex.TileTypes.Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or _
                                        cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Then
                                        If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - cTile_Height Then
                                            Return True
                                        Else
                                            Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            Return False
                                        End If
                                    Else
                                        ' Other types only need Top greater than Tile_Level2 minus
                                        ' cTile_Height_Corridor. There is no upper bound, so any
                                        ' Top past that threshold passes.
                                        If cTile(index).Top > Tile_Level2 - cTile_Height_Corridor Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    End If
                                Case cTLE_EuroPanel.PanelHeights.PH_130
                                    If cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or _
                                        cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or _
                                        cTile(index).Type = TormeNex.TileTypes.International_PowerComm Or _
                                        cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm Then
                                        ' PowerComm tiles on PH_130 need only Top of at least
                                        ' Tile_Level2. With no upper bound, this fits the failure
                                        ' message, which allows level 1 as well as level 2.
                                        If cTile(index).Top >= Tile_Level2 Then
                                            Return True
                                        Else
                                            Status_Text_Icon(Me.StatusBar, "Only can be placed at level 1 or 2.", My.Resources.Button_Red)
                                            Return False
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or _
                                        cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or _
                                        cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then
                                        If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - cTile_Height Then
                                            Return True
                                        Else
                                            Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            Return False
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Then
                                        ' W-framed glazed tiles keep the closed Tile_Level2
                                        ' window. Other frame styles move the lower bound to
                                        ' Tile_Level3 and keep the same inclusive limit of
                                        ' Tile_Level1 minus cTile_Height.
                                        If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                            If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - cTile_Height Then
                                                Return True
                                            Else
                                                Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        Else
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top <= Tile_Level1 - cTile_Height Then
                                                Return True
                                            Else
                                                Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        End If
                                    Else
                                        ' Remaining types on PH_130 pass at any Top strictly
                                        ' greater than Tile_Level3, with no message on failure.
                                        If cTile(index).Top > Tile_Level3 Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    End If
                                Case cTLE_EuroPanel.PanelHeights.PH_152
                                    ' PH_152 treats all eight glazed types alike and does not
                                    ' check frame style. It accepts them from Tile_Level2 up to,
                                    ' but excluding, Tile_Level1 minus cTile_Height_Corridor.
                                    ' Other types pass at Tile_Level3 or beyond, and no branch
                                    ' here writes a status message.
                                    Select Case cTile(index).Type
                                        Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, _
                                            TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                            If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - cTile_Height_Corridor Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        Case Else
                                            If cTile(index).Top >= Tile_Level3 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                    End Select
                                Case cTLE_EuroPanel.PanelHeights.PH_167
                                    ' On PH_167, a PowerComm tile passes when Top is at least
                                    ' Tile_Level3. Below that, the inner If has no Else, so
                                    ' control runs past the end of the Select and the function
                                    ' returns the Boolean default, False, without a message.
                                    If cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or _
                                        cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or _
                                        cTile(index).Type = TormeNex.TileTypes.Wood_PowerComm Or _
                                        cTile(index).Type = TormeNex.TileTypes.International_PowerComm Then
                                        If cTile(index).Top >= Tile_Level3 Then
                                            Return True
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or _
                                        cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Then
                                        ' W frames allow Top from Tile_Level3 and other frames
                                        ' from Tile_Level4, both capped inclusively at Tile_Level1
                                        ' minus cTile_Height. The two messages list "2 or 3" and
                                        ' "2, 3 or 4" to match.
                                        If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top <= Tile_Level1 - cTile_Height Then
                                                Return True
                                            Else
                                                Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        Else
                                            If cTile(index).Top >= Tile_Level4 And cTile(index).Top <= Tile_Level1 - cTile_Height Then
                                                Return True
                                            Else
                                                Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2, 3 or 4.", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        End If
                                    ElseIf cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or _
                                       cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Or _
                                       cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or _
                                       cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then
                                        ' Corridor glazed tiles use the same window as W-framed
                                        ' glazed tiles, starting at Tile_Level3.
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top <= Tile_Level1 - cTile_Height Then
                                            Return True
                                        Else
                                            Status_Text_Icon(Me.StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                            Return False
                                        End If
                                    Else
                                        ' Any other type is accepted on a PH_167 Segmented panel
                                        ' with no position check at all.
                                        Return True
                                    End If

                            End Select

                        End If
                    End If

                Case TormeNex.TileHeights.TH_53
                    Return Check53HeightTilePlacement(index, cTile(index).StackOnLevel)
                Case TormeNex.TileHeights.TH_61
                    Return Check61HeightTilePlacement(index, cTile(index).StackOnLevel)
                Case TormeNex.TileHeights.TH_76
                    ' Same split as for 38-height tiles: a stacked 76-height tile goes to the
                    ' add-on helper, and an unstacked one is judged by the panel rules below.
                    If cTile(index).StackOnLevel > 0 Then
                        Return Check76HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                    Else

                        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then

                            ' On Standard panels, corridor glazed types are refused outright, and
                            ' so are plain glazed types with W frames.
                            Select Case cTile(index).Type
                                Case TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                                    TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                    Return False
                                Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Architectural_Glazed, _
                                    TormeNex.TileTypes.Double_Architectural_Glazed
                                    If cTile(index).TileFrameStyle = TormeNex.TileFrameStyles.W Then
                                        Return False
                                    Else
                                        ' Non-W glazed tiles are allowed only on PH_167 panels,
                                        ' strictly between Tile_Level2 and Tile_Level1 minus
                                        ' cTile_Height. PH_91, PH_106 and PH_130 reject them, and
                                        ' any other height ends the function with False.
                                        Select Case cPanel(0).pHeight
                                            Case cTLE_EuroPanel.PanelHeights.PH_91, cTLE_EuroPanel.PanelHeights.PH_106, _
                                                cTLE_EuroPanel.PanelHeights.PH_130
                                                Return False
                                            Case cTLE_EuroPanel.PanelHeights.PH_167
                                                If cTile(index).Top > Tile_Level2 And cTile(index).Top < Tile_Level1 - _
                                                    cTile_Height Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                        End Select
                                    End If
                                ' Only three PowerComm types are listed here. Wood_PowerComm is
                                ' absent, so Case Else below judges it.
                                Case _
                                    TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.International_PowerComm

                                    ' CInt turns the PanelHeights member into its underlying
                                    ' integer, so this compares the enum's declared value, not a
                                    ' measured height. When the check passes, the tile must have
                                    ' Top of at least Tile_Level1.
                                    If CInt(Me.cPanel(0).pHeight) <= 91 _
                                        Then
                                        Return False
                                    Else
                                        If cTile(index).Top >= Tile_Level1 Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    End If
                                Case Else ' Everything else is 4 colors, so can be placed at the bottom of the panel.

                                    ' This uses the same enum-to-integer comparison, against 108.
                                    ' Panels whose value is 108 or less require Top strictly
                                    ' greater than Tile_Level1. Larger values accept any Top
                                    ' greater than Tile_Level2 minus cTile_Height_Corridor.
                                    If CInt(Me.cPanel(0).pHeight) <= 108 Then
                                        If cTile(index).Top > Tile_Level1 Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    Else
                                        If cTile(index).Top > Tile_Level2 - cTile_Height_Corridor Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    End If
                            End Select
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                            ' On Semi_Segmented panels, every glazed type, corridor or not, is
                            ' refused for 76-height tiles, with no message.
                            If cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed Or _
                               cTile(index).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or _
                               cTile(index).Type = TormeNex.TileTypes.Glazed_Corridor Or _
                               cTile(index).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or _
                               cTile(index).Type = TormeNex.TileTypes.Glazed Or _
                               cTile(index).Type = TormeNex.TileTypes.Double_Glazed Or _
                               cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed Or _
                               cTile(index).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then

                                Return False

                            ElseIf cTile(index).Type = TormeNex.TileTypes.Acoustic_PowerComm Or _
                            cTile(index).Type = TormeNex.TileTypes.Fabric_PowerComm Or _
                            cTile(index).Type = TormeNex.TileTypes.International_PowerComm Then

                                ' The three listed PowerComm types need Top of at least
                                ' Tile_Level1. Wood_PowerComm is not in this list, so it gets the
                                ' two-band test below.
                                If cTile(index).Top >= Tile_Level1 Then
                                    Return True
                                Else
                                    Return False
                                End If
                            Else

                                ' Other types pass in either of two bands: at Tile_Level1 or
                                ' beyond, or from Tile_Level3 up to, but excluding, Tile_Level2
                                ' minus 22.5. The 22.5 is a literal, not cTile_Height or
                                ' cTile_Height_Corridor, so changing those fields does not move
                                ' this bound.
                                If cTile(index).Top >= Tile_Level1 Then
                                    Return True
                                ElseIf cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - _
                                22.5 Then
                                    Return True
                                Else
                                    Return False
                                End If

                            End If

                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then


                            ' A PH_76 Segmented panel refuses the tile outright. Every other
                            ' height defers to Check76HeightTilePlacement, which takes only the
                            ' index; StackOnLevel is already known to be zero or less here.
                            Select Case cPanel(0).pHeight
                                Case cTLE_EuroPanel.PanelHeights.PH_76
                                    Return False
                                Case Else
                                    Return Check76HeightTilePlacement(index)
                            End Select

                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then

                            ' SegmentedRail rules for 76-height tiles: the four PowerComm types
                            ' are limited to the Tile_Level4 band, and all eight glazed types are
                            ' refused. A panel type outside the four handled here leaves the
                            ' function with False.
                            Select Case cTile(index).Type
                                Case _
                                    TormeNex.TileTypes.Acoustic_PowerComm, TormeNex.TileTypes.Fabric_PowerComm, TormeNex.TileTypes.Wood_PowerComm, _
                                    TormeNex.TileTypes.International_PowerComm

                                    ' PowerComm tiles need Top from Tile_Level4 (inclusive) to
                                    ' Tile_Level3 minus cTile_Height_Corridor (exclusive).
                                    If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - _
                                        cTile_Height_Corridor Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                                Case _
                                    TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, _
                                    TormeNex.TileTypes.Double_Glazed_Corridor, _
                                    TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, _
                                    TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                    Return False
                                Case Else

                                    ' Ordinary types may sit in the band just above Tile_Level2
                                    ' (exclusive at Tile_Level2) or in the same Tile_Level4 band
                                    ' allowed to PowerComm tiles. Each upper limit is reduced by
                                    ' cTile_Height_Corridor, not cTile_Height.
                                    If cTile(index).Top > Tile_Level2 And cTile(index).Top < Tile_Level1 - _
                                        cTile_Height_Corridor Then
                                        Return True
                                    ElseIf cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - _
                                        cTile_Height_Corridor Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                            End Select

                        End If
                    End If
                ' Heights 91 and 114 are delegated with only the index, like 15, so their helpers
                ' get no stack level from this method.
                Case TormeNex.TileHeights.TH_91
                    Return Check91HeightTilePlacement(index)
                Case TormeNex.TileHeights.TH_114
                    Return Check114HeightTilePlacement(index)
            End Select
        Else
            ' Only the thirteen types excluded by the test at the top reach this branch, and it
            ' posts no status message.
            Return False ' Can't place an accessory at the base of the elevated hight-capacity panel.
        End If
#End Region

    End Function

End Class
