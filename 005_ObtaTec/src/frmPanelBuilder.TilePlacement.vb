' Decides whether a tile can sit at its current position on the panel being built, and resets a
' tile's placement fields. CheckTilePlacement first asks CheckPanelElementCompatibility whether
' the tile's height code and type suit the type of cPanel(0). It then branches on panel type and
' tile height, comparing the tile's Top and Bottom with the Tile_Level boundaries (usually with a
' 3-unit allowance), sometimes also requiring its Height to equal an Insidepanel entry. It hands
' 38 tiles to CheckTilePlacement_38cm and 8 tiles to CheckCableModulePlacement. Some rejections
' post a red Status_Text_Icon message, and an accepted placement clears the text with the green
' icon. All three members work on shared form state: the cTile array indexed by the caller's
' value, cPanel(0) as the current panel, the Tile_Level values and Insidepanel.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The implicit return value starts as False, so any branch that neither assigns nor calls a
    ''' helper rejects the tile, often without a status message. Compatibility is checked first, so
    ''' an incompatible tile never reaches the position rules.
    ''' </summary>
    Private Function CheckTilePlacement(ByVal I As Integer) As Boolean
        If CheckPanelElementCompatibility(I) = True Then
            ' Count is used only in the Standard_Panel branch, as the level offset of 2 for
            ' stacked 15 tiles.
            Dim Count As Integer
            ' With no panel type set, 38 and 15 tiles are accepted only as stacks on the cPanel
            ' entry picked by the tile's StackOnLevel, so StackOnLevel must be a valid cPanel
            ' index.
            If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None Then
                Select Case cTile(I).TileHeight
                    Case GaldaLinPAD.TileHeights.TH_38
                        ' Exit Function leaves the result False when the tile height differs from
                        ' the pHeight of the panel it stacks on.
                        If cTile(I).TileHeight <> cPanel(cTile(I).StackOnLevel).pHeight Then Exit Function
                        CheckTilePlacement = CheckTilePlacement_38cm(I)
                    Case GaldaLinPAD.TileHeights.TH_15
                        ' A 15 tile needs both a matching pHeight and StackOnLevel equal to its
                        ' own Level. Otherwise the Select ends with the result still False.
                        If cTile(I).TileHeight = cPanel(cTile(I).StackOnLevel).pHeight And cTile(I).StackOnLevel = cTile(I).Level Then
                            CheckTilePlacement = True
                            Exit Function
                        End If
                    Case GaldaLinPAD.TileHeights.TH_8
                        CheckTilePlacement = CheckCableModulePlacement(I)
                    ' Any other tile height is rejected on an untyped panel.
                    Case Else
                        Exit Function
                End Select

            ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then 'Door Panel Checks.
                ' Door panels accept only 38 and 15 tiles. Every other height keeps the default
                ' False.
                If cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_38 Or cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_15 Then
                    If cTile(I).Height = Insidepanel(1).Height Then
                        ' The tile must straddle Tile_Level1. With Tile_Level1 = 300, Top 260 and
                        ' Bottom 300 pass, while Top 300 fails because Top must be strictly less.
                        If cTile(I).Bottom >= Tile_Level1 And cTile(I).Top < Tile_Level1 Then
                            CheckTilePlacement = True
                        Else
                            CheckTilePlacement = False
                        End If
                    Else
                        CheckTilePlacement = False
                    End If
                End If
            ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                ' Standard (T/O/S) panel rules depend on the tile height and on where the tile's
                ' Top falls relative to Tile_Level1 and Tile_Level2.
                Select Case cTile(I).TileHeight
                    Case GaldaLinPAD.TileHeights.TH_66 '66" can be placed at the base of the T/O/s Panel.
                        ' The 3-unit allowance means that with Tile_Level1 = 300, a Top of 297 or
                        ' more counts as the base and 296 does not.
                        If cTile(I).Top >= Tile_Level1 - 3 Then
                            CheckTilePlacement = True
                        Else
                            Status_Text_Icon("66 " & Chr(34) & " Element used only at the base of a T/O/S panel.", My.Resources.Button_Red)
                            CheckTilePlacement = False
                        End If
                    Case GaldaLinPAD.TileHeights.TH_8
                        CheckTilePlacement = CheckCableModulePlacement(I)

                    Case Else
                        ' The base band is kept for 66 and 8 tiles, so any other height there is
                        ' refused without a message.
                        If cTile(I).Top >= Tile_Level1 - 3 Then
                            CheckTilePlacement = False
                        Else
                            ' In the strict band between Tile_Level2 and Tile_Level1, each panel
                            ' height allows exactly one tile height, e.g. PH_107 takes only TH_30.
                            ' Panel heights not listed leave False.
                            If cTile(I).Top < Tile_Level1 And cTile(I).Top > Tile_Level2 Then
                                Select Case cPanel(0).pHeight
                                    Case cGaldaLinPanel.PanelHeights.PH_91
                                        If cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_16 Then CheckTilePlacement = True Else CheckTilePlacement = False

                                    Case cGaldaLinPanel.PanelHeights.PH_107
                                        If cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_30 Then CheckTilePlacement = True Else CheckTilePlacement = False

                                    Case cGaldaLinPanel.PanelHeights.PH_130
                                        If cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_53 Then CheckTilePlacement = True Else CheckTilePlacement = False

                                    Case cGaldaLinPanel.PanelHeights.PH_152
                                        If cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_79 Then CheckTilePlacement = True Else CheckTilePlacement = False

                                    Case cGaldaLinPanel.PanelHeights.PH_168
                                        If cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_94 Then CheckTilePlacement = True Else CheckTilePlacement = False

                                    Case cGaldaLinPanel.PanelHeights.PH_183
                                        If cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_107 Then CheckTilePlacement = True Else CheckTilePlacement = False

                                    Case cGaldaLinPanel.PanelHeights.PH_206
                                        If cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_130 Then CheckTilePlacement = True Else CheckTilePlacement = False
                                End Select

                            Else
                                ' Above that band a 15 tile must stack two levels down: a tile at
                                ' Level 5 needs StackOnLevel 3.
                                Count = 2
                                If cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_15 Then
                                    ' Without any stacked panels (StackOnCount 0), a 15 tile here
                                    ' stays rejected.
                                    If cPanel(0).StackOnCount > 0 Then
                                        If cTile(I).TileHeight = cPanel(cTile(I).StackOnLevel).pHeight And cTile(I).StackOnLevel = cTile(I).Level - Count Then
                                            CheckTilePlacement = True
                                        End If
                                    End If
                                ElseIf cTile(I).TileHeight = GaldaLinPAD.TileHeights.TH_38 Then
                                    CheckTilePlacement = CheckTilePlacement_38cm(I)
                                End If
                            End If
                        End If
                End Select

            Else
            ' This branch covers every panel type not matched above, such as the power, modular
            ' power and super panels tested inside it.
            Select Case cTile(I).TileHeight
                Case GaldaLinPAD.TileHeights.TH_66 '66" can be placed at the base of the T/O/s Panel.
                    If cTile(I).Top >= Tile_Level1 - 3 Then
                        CheckTilePlacement = True
                    Else
                        Status_Text_Icon("66 " & Chr(34) & " Element used only at the base of a T/O/S panel.", My.Resources.Button_Red)
                        CheckTilePlacement = False
                    End If
                ' A 114 tile on a Power_Panel is allowed only at PH_206. On other panel types it
                ' is allowed only for Special tiles.
                Case GaldaLinPAD.TileHeights.TH_114
                    If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                        If (cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206) Then
                            ' The tile must fit in the Tile_Level3 to Tile_Level2 band with 3
                            ' units of slack at each edge.
                            If cTile(I).Top >= Tile_Level3 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                CheckTilePlacement = True
                            Else
                                CheckTilePlacement = False
                            End If
                        Else
                            CheckTilePlacement = False
                        End If
                    Else ' A special component.
                        If cTile(I).Type = GaldaLinPAD.TileTypes.Special Then
                            ' A Special tile's Bottom must sit at Tile_Level2 (plus 3), and its
                            ' Top may reach either the Tile_Level6 or the Tile_Level5 line.
                            If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                CheckTilePlacement = True
                            ElseIf cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                CheckTilePlacement = True
                            Else
                                CheckTilePlacement = False
                            End If
                        Else
                            Status_Text_Icon("This Element can only be applied to the top of the Power Panel.", My.Resources.Button_Red)
                            CheckTilePlacement = False
                        End If

                    End If
                ' A Power_Panel of a height other than PH_183 rejects a 91 tile silently. Only
                ' non-power panels get the red message.
                Case GaldaLinPAD.TileHeights.TH_91
                    If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                        If (cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_183) Then
                            If cTile(I).Top >= Tile_Level3 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                CheckTilePlacement = True
                            Else
                                CheckTilePlacement = False
                            End If
                        Else
                            CheckTilePlacement = False
                        End If
                    Else
                        Status_Text_Icon("This Element can only be applied to the top of the Power Panel.", My.Resources.Button_Red)
                        CheckTilePlacement = False
                    End If
                ' Modular power and super panels take 76 tiles only as Special tiles. A plain
                ' Power_Panel takes them only at PH_168.
                Case GaldaLinPAD.TileHeights.TH_76
                    If (cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel) Then
                        If (cTile(I).Type = GaldaLinPAD.TileTypes.Special) Then
                            ' Here the Top bound is Tile_LevelN + 3: with Tile_Level4 = 100, Top
                            ' must be 103 or more.
                            If cTile(I).Top >= Tile_Level6 + 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                CheckTilePlacement = True
                            ElseIf cTile(I).Top >= Tile_Level5 + 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                CheckTilePlacement = True
                            ElseIf cTile(I).Top >= Tile_Level4 + 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                CheckTilePlacement = True
                            Else
                                CheckTilePlacement = False
                            End If
                        Else
                            Status_Text_Icon("This Element can only be applied to the top of  the Power Panel.", My.Resources.Button_Red)
                            CheckTilePlacement = False
                        End If
                    Else
                        If (cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel) Then
                            If (cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168) Then
                                If cTile(I).Top >= Tile_Level3 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                    CheckTilePlacement = True
                                Else
                                    CheckTilePlacement = False
                                End If
                            Else
                                CheckTilePlacement = False
                            End If
                        Else
                            CheckTilePlacement = False
                        End If
                    End If
                Case GaldaLinPAD.TileHeights.TH_61
                    ' Type and height are tested together, so a Power_Panel of the wrong height
                    ' also gets the red message.
                    If (cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel And cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_152) Then
                        If cTile(I).Top >= Tile_Level3 - 3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                            CheckTilePlacement = True
                        Else
                            CheckTilePlacement = False
                        End If
                    Else
                        Status_Text_Icon("This Element can only be applied to the top of the Power Panel.", My.Resources.Button_Red)
                        CheckTilePlacement = False
                    End If
                Case GaldaLinPAD.TileHeights.TH_38
                    CheckTilePlacement = CheckTilePlacement_38cm(I)
                Case GaldaLinPAD.TileHeights.TH_15
                    ' For 15 tiles, access-type elements have one fixed band. All other types
                    ' depend on panel height and type.
                    Select Case cTile(I).Type
                        Case GaldaLinPAD.TileTypes.Access_Door, GaldaLinPAD.TileTypes.Power, GaldaLinPAD.TileTypes.Split_Access_Door, _
                        GaldaLinPAD.TileTypes.Architectural_Access_Door, _
                        GaldaLinPAD.TileTypes.Access_Cover, GaldaLinPAD.TileTypes.Communications, _
                        GaldaLinPAD.TileTypes.Power_Square, GaldaLinPAD.TileTypes.Communications_Square
                            ' Access-type tiles must lie between Tile_Level2 and Tile_Level1. Only
                            ' the Bottom edge gets the 3-unit slack, and the Top check is exact.
                            If cTile(I).Top >= Tile_Level2 And cTile(I).Bottom <= Tile_Level1 + 3 Then
                                CheckTilePlacement = True
                            Else
                                Status_Text_Icon("Access Element used only at the Level 2 of a T/O/S panel.", My.Resources.Button_Red)
                                CheckTilePlacement = False
                            End If
                        Case Else
                            ' On a PH_107 panel, the lowest band (Tile_Level3 to Tile_Level2)
                            ' accepts any height. Each higher band requires the height of the next
                            ' Insidepanel entry, starting at Insidepanel(1).
                            If cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_107 Then
                                If cTile(I).Top >= Tile_Level3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                    CheckTilePlacement = True
                                ElseIf cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Insidepanel(1).Height Then
                                    CheckTilePlacement = True
                                ElseIf cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Insidepanel(2).Height Then
                                    CheckTilePlacement = True
                                ElseIf cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(3).Height Then
                                    CheckTilePlacement = True
                                Else
                                    Status_Text_Icon("The 15 " & Chr(34) & "high element cannot be used as access element or access door.", My.Resources.Button_Red)
                                    CheckTilePlacement = False
                                End If

                            ElseIf cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91 Then
                                ' On a PH_91 panel, Insidepanel(1) already pairs with the lowest
                                ' band, so four bands use Insidepanel(1) through (4).
                                If cTile(I).Top >= Tile_Level3 And cTile(I).Bottom <= Tile_Level2 + 3 And cTile(I).Height = Insidepanel(1).Height Then
                                    CheckTilePlacement = True
                                ElseIf cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Insidepanel(2).Height Then
                                    CheckTilePlacement = True
                                ElseIf cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Insidepanel(3).Height Then
                                    CheckTilePlacement = True
                                ElseIf cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(4).Height Then
                                    CheckTilePlacement = True
                                Else
                                    CheckTilePlacement = False
                                End If
                            Else
                                ' For other heights, a Power_Panel starts at the Tile_Level4 to
                                ' Tile_Level3 band, with Insidepanel(1) to (3) going upward.
                                If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                                    If cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Insidepanel(1).Height Then
                                        CheckTilePlacement = True
                                    ElseIf cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Insidepanel(2).Height Then
                                        CheckTilePlacement = True
                                    ElseIf cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(3).Height Then
                                        CheckTilePlacement = True
                                    Else
                                        CheckTilePlacement = False
                                    End If
                                Else
                                    ' On modular power and super panels the lowest allowed band
                                    ' rises with panel height: PH_130 starts at Tile_Level4,
                                    ' PH_168 at Tile_Level5, and PH_206 allows only the
                                    ' Tile_Level6 band. Other heights and types stay False.
                                    If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then
                                        If cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130 Then
                                            If cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Insidepanel(1).Height Then
                                                CheckTilePlacement = True
                                            ElseIf cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Insidepanel(2).Height Then
                                                CheckTilePlacement = True
                                            ElseIf cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(3).Height Then
                                                CheckTilePlacement = True
                                            Else
                                                CheckTilePlacement = False
                                            End If
                                        ElseIf (cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168) Then
                                            If cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Insidepanel(1).Height Then
                                                CheckTilePlacement = True
                                            ElseIf cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(2).Height Then
                                                CheckTilePlacement = True
                                            Else
                                                CheckTilePlacement = False
                                            End If
                                        ElseIf (cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206) Then
                                            If cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(1).Height Then
                                                CheckTilePlacement = True
                                            Else
                                                CheckTilePlacement = False
                                            End If
                                        End If

                                    End If
                                End If
                            End If
                    End Select
                ' Heights not listed in this Select, apart from those handled above, keep the
                ' default False.
                Case GaldaLinPAD.TileHeights.TH_8
                    CheckTilePlacement = CheckCableModulePlacement(I)
            End Select
            End If

        End If 'Check Component compatibility with the panel.        
        ' Success clears the status text and shows the green icon. A failure leaves whatever red
        ' message a branch set, or none.
        If CheckTilePlacement = True Then Status_Text_Icon("", My.Resources.Button_Green)
    End Function
    ''' <summary>
    ''' The function returns False by default, so an element code not listed below makes the tile
    ''' incompatible with every panel.
    ''' </summary>
    Private Function CheckPanelElementCompatibility(ByVal index As Integer) As Boolean
        ' The tile height is turned into a two-character code string, which the Select below
        ' compares.
        Dim Element As String = ConvertElementHeight_Code(ConvertTileHeight_TH_STR(cTile(index).TileHeight))
        ' This test comes before the type checks, so a 66 tile passes whatever its type.
        If cTile(index).TileHeight = GaldaLinPAD.TileHeights.TH_66 Then Return True 'Compatiable with all panels, so just exit.
        ' Access door kinds are refused only on Standard (T/O/S) panels. This is decided before
        ' the cable module and code checks.
        If cTile(index).Type = GaldaLinPAD.TileTypes.Access_Door Or cTile(index).Type = GaldaLinPAD.TileTypes.Split_Access_Door Or cTile(index).Type = GaldaLinPAD.TileTypes.Architectural_Access_Door Then
            If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                Return False 'Not compatiable w/T/O/S panels.
            Else
                Return True
            End If
        End If

        ' Cable modules skip the height-code check entirely.
        If cTile(index).Type = GaldaLinPAD.TileTypes.CableModule Then 'The cable module can be placed on any Panel so just exit.
            Return True
        End If


        ' Odd codes 01 to 13 suit only Standard panels, codes 06 to 12 only non-Standard panels,
        ' and 02 and 04 suit all panels.
        Select Case Element 'Check element compatibility outside of the Euro Pad Configuration.
            Case "01", "03", "05", "07", "09", "11", "13"
                If cPanel(0).Type <> cGaldaLinPanel.PanelTypes.Standard_Panel Then Return False
                Return True

            Case "06", "08", "10", "12" 'Sizes not compatiable w/the T/O/S panels.
                If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                    Return False

                Else
                    Return True
                End If
            Case "02", "04"
                Return True
        End Select
    End Function
    ''' <summary>
    ''' Resets a tile's placement to Panel2sides at level 0 and blanks two status bar fields. Level
    ''' 0 is what later StackOnLevel and Level comparisons in CheckTilePlacement will see.
    ''' </summary>
    Private Sub PlaceResultFalse(ByVal Index As Integer)
        cTile(Index).PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
        cTile(Index).Level = 0
        ' Indexing items 1 and 2 requires the status bar to hold at least three items.
        StatusBar.Items.Item(1).Text = "" 'Clear these now.
        StatusBar.Items.Item(2).Text = "" 'Clear these now.
    End Sub
End Class
