' Decides whether tile cTile(I) sits at a vertical position that its type and height allow. It
' returns True to accept the position and False to reject it, sometimes first posting a red status
' message through Status_Text_Icon. Positions are compared with the guide lines Tile_Level0 to
' Tile_Level6 and with the add-on controls Outsidepanel(n) shifted by panelTop. Each band runs
' from a higher-numbered level line at its top to the next lower-numbered line below, as the
' paired Top and bottom tests require. cPanel holds the model, with index 0 the base panel and
' indexes 1 to 4 the add-ons that a tile names through StackOnLevel. Baseboards are checked first;
' then a base panel of any type other than PT_None selects the level rules, while PT_None selects
' rules measured against the tile's own add-on.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any path that ends without an explicit Return, at Exit Function or at End Function, yields
    ''' False, the default Boolean. Most bottom-edge and top-edge tests allow 3 units of slack, so a
    ''' tile snapped a little past a line is still accepted. Rejections without a status message
    ''' leave the caller to decide how to report them.
    ''' </summary>
    Private Function CheckTilePlacement(ByVal I As Integer) As Boolean
        Dim HeightTo As Integer
        Dim HeightFrom As Integer
        Dim bottom As Integer
        bottom = InsidePanel_raceway.Bottom + panelTop
        ' Baseboards are judged before the panel type is read, so they are checked the same way
        ' whether or not a base panel exists. Any baseboard whose Top is no higher than 3 units
        ' above Tile_Level0 passes.
        If cTile(I).Type = TSTPAD.TileTypes.BaseBoard Then
            If cTile(I).Top >= Tile_Level0 - 3 Then
                Return True
            Else
                Return False
            End If
        End If
        ' Any configured base panel type takes this branch, which ends at Exit Function. A base
        ' panel of type PT_None skips the branch and is handled by the add-on relative checks
        ' further down.
        If cPanel(0).Type <> cTALNEDORPanel.PanelTypes.PT_None Then
            ' The tile height chooses the rule set. A height outside TH_15, TH_38 and TH_76
            ' matches no case and ends as False.
            Select Case cTile(I).TileHeight
                ' A 15-height tile is only valid inside an add-on band, and its Height must equal
                ' that add-on control's Height. The taller the base panel, the higher the band
                ' that the first add-on occupies: PH_76 starts at Level3-Level2, PH_107 at
                ' Level4-Level3, PH_130 at Level4-Level3, PH_168 at Level5-Level4 and PH_206 at
                ' Level6-Level5.
                Case TSTPAD.TileHeights.TH_15
                    Select Case cPanel(0).pHeight
                        Case cTALNEDORPanel.PanelHeights.PH_76
                            ' Each visible add-on is tried in turn, moving one band up per step.
                            ' If an add-on is hidden, the chain stops and the tile is rejected.
                            ' Example: Outsidepanel(1) is visible but Outsidepanel(2) is hidden,
                            ' and the tile lies between Level4 and Level3. The first test fails,
                            ' nothing further returns, and Exit Function gives False.
                            If Outsidepanel(1).Visible Then
                                If cTile(I).Top >= Tile_Level3 And (cTile(I).Top + cTile(I).Height <= Tile_Level2 + 3) And cTile(I).Height = Outsidepanel(1).Height Then
                                    Return True
                                Else
                                    If Outsidepanel(2).Visible Then
                                        If cTile(I).Top >= Tile_Level4 And (cTile(I).Top + cTile(I).Height <= Tile_Level3 + 3) And cTile(I).Height = Outsidepanel(2).Height Then
                                            Return True
                                        Else
                                            If Outsidepanel(3).Visible Then
                                                If cTile(I).Top >= Tile_Level5 And (cTile(I).Top + cTile(I).Height <= Tile_Level4 + 3) And cTile(I).Height = Outsidepanel(3).Height Then
                                                    Return True
                                                Else
                                                    If Outsidepanel(4).Visible Then
                                                        If cTile(I).Top >= Tile_Level6 And (cTile(I).Top + cTile(I).Height <= Tile_Level5 + 3) And cTile(I).Height = Outsidepanel(4).Height Then
                                                            Return True
                                                        Else
                                                            Return False
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        ' The first band here, Level3-Level2, needs no height match. Only the
                        ' add-on bands above it require the tile Height to equal the matching
                        ' Outsidepanel Height.
                        Case cTALNEDORPanel.PanelHeights.PH_107
                            If cTile(I).Top >= Tile_Level3 And (cTile(I).Top + cTile(I).Height <= Tile_Level2 + 3) Then
                                Return True
                            Else
                                If Outsidepanel(1).Visible Then
                                    If cTile(I).Top >= Tile_Level4 And (cTile(I).Top + cTile(I).Height <= Tile_Level3 + 3) And cTile(I).Height = Outsidepanel(1).Height Then
                                        Return True
                                    Else
                                        If Outsidepanel(2).Visible Then
                                            If cTile(I).Top >= Tile_Level5 And (cTile(I).Top + cTile(I).Height <= Tile_Level4 + 3) And cTile(I).Height = Outsidepanel(2).Height Then
                                                Return True
                                            Else
                                                If Outsidepanel(3).Visible Then
                                                    If cTile(I).Top >= Tile_Level6 And (cTile(I).Top + cTile(I).Height <= Tile_Level5 + 3) And cTile(I).Height = Outsidepanel(3).Height Then
                                                        Return True
                                                    Else
                                                        Return False
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        ' Same one-band-per-add-on chain, starting one band higher than PH_107.
                        ' Example: Outsidepanel(1) is visible, the tile Top equals Tile_Level4,
                        ' the Height equals Outsidepanel(1).Height and the bottom is at most
                        ' Tile_Level3 + 3. That gives True.
                        Case cTALNEDORPanel.PanelHeights.PH_130
                            If Outsidepanel(1).Visible Then
                                If cTile(I).Top >= Tile_Level4 And (cTile(I).Top + cTile(I).Height <= Tile_Level3 + 3) And cTile(I).Height = Outsidepanel(1).Height Then
                                    Return True
                                Else
                                    If Outsidepanel(2).Visible Then
                                        If cTile(I).Top >= Tile_Level5 And (cTile(I).Top + cTile(I).Height <= Tile_Level4 + 3) And cTile(I).Height = Outsidepanel(2).Height Then
                                            Return True
                                        Else
                                            If Outsidepanel(3).Visible Then
                                                If cTile(I).Top >= Tile_Level6 And (cTile(I).Top + cTile(I).Height <= Tile_Level5 + 3) And cTile(I).Height = Outsidepanel(3).Height Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        ' Only two add-on bands fit above this base height, so only
                        ' Outsidepanel(1) and Outsidepanel(2) are consulted.
                        Case cTALNEDORPanel.PanelHeights.PH_168
                            If Outsidepanel(1).Visible Then
                                If cTile(I).Top >= Tile_Level5 And (cTile(I).Top + cTile(I).Height <= Tile_Level4 + 3) And cTile(I).Height = Outsidepanel(1).Height Then
                                    Return True
                                Else
                                    If Outsidepanel(2).Visible Then
                                        If cTile(I).Top >= Tile_Level6 And (cTile(I).Top + cTile(I).Height <= Tile_Level5 + 3) And cTile(I).Height = Outsidepanel(2).Height Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    End If
                                End If
                            End If
                        ' Only a single add-on band, Level6-Level5, remains above this base
                        ' height.
                        Case cTALNEDORPanel.PanelHeights.PH_206
                            If Outsidepanel(1).Visible Then
                                If cTile(I).Top >= Tile_Level6 And (cTile(I).Top + cTile(I).Height <= Tile_Level5 + 3) And cTile(I).Height = Outsidepanel(1).Height Then
                                    Return True
                                Else
                                    Return False
                                End If
                            End If
                    End Select
                ' A 38-height tile first has to suit the add-on it is stacked on, if any. Then its
                ' type decides which levels and panel types are allowed.
                Case TSTPAD.TileHeights.TH_38
                    ' StackOnLevel 0 means the tile is not stacked on an add-on, so the stacking
                    ' checks are skipped.
                    If cTile(I).StackOnLevel > 0 Then
                        ' The tile's height label must equal the label of the add-on it rests on.
                        ' A mismatch is rejected without a status message.
                        If ConvertTileHeight_TH_STR(cTile(I).TileHeight) <> ConvertPanelHeight_PH_STR(cPanel(cTile(I).StackOnLevel).pHeight, cTile(I).StackOnLevel) Then
                            Return False
                        Else
                            ' Power tiles are refused on every add-on, even one whose height
                            ' matches, and the user is told why.
                            If cTile(I).Type = TSTPAD.TileTypes.Power Then
                                Status_Text_Icon("Can not be used on add-on modules.", My.Resources.Button_Red)
                                Return False
                            End If
                        End If
                    End If
                    Select Case cTile(I).Type
                        ' Access doors are only valid fully inside the Level2-Level1 band,
                        ' allowing 3 units of slack at the bottom.
                        Case TSTPAD.TileTypes.Access_Door
                            If cTile(I).Top >= Tile_Level2 And (cTile(I).Top + cTile(I).Height <= Tile_Level1 + 3) Then
                                Return True
                            Else
                                Status_Text_Icon("Place this element at level 2 of the panel.", My.Resources.Button_Red)
                                Return False
                            End If
                        Case TSTPAD.TileTypes.Whiteboard, TSTPAD.TileTypes.Open, TSTPAD.TileTypes.Perforated, TSTPAD.TileTypes.Glazed, TSTPAD.TileTypes.Architectural_Glazed
                            ' The three alternatives cover a tile lying wholly between Level2 and
                            ' Level1, crossing the Level2 line, or crossing the Level1 line.
                            ' Together they catch any tile touching the level 2 band.
                            If (cTile(I).Top >= Tile_Level2 And (cTile(I).Top + cTile(I).Height <= Tile_Level1)) Or (cTile(I).Top <= Tile_Level2 And (cTile(I).Top + cTile(I).Height > Tile_Level2)) Or (cTile(I).Top < Tile_Level1 And (cTile(I).Top + cTile(I).Height > Tile_Level1)) Then
                                ' Level 2 is off limits only on the two raceway panel types. Every
                                ' other base panel accepts the tile there.
                                If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
                                    Status_Text_Icon("Cannot be used at level 2 of panel with a raceway.", My.Resources.Button_Red)
                                    Return False
                                Else
                                    Return True
                                End If
                            Else
                                ' Outside level 2, a tile whose Top is above the base panel's top
                                ' edge must be on an add-on. Otherwise it is on the base panel and
                                ' accepted.
                                If cTile(I).Top < Outsidepanel(0).Top + panelTop Then
                                    ' Only visible add-ons of height PH_38 whose span contains the
                                    ' tile Top are considered. If none matches, the loop ends and
                                    ' the result is False via Exit Function. The first match
                                    ' decides the outcome, so with overlapping spans only the
                                    ' lowest index counts.
                                    For j As Integer = 1 To 3
                                        If Outsidepanel(j).Visible Then
                                            If cPanel(j).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                                                ' Outsidepanel coordinates are shifted by panelTop
                                                ' so that they can be compared with the tile's Top.
                                                If (cTile(I).Top >= Outsidepanel(j).Top + panelTop) And (cTile(I).Top < Outsidepanel(j).Bottom + panelTop) Then
                                                    ' Lay-in add-ons refuse these tile types. Any other
                                                    ' add-on type accepts the tile.
                                                    If cPanel(j).Type = cTALNEDORPanel.PanelTypes.AddOn_LayIn Then
                                                        Status_Text_Icon("Cannot be used at Add-On Module (Lay-In) panel.", My.Resources.Button_Red)
                                                        Return False
                                                    Else
                                                        Return True
                                                    End If
                                                End If
                                            End If
                                        End If
                                    Next
                                Else
                                    Return True
                                End If
                            End If
                        ' Accessories obey the same level 2 raceway rule as the glazed group.
                        ' Anywhere outside level 2 they are accepted without checking add-ons.
                        Case TSTPAD.TileTypes.Accessory
                            If (cTile(I).Top >= Tile_Level2 And (cTile(I).Top + cTile(I).Height <= Tile_Level1)) Or (cTile(I).Top <= Tile_Level2 And (cTile(I).Top + cTile(I).Height > Tile_Level2)) Or (cTile(I).Top < Tile_Level1 And (cTile(I).Top + cTile(I).Height > Tile_Level1)) Then
                                If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
                                    Status_Text_Icon("Cannot be used at level 2 of panel with a raceway.", My.Resources.Button_Red)
                                    Return False
                                Else
                                    Return True
                                End If
                            Else
                                Return True
                            End If
                        Case TSTPAD.TileTypes.Architectural
                            ' Style P architectural tiles behave like accessories. All other
                            ' styles skip the level 2 raceway test and only go through the add-on
                            ' lay-in check.
                            If cTile(I).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.P Then
                                If (cTile(I).Top >= Tile_Level2 And (cTile(I).Top + cTile(I).Height <= Tile_Level1)) Or (cTile(I).Top <= Tile_Level2 And (cTile(I).Top + cTile(I).Height > Tile_Level2)) Or (cTile(I).Top < Tile_Level1 And (cTile(I).Top + cTile(I).Height > Tile_Level1)) Then
                                    If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Or cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Then
                                        Status_Text_Icon("Cannot be used at level 2 of panel with a raceway.", My.Resources.Button_Red)
                                        Return False
                                    Else
                                        Return True
                                    End If
                                Else
                                    Return True
                                End If
                            Else
                                ' Identical to the glazed group's add-on search: a match on a
                                ' lay-in add-on is rejected, a match on any other add-on is
                                ' accepted, and no match gives False.
                                If cTile(I).Top < Outsidepanel(0).Top + panelTop Then
                                    For j As Integer = 1 To 3
                                        If Outsidepanel(j).Visible Then
                                            If cPanel(j).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                                                If (cTile(I).Top >= Outsidepanel(j).Top + panelTop) And (cTile(I).Top < Outsidepanel(j).Bottom + panelTop) Then
                                                    If cPanel(j).Type = cTALNEDORPanel.PanelTypes.AddOn_LayIn Then
                                                        Status_Text_Icon("Cannot be used at Add-On Module (Lay-In) panel.", My.Resources.Button_Red)
                                                        Return False
                                                    Else
                                                        Return True
                                                    End If
                                                End If
                                            End If
                                        End If
                                    Next
                                Else
                                    Return True
                                End If
                            End If
                        ' Remaining 38-height types are limited by the topmost visible add-on. A
                        ' tile may start at that add-on's level only if its Height equals that
                        ' add-on's Height; otherwise it must start at or below the next level
                        ' down. A base height with no case here, such as PH_38, ends as False.
                        Case Else
                            Select Case cPanel(0).pHeight
                                Case cTALNEDORPanel.PanelHeights.PH_206
                                    ' Example: Outsidepanel(1) is visible and the tile Top equals
                                    ' Tile_Level6, but its Height differs from
                                    ' Outsidepanel(1).Height. Since Tile_Level6 lies above
                                    ' Tile_Level5, the second test fails and the tile is rejected.
                                    ' With no add-on visible, any position passes.
                                    If Outsidepanel(1).Visible Then
                                        If cTile(I).Top >= Tile_Level6 And ((cTile(I).Height = Outsidepanel(1).Height)) Then
                                            Return True
                                        Else
                                            If cTile(I).Top >= Tile_Level5 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        End If
                                    Else
                                        Return True
                                    End If
                                Case cTALNEDORPanel.PanelHeights.PH_168
                                    ' The highest add-on is tested first. Outsidepanel(2) sets the
                                    ' limit at Level6, or else Outsidepanel(1) sets it at Level5,
                                    ' each with a one-level-lower fallback.
                                    If Outsidepanel(2).Visible Then
                                        If cTile(I).Top >= Tile_Level6 And ((cTile(I).Height = Outsidepanel(2).Height)) Then
                                            Return True
                                        Else
                                            If cTile(I).Top >= Tile_Level5 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        End If
                                    Else
                                        If Outsidepanel(1).Visible Then
                                            If cTile(I).Top >= Tile_Level5 And ((cTile(I).Height = Outsidepanel(1).Height)) Then
                                                Return True
                                            Else
                                                If cTile(I).Top >= Tile_Level4 Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            End If
                                        Else
                                            Return True
                                        End If
                                    End If
                                Case cTALNEDORPanel.PanelHeights.PH_130
                                    ' Three add-ons fit above this base, so the search starts at
                                    ' Outsidepanel(3) and steps down to Outsidepanel(1). The
                                    ' limits move from Level6 to Level4, and the fallbacks from
                                    ' Level5 to Level3.
                                    If Outsidepanel(3).Visible Then
                                        If cTile(I).Top >= Tile_Level6 And ((cTile(I).Height = Outsidepanel(3).Height)) Then
                                            Return True
                                        Else
                                            If cTile(I).Top >= Tile_Level5 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        End If
                                    Else
                                        If Outsidepanel(2).Visible Then
                                            If cTile(I).Top >= Tile_Level5 And ((cTile(I).Height = Outsidepanel(2).Height)) Then
                                                Return True
                                            Else
                                                If cTile(I).Top >= Tile_Level4 Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            End If
                                        Else
                                            If Outsidepanel(1).Visible Then
                                                If cTile(I).Top >= Tile_Level4 And ((cTile(I).Height = Outsidepanel(1).Height)) Then
                                                    Return True
                                                Else
                                                    If cTile(I).Top >= Tile_Level3 Then
                                                        Return True
                                                    Else
                                                        Return False
                                                    End If
                                                End If
                                            Else
                                                Return True
                                            End If
                                        End If
                                    End If
                                Case cTALNEDORPanel.PanelHeights.PH_107
                                    ' Unlike the other base heights, a tile reaching into the
                                    ' add-ons must also end no lower than Tile_Level3 + 3. Each
                                    ' add-on's band is tried with its own height match, from
                                    ' Outsidepanel(3) down to Outsidepanel(1).
                                    If Outsidepanel(3).Visible Then
                                        If (cTile(I).Top >= Tile_Level6 And (cTile(I).Top + cTile(I).Height <= Tile_Level3 + 3)) And ((cTile(I).Height = Outsidepanel(3).Height)) Then
                                            Return True
                                        Else
                                            ' This test still runs under Outsidepanel(3) being
                                            ' visible. It lets a tile that starts in the
                                            ' Outsidepanel(2) band pass when it matches that
                                            ' add-on's Height.
                                            If (cTile(I).Top >= Tile_Level5 And (cTile(I).Top + cTile(I).Height <= Tile_Level3 + 3)) And ((cTile(I).Height = Outsidepanel(2).Height)) Then
                                                Return True
                                            Else
                                                If (cTile(I).Top >= Tile_Level4) And (cTile(I).Top + cTile(I).Height <= Tile_Level3 + 3) And (cTile(I).Height = Outsidepanel(1).Height) Then
                                                    Return True
                                                Else
                                                    ' When no add-on band matches, the tile may still
                                                    ' sit anywhere at or below the Level2 line.
                                                    If cTile(I).Top >= Tile_Level2 Then
                                                        Return True
                                                    Else
                                                        Return False
                                                    End If
                                                End If
                                            End If
                                        End If
                                    Else
                                        If Outsidepanel(2).Visible Then
                                            If (cTile(I).Top >= Tile_Level5 And (cTile(I).Top + cTile(I).Height <= Tile_Level3 + 3)) And ((cTile(I).Height = Outsidepanel(2).Height)) Then
                                                Return True
                                            Else
                                                If (cTile(I).Top >= Tile_Level4) And (cTile(I).Top + cTile(I).Height <= Tile_Level3 + 3) And (cTile(I).Height = Outsidepanel(1).Height) Then
                                                    Return True
                                                Else
                                                    If cTile(I).Top >= Tile_Level2 Then
                                                        Return True
                                                    Else
                                                        Return False
                                                    End If
                                                End If
                                            End If
                                        Else
                                            If Outsidepanel(1).Visible Then
                                                If (cTile(I).Top >= Tile_Level4) And (cTile(I).Top + cTile(I).Height <= Tile_Level3 + 3) And (cTile(I).Height = Outsidepanel(1).Height) Then
                                                    Return True
                                                Else
                                                    If cTile(I).Top >= Tile_Level2 Then
                                                        Return True
                                                    Else
                                                        Return False
                                                    End If
                                                End If
                                            Else
                                                ' With no add-on visible, the PH_107 base still
                                                ' keeps tiles at or below Tile_Level2. The other
                                                ' base heights accept any position in that case.
                                                If cTile(I).Top >= Tile_Level2 Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            End If
                                        End If
                                    End If
                                Case cTALNEDORPanel.PanelHeights.PH_76
                                    ' The same pattern as PH_130, shifted one level lower:
                                    ' Outsidepanel(3) allows Level5, Outsidepanel(2) allows Level4
                                    ' and Outsidepanel(1) allows Level3, each with a fallback one
                                    ' level further down.
                                    If Outsidepanel(3).Visible Then
                                        If cTile(I).Top >= Tile_Level5 And ((cTile(I).Height = Outsidepanel(3).Height)) Then
                                            Return True
                                        Else
                                            If cTile(I).Top >= Tile_Level4 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        End If
                                    Else
                                        If Outsidepanel(2).Visible Then
                                            If cTile(I).Top >= Tile_Level4 And ((cTile(I).Height = Outsidepanel(2).Height)) Then
                                                Return True
                                            Else
                                                If cTile(I).Top >= Tile_Level3 Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            End If
                                        Else
                                            If Outsidepanel(1).Visible Then
                                                If cTile(I).Top >= Tile_Level3 And ((cTile(I).Height = Outsidepanel(1).Height)) Then
                                                    Return True
                                                Else
                                                    If cTile(I).Top >= Tile_Level2 Then
                                                        Return True
                                                    Else
                                                        Return False
                                                    End If
                                                End If
                                            Else
                                                Return True
                                            End If
                                        End If
                                    End If
                            End Select
                    End Select
                ' 76-height tiles span several levels, so the checks mostly concern raceway
                ' conflicts and how the tile lines up with stacked add-ons.
                Case TSTPAD.TileHeights.TH_76
                    Select Case cTile(I).Type
                        Case TSTPAD.TileTypes.Whiteboard
                            ' A whiteboard at or below Level3, allowing 3 units, would cover
                            ' levels 1 to 3. That region is refused only on raceway panels; higher
                            ' placements always pass.
                            If cTile(I).Top >= Tile_Level3 - 3 Then
                                If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
                                    Status_Text_Icon("Cannot be used at level 1, Level 2 or Level 3 of panel with a raceway.", My.Resources.Button_Red)
                                    Return False
                                Else
                                    Return True
                                End If
                            Else
                                Return True
                            End If
                        Case TSTPAD.TileTypes.Open, TSTPAD.TileTypes.Glazed, TSTPAD.TileTypes.Architectural_Glazed
                            ' Open, glazed and architectural glazed tiles of this height are
                            ' judged entirely by Ckeck30InchGlassTilePlacement, which receives the
                            ' tile index and HeightFrom.
                            Return Ckeck30InchGlassTilePlacement(I, HeightFrom)
                        Case TSTPAD.TileTypes.Architectural
                            ' Style P follows the whiteboard raceway rule. Every other
                            ' architectural style is accepted at any position.
                            If cTile(I).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.P Then
                                If cTile(I).Top >= Tile_Level3 - 3 Then
                                    If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
                                        Status_Text_Icon("Cannot be used at level 1, Level 2 or Level 3 of panel with a raceway.", My.Resources.Button_Red)
                                        Return False
                                    Else
                                        Return True
                                    End If
                                Else
                                    Return True
                                End If
                            Else
                                Return True
                            End If
                        Case Else
                            ' A stacked tile is refused outright when its add-on's pHeight value
                            ' is below 45, compared numerically.
                            If cTile(I).StackOnLevel > 0 Then
                                If cPanel(cTile(I).StackOnLevel).pHeight < 45 Then
                                    Return False
                                End If
                            End If
                            ' On a PH_107 base, each stacking level has a window for the tile Top.
                            ' The lower bound has 3 units of slack, and the upper bound is 18
                            ' units above the next level line when the add-on itself is PH_76.
                            If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_107 Then
                                If cTile(I).StackOnLevel = 3 Then
                                    If cPanel(3).pHeight = cTALNEDORPanel.PanelHeights.PH_76 Then
                                        ' Example: with add-on 3 at PH_76, a Top between
                                        ' Tile_Level6 - 3 and Tile_Level5 - 18 passes. Anything
                                        ' outside that window falls through to False.
                                        If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Top <= Tile_Level5 - 18 Then
                                            Return True
                                        End If
                                    ElseIf cPanel(2).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                                        If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Top <= Tile_Level5 Then
                                            Return True
                                        End If
                                    End If
                                ElseIf cTile(I).StackOnLevel = 2 Then
                                    If cPanel(2).pHeight = cTALNEDORPanel.PanelHeights.PH_76 Then
                                        If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Top <= Tile_Level4 - 18 Then
                                            Return True
                                        End If
                                    ElseIf cPanel(1).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                                        If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Top <= Tile_Level4 Then
                                            Return True
                                        End If
                                    End If
                                ElseIf cTile(I).StackOnLevel = 1 Then
                                    ' Level 1 has only the PH_76 window. Any other add-on height
                                    ' falls through to False.
                                    If cPanel(1).pHeight = cTALNEDORPanel.PanelHeights.PH_76 Then
                                        If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Top <= Tile_Level3 - 18 Then
                                            Return True
                                        End If
                                    End If
                                Else
                                    ' A tile that is not stacked on a PH_107 base only has to
                                    ' start at or below Tile_Level2.
                                    If cTile(I).Top >= Tile_Level2 Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                                End If
                            Else
                                ' On other base heights, stacking levels 0 and 1 are always
                                ' accepted. From level 2 upward, the tile must fit the add-on it
                                ' rests on, or be supported by the add-on below.
                                If cTile(I).StackOnLevel > 1 Then
                                    ' An exact match between the tile's height label and its
                                    ' add-on's height label accepts the tile immediately.
                                    If ConvertTileHeight_TH_STR(cTile(I).TileHeight) = ConvertPanelHeight_PH_STR(cPanel(cTile(I).StackOnLevel).pHeight, cTile(I).StackOnLevel) Then
                                        Return True
                                    Else
                                        ' A PH_38 add-on directly below the tile's own add-on also
                                        ' makes the placement acceptable.
                                        If cPanel(cTile(I).StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                                            Return True
                                        Else
                                            ' As a last case, a tile on level 3 over a PH_76
                                            ' add-on 1 passes only if its Top is at least 18 units
                                            ' above Tile_Level4. Every other combination ends as
                                            ' False.
                                            If cTile(I).StackOnLevel = 3 Then
                                                If cPanel(cTile(I).StackOnLevel - 2).pHeight = cTALNEDORPanel.PanelHeights.PH_76 Then
                                                    If cTile(I).Top <= Tile_Level4 - 18 Then
                                                        Return True
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                Else
                                    Return True
                                End If
                            End If
                    End Select
            End Select
            ' Every case in the configured base panel branch that did not return ends here with
            ' the default False.
            Exit Function
        End If
        ' When the base panel type is PT_None, positions are measured from the tile's own add-on.
        ' HeightFrom is that control's top edge shifted by panelTop, and with StackOnLevel 0 it is
        ' the base panel's Outsidepanel(0).
        HeightFrom = Outsidepanel(cTile(I).StackOnLevel).Top + panelTop
        HeightTo = Outsidepanel(cTile(I).StackOnLevel).Height
        Select Case cTile(I).TileHeight
            Case TSTPAD.TileHeights.TH_38, TSTPAD.TileHeights.TH_15
                ' The tile height and panel height enums are compared by their underlying values.
                ' If they differ, nothing returns and End Function gives False.
                If cTile(I).TileHeight = cPanel(cTile(I).StackOnLevel).pHeight Then
                    ' The Top must lie from 3 units above the add-on's top edge to just short of
                    ' its midpoint, and "/" makes the midpoint a Double. Example: HeightFrom 200
                    ' and HeightTo 50 accept a Top from 197 up to, but not including, 225.
                    If (cTile(I).Top >= HeightFrom - 3) And (cTile(I).Top < HeightFrom + HeightTo / 2) Then
                        Return True
                    Else
                        Return False
                    End If
                End If
            Case TSTPAD.TileHeights.TH_76
                Select Case cTile(I).Type
                    Case TSTPAD.TileTypes.Open, TSTPAD.TileTypes.Architectural_Glazed, TSTPAD.TileTypes.Glazed
                        ' Glass-type tiles of this height are again handed to
                        ' Ckeck30InchGlassTilePlacement, this time with the add-on's computed
                        ' HeightFrom.
                        Return Ckeck30InchGlassTilePlacement(I, HeightFrom)
                    Case Else
                        ' Other 76-height tiles use the same top-half window but need a suitable
                        ' add-on. StackOnLevel 0, or any level not listed, ends as False.
                        Select Case cTile(I).StackOnLevel
                            Case 1
                                ' On level 1, only a PH_76 add-on can hold the tile.
                                If cPanel(1).pHeight = cTALNEDORPanel.PanelHeights.PH_76 Then
                                    If (cTile(I).Top >= HeightFrom - 3) And (cTile(I).Top < HeightFrom + Outsidepanel(1).Height / 2) Then
                                        Return True
                                    End If
                                End If
                            Case 2
                                ' Level 2 accepts a PH_76 add-on, or two stacked PH_38 add-ons at
                                ' levels 1 and 2. In both cases the window is measured on add-on
                                ' 2's height.
                                If cPanel(2).pHeight = cTALNEDORPanel.PanelHeights.PH_76 Then
                                    If (cTile(I).Top >= HeightFrom - 3) And (cTile(I).Top < HeightFrom + Outsidepanel(2).Height / 2) Then
                                        Return True
                                    End If
                                ElseIf cPanel(2).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                                    If cPanel(1).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                                        If (cTile(I).Top >= HeightFrom - 3) And (cTile(I).Top < HeightFrom + Outsidepanel(2).Height / 2) Then
                                            Return True
                                        End If
                                    End If
                                End If
                            Case 3
                                ' Level 3 mirrors level 2, using add-on 3 with either a PH_76
                                ' height or a PH_38 height over a PH_38 add-on 2. The window is
                                ' measured on add-on 3's height.
                                If cPanel(3).pHeight = cTALNEDORPanel.PanelHeights.PH_76 Then
                                    If (cTile(I).Top >= HeightFrom - 3) And (cTile(I).Top < HeightFrom + Outsidepanel(3).Height / 2) Then
                                        Return True
                                    End If
                                ElseIf cPanel(3).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                                    If cPanel(2).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                                        If (cTile(I).Top >= HeightFrom - 3) And (cTile(I).Top < HeightFrom + Outsidepanel(3).Height / 2) Then
                                            Return True
                                        End If
                                    End If
                                End If
                        End Select
                End Select
        End Select
    End Function
End Class
