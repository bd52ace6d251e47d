' Turns the panel's tiles into a list of typed items and writes option lines for a TYP file.
' LoadElementTypes works out how many levels the main panel has from its type and height, then
' adds one level per visible outside panel. It then walks each level's inside tile and outside
' tile. For each one it either asks LoadPlaceHoldItem for "^" placeholders and then adds the tile
' itself, or adds a "~" filler for an empty level. Add-on panels are appended last, all through
' typeItem.LoadItemType, and the code reads shared form state: cTile, cPanel, Outsidepanel and the
' per-level lookup arrays.
Imports System.Math
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds "^" placeholder items in the slots one to three below the tile's VeritcalPosition. How
    ''' many slots and which height string each gets depend on the tile height, the LevelCount
    ''' passed in, the main panel type, and for some heights the tile's own Level or StackOnLevel.
    ''' Combinations not matched add nothing.
    ''' </summary>
    Private Sub LoadPlaceHoldItem(ByVal index As Integer, ByVal LevelCount As Integer)
        With cTile(index)
            ' Example: a TH_91 tile at VeritcalPosition 5 with LevelCount 3 on a SegmentedRail
            ' panel gets placeholders at positions 3 and 4 with heights "61" and "15". Any
            ' LevelCount other than 3 or 4 gives a single placeholder at 4.
            If .TileHeight = TormeNex.TileHeights.TH_91 Then
                ' LevelCount is the loop index from LoadElementTypes, not the tile's own Level
                ' property that the TH_60, TH_76, TH_53 and TH_61 branches test.
                If LevelCount = 3 Then
                    If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "61", True, False, False)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                    Else
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "38", True, False, False)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "38", True, False, False)
                    End If
                ElseIf LevelCount = 4 Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "15", True, False, False)
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "38", True, False, False)
                Else
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "76", True, False, False)
                End If
            ElseIf .TileHeight = TormeNex.TileHeights.TH_80 Then
                If LevelCount = 2 Then
                    If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "5", True, False, False)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "24", True, False, False)
                    Else
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "5", True, False, False)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                    End If
                Else
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "5", True, False, False)
                End If
            ' For TH_90 and TH_120, LevelCount 3 fills three slots and LevelCount 2 fills two; any
            ' other LevelCount adds nothing.
            ElseIf .TileHeight = TormeNex.TileHeights.TH_90 Or .TileHeight = TormeNex.TileHeights.TH_120 Then
                If LevelCount = 3 Then
                    If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 3, .PanelLocation, "5", True, False, False)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "24", True, False, False)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "6", True, False, False)
                    Else
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 3, .PanelLocation, "5", True, False, False)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "15", True, False, False)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                    End If
                ElseIf LevelCount = 2 Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "5", True, False, False)
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "30", True, False, False)
                End If
            ElseIf .TileHeight = TormeNex.TileHeights.TH_40 Then
                typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "5", True, False, False)
            ElseIf .TileHeight = TormeNex.TileHeights.TH_60 Then
                ' Levels other than 1 and 2 add nothing here, and level 2 enters its slot -1 item
                ' before its slot -2 item, the reverse of the other branches.
                If .Level = 1 Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "5", True, False, False)
                ElseIf .Level = 2 Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "5", True, False, False)
                End If
            ElseIf .TileHeight = TormeNex.TileHeights.TH_114 Then
                If LevelCount = 3 Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "38", True, False, False)
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "38", True, False, False)
                Else
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "76", True, False, False)
                End If
            ElseIf .TileHeight = TormeNex.TileHeights.TH_76 Then
                ' Only tiles with StackOnLevel zero or negative get a placeholder. For panel types
                ' other than Segmented and SegmentedRail, the tile must also be on Level 3.
                If .StackOnLevel <= 0 Then
                    If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "38", True, False, False)
                    ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                        If .Level = 4 Then
                            typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "38", True, False, False)
                        Else
                            typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "61", True, False, False)
                        End If
                    ElseIf .Level = 3 Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "38", True, False, False)
                    End If
                End If
            ElseIf .TileHeight = TormeNex.TileHeights.TH_30 Then
                ' Unlike TH_76, this tests StackOnLevel equal to zero, so a negative value adds
                ' nothing.
                If .StackOnLevel = 0 Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                End If
            ElseIf .TileHeight = TormeNex.TileHeights.TH_53 Then
                ' Panel types other than SegmentedRail and Segmented add nothing for TH_53.
                If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                    If .Level = 3 Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                    End If
                ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                    If .Level = 2 Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "38", True, False, False)
                    End If
                End If
            ElseIf .TileHeight = TormeNex.TileHeights.TH_61 Then
                ' The tile must be unstacked and above the first level; a level-1 tile gets no
                ' placeholder.
                If .StackOnLevel = 0 AndAlso .Level > 1 Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "38", True, False, False)
                End If
            End If
        End With
    End Sub
    ''''''''''''''''''''''
    ' TILE VARIABLES MANAGEMENT 
    ''''''''''''''''''''''
    ''''''''''''''''''''''
    ' PLACE HOLDERS
    ''''''''''''''''''''''
    ' PLACE HOLDERS
    ''''''''''''''''''''''
    ''' <summary>
    ''' This function loads all the elemp var of used TYPES of tiles only
    ''' </summary>
    Private Sub LoadElementTypes()
        ' Starts at 0, so an unmatched panel type, or a Segmented or SegmentedRail height not
        ' listed below, leaves it 0 before outside panels are counted.
        Dim TotalLevelCount As Integer
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
            ' Standard panels with a height of 91 or less get one level; anything taller gets two.
            If cPanel(0).pHeight <= 91 Then
                TotalLevelCount = 1
            Else
                TotalLevelCount = 2
            End If
        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
            TotalLevelCount = 3
        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
            Select Case cPanel(0).pHeight
                Case cTLE_EuroPanel.PanelHeights.PH_76, cTLE_EuroPanel.PanelHeights.PH_91
                    TotalLevelCount = 2
                Case cTLE_EuroPanel.PanelHeights.PH_106, cTLE_EuroPanel.PanelHeights.PH_130
                    TotalLevelCount = 3
                Case cTLE_EuroPanel.PanelHeights.PH_152, cTLE_EuroPanel.PanelHeights.PH_167
                    TotalLevelCount = 4
            End Select
        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
            Select Case cPanel(0).pHeight
                Case cTLE_EuroPanel.PanelHeights.PH_91
                    TotalLevelCount = 2
                Case cTLE_EuroPanel.PanelHeights.PH_106, cTLE_EuroPanel.PanelHeights.PH_130
                    TotalLevelCount = 3
                Case cTLE_EuroPanel.PanelHeights.PH_152, cTLE_EuroPanel.PanelHeights.PH_167
                    TotalLevelCount = 4
            End Select
        End If
        ' Each visible outside panel from index 1 to 3 adds a level. For example, a Standard panel
        ' of height 91 with two visible outside panels ends with TotalLevelCount 3.
        For aLevel As Integer = 1 To 3
            If Outsidepanel(aLevel).Visible Then
                TotalLevelCount += 1
            End If
        Next
        ' The bound is inclusive, so TotalLevelCount 3 gives four passes (levels 0 to 3). Each
        ' pass handles the inside tile and then the outside tile of that level.
        For levelCount As Integer = 0 To TotalLevelCount
            ' cTile is indexed through intTileInside even when the level has no inside tile, so
            ' the mapping needs a valid index for every level in range.
            With cTile(intTileInside(levelCount))
                If TileOn_InsideLevel(levelCount) Then
                    If boolFoundInside(levelCount) Then
                        ' A tile that is neither placed nor imported adds nothing, even though its
                        ' level is marked occupied.
                        If .Placed Or .Imported Then
                            'IF THE TILE IS NOT A BACKWALL
                            If Not (.Type = TormeNex.TileTypes.Glazed_Back) And Not (.Type = TormeNex.TileTypes.Glazed_Corridor_Back) And _
                               Not (.Type = TormeNex.TileTypes.Double_Glazed_Back) And Not (.Type = TormeNex.TileTypes.Double_Glaze_Corridor_Back) And _
                               Not (.Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back) And Not (.Type = TormeNex.TileTypes.Double_Architectural_Glazed_Back) And _
                               Not (.Type = TormeNex.TileTypes.Architectural_Glazed_Corridor_Back) And Not (.Type = TormeNex.TileTypes.Architectural_Glazed_Back) Then
                                ' Placeholders are loaded before the tile's own item so they come
                                ' first in the list. Back-wall glazed types skip placeholders and
                                ' instead get a "< >" None item, sized with StackOnLevel forced to
                                ' 0.
                                LoadPlaceHoldItem(intTileInside(levelCount), levelCount) 'LOADING PLACE HOLDER
                                ' The Specials.sWidth text is stripped from the part number, and
                                ' the height comes from ItemHeight using the level, tile height
                                ' and stack level. Unlike placeholders and fillers, the first flag
                                ' is False and the last carries the tile's special flag.
                                typeItem.LoadItemType(intTileInside(levelCount), Replace(.PartNumber, cTile(intTileInside(levelCount)).Specials.sWidth, ""), ConvertTileType_TT_STR(.Type), .VeritcalPosition, .PanelLocation, ItemHeight(levelCount, .TileHeight, .StackOnLevel), False, False, .Specials.special)
                            Else
                                'LOADING SPECIAL ITEM CALLED NONE
                                typeItem.LoadItemType(intTileInside(levelCount), "< >", "None", .VeritcalPosition, .PanelLocation, ItemHeight(levelCount, .TileHeight, 0), True, False, False)
                            End If
                        End If
                    End If
                ElseIf levelCount = 0 Then
                    ' On an empty level 0, a "~" filler is added only for frame styles X and Y, at
                    ' vertical position 0 with PanelLocation 1. Other styles add nothing for level
                    ' 0.
                    If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
                        typeItem.LoadItemType(intTileInside(levelCount), "~", "None", 0, 1, ConvertTileHeight_TH_STR(TheLevelHeight(levelCount)), True, False, False)
                    End If
                Else
                    ' For higher empty levels, X and Y put the filler at the level number and
                    ' other styles put it one lower. For example, an empty level 2 goes to
                    ' position 2 under X and to position 1 otherwise.
                    If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
                        typeItem.LoadItemType(intTileInside(levelCount), "~", "None", levelCount, 1, ConvertTileHeight_TH_STR(TheLevelHeight(levelCount)), True, False, False)
                    Else
                        typeItem.LoadItemType(intTileInside(levelCount), "~", "None", levelCount - 1, 1, ConvertTileHeight_TH_STR(TheLevelHeight(levelCount)), True, False, False)
                    End If
                End If
            End With
            'OUTSIDE*****
            With cTile(intTileOutside(levelCount))
                ' Mirrors the inside handling, with PanelLocation 0 for fillers but no back-wall
                ' check. Every placed or imported outside tile therefore gets placeholders and its
                ' own item.
                If TileOn_OutsideLevel(levelCount) Then
                    If boolFoundOutside(levelCount) Then
                        If .Placed Or .Imported Then
                            LoadPlaceHoldItem(intTileOutside(levelCount), levelCount) 'LOADING PLACE HOLDER
                            typeItem.LoadItemType(intTileOutside(levelCount), Replace(.PartNumber, cTile(intTileOutside(levelCount)).Specials.sWidth, ""), ConvertTileType_TT_STR(.Type), .VeritcalPosition, .PanelLocation, ItemHeight(levelCount, .TileHeight, .StackOnLevel), False, False, .Specials.special)
                        End If
                    End If
                ElseIf levelCount = 0 Then
                    If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
                        typeItem.LoadItemType(intTileOutside(levelCount), "~", "None", 0, 0, ConvertTileHeight_TH_STR(TheLevelHeight(levelCount)), True, False, False)
                    End If
                Else
                    If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
                        typeItem.LoadItemType(intTileOutside(levelCount), "~", "None", levelCount, 0, ConvertTileHeight_TH_STR(TheLevelHeight(levelCount)), True, False, False)
                    Else
                        typeItem.LoadItemType(intTileOutside(levelCount), "~", "None", levelCount - 1, 0, ConvertTileHeight_TH_STR(TheLevelHeight(levelCount)), True, False, False)
                    End If
                End If
            End With
        Next
        '**************************
        ' *NOTE* - ADDITION OF THE ADD-ON - KIT
        '**************************  
        Dim startForX As Integer
        ' When the main panel type is PT_None, add-on index 1 is skipped and only index 2 can be
        ' added.
        If cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.PT_None Then
            startForX = 1
        Else
            startForX = 2
        End If
        For X As Integer = startForX To 2 'Start at 1 since 0 is our main panel
            If Outsidepanel(X).Visible Then
                ' The add-on part number drops its last two characters, so it needs at least two
                ' or Substring throws. The item uses PanelLocation 2, the slot from
                ' FindAddOnTopLevel, and only this call sets the second flag.
                typeItem.LoadItemType(X, cPanel(X).PartNumber.Substring(0, cPanel(X).PartNumber.Length - 2), "Panel Add-On", FindAddOnTopLevel(X), 2, cPanel(X).pHeightSTR, False, True, False) 'Add element to the list
            End If
        Next X
    End Sub
    ''' <summary>
    ''' Writes six lines in a fixed order as key=value, so ISL "A" becomes "ISL=A". fileNumber must
    ''' already be open for output through FileOpen, and values are written as given.
    ''' </summary>
    Private Sub PrintOptionToTYP(ByVal fileNumber As Integer, ByVal ISL As String, ByVal ION As String, ByVal IOD As String, ByVal IOG As String, ByVal IOP As String, ByVal soEND As String)
        PrintLine(fileNumber, "ISL=" & ISL)
        PrintLine(fileNumber, "ION=" & ION)
        PrintLine(fileNumber, "IOD=" & IOD)
        PrintLine(fileNumber, "IOG=" & IOG)
        PrintLine(fileNumber, "IOP=" & IOP)
        PrintLine(fileNumber, "END=" & soEND)
    End Sub
End Class
