' Works out the vertical placement of tiles and the attribute data written for a panel.
' NextZPosition reads a tile's level and height code together with the base panel's type and
' height, and the heights of the panels stacked above it in cPanel, and returns an offset as text.
' FindAttribute_AddoOnly fills the tag, prompt, value and alignment code for a numbered attribute.
' TextPlacementLocation gives the X, Y and Z text offsets for the same attribute numbers, scaled
' from a width. None of the three takes the panel or tile data as arguments; they all read the
' form's cPanel and cTile arrays and panel-type fields, so those must be filled before any of them
' is called.
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.IO
Imports System.IO.Directory
Imports System.Data.OleDb
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the Z offset for tile i as a string. The Double results below are converted
    ''' implicitly when assigned to the String return value, so 127.0 comes back as "127". Any level
    ''' or type combination that no branch matches keeps the default "0".
    ''' </summary>
    Private Function NextZPosition(ByVal i As Short) As String
        Dim Thickness, TileLevel, nThickness As Short
        Dim TileZPosition, PanelZPosition, TileHeight, PanelHeight As Double
        TileLevel = cTile(i).Level
        ' This fixed value is subtracted in the formulas that work down from the top of the panel
        ' stack, so the tile sits this far below the summed panel heights.
        TileHeight = 25.4
        ' Offsets built from a base are added to 127 when a base panel exists in slot 0 and to 0
        ' when slot 0 is PT_None. For example, a level 1 tile becomes "127" or "0".
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
            PanelZPosition = 0.0
        Else
            PanelZPosition = 127.0
        End If
        'Get this tiles Level Z Position
        Select Case cTile(i).Type
            ' Floor-flush and baseboard tiles, both plain and corridor, are always placed at 0
            ' whatever their level.
            Case TormeNex.TileTypes.Acoustic_FloorFlush, TormeNex.TileTypes.Fabric_FloorFlush, TormeNex.TileTypes.BaseBoard, TormeNex.TileTypes.Architectural_FloorFlush, TormeNex.TileTypes.Architectural_FloorFlush_Corridor, TormeNex.TileTypes.Fabric_FloorFlush_Corridor, _
                 TormeNex.TileTypes.Acoustic_FloorFlush_Corridor, TormeNex.TileTypes.BaseBoard_Corridor, TormeNex.TileTypes.Metal_FloorFlush, TormeNex.TileTypes.Metal_FloorFlush_Corridor, TormeNex.TileTypes.Wood_Power_FloorFlush, TormeNex.TileTypes.Laminate_FloorFlush_Corridor
                NextZPosition = "0"
            Case Else
                ' Default for levels outside 1 to 6, and for any inner branch below that assigns
                ' nothing.
                NextZPosition = "0"
                Select Case TileLevel
                    Case 1
                        NextZPosition = PanelZPosition
                    Case 2
                        ' Level 2 is decided by the base panel type first, then by the panel
                        ' height or the tile's own height code.
                        Select Case cPanel(0).Type
                            Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                                If cTile(i).TileHeight = TormeNex.TileHeights.TH_114 Then
                                    NextZPosition = PanelZPosition
                                Else
                                    NextZPosition = PanelZPosition + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_76))
                                End If
                            Case cTLE_EuroPanel.PanelTypes.Standard
                                ' Standard panels of height PH_76 or PH_91 carry a stack-on, so
                                ' the tile is placed down from the top of the base panel. PH_106
                                ' and PH_130 only set a value for the two tile heights they test
                                ' and otherwise return "0".
                                If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Or cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_91 Then
                                    'Has a stack on
                                    NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) - TileHeight
                                ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Then
                                    'Has a Core (Tile As Partial Tile)
                                    If cTile(i).TileHeight = TormeNex.TileHeights.TH_15 Then
                                        NextZPosition = PanelZPosition + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_76))
                                    ElseIf cTile(i).TileHeight = TormeNex.TileHeights.TH_91 Then
                                        NextZPosition = PanelZPosition
                                    End If
                                ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Then
                                    'Has a Core (Tile As Partial Tile)
                                    If cTile(i).TileHeight = TormeNex.TileHeights.TH_38 Then
                                        NextZPosition = PanelZPosition + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_76))
                                    ElseIf cTile(i).TileHeight = TormeNex.TileHeights.TH_114 Then
                                        NextZPosition = PanelZPosition
                                    End If
                                ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167 Then
                                    ' For PH_167 the offset is one TH_76 tile above the base,
                                    ' whatever the tile height.
                                    NextZPosition = PanelZPosition + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_76))
                                End If
                            Case cTLE_EuroPanel.PanelTypes.Segmented
                                ' In segmented panels, TH_76 and TH_61 tiles sit on the base; any
                                ' other height is raised by one TH_38 tile.
                                If cTile(i).TileHeight = TormeNex.TileHeights.TH_76 Or cTile(i).TileHeight = TormeNex.TileHeights.TH_61 Then
                                    NextZPosition = PanelZPosition
                                Else
                                    NextZPosition = PanelZPosition + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_38))
                                End If
                            Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                                If cTile(i).TileHeight = TormeNex.TileHeights.TH_76 Then
                                    NextZPosition = PanelZPosition
                                Else
                                    ' The rail step is hard-coded. With a base panel, 127 + 61
                                    ' gives "188".
                                    NextZPosition = PanelZPosition + 61.0
                                End If
                            Case Else
                                ' Any other type, including PT_None, takes the height of cPanel(1)
                                ' less 25.4, so slot 1 acts as the lowest panel when slot 0 is
                                ' empty.
                                NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(1).pHeight)) - TileHeight
                        End Select
                    Case 3
                        Select Case cPanel(0).Type
                            Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                                ' At level 3, a semi-segmented tile of height TH_76 is raised by
                                ' one TH_76 tile, and every other height by one TH_114 tile.
                                If cTile(i).TileHeight = TormeNex.TileHeights.TH_76 Then
                                    NextZPosition = PanelZPosition + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_76))
                                Else
                                    NextZPosition = PanelZPosition + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_114))
                                End If
                            Case cTLE_EuroPanel.PanelTypes.Standard
                                Select Case cPanel(0).pHeight
                                    Case cTLE_EuroPanel.PanelHeights.PH_76, cTLE_EuroPanel.PanelHeights.PH_91
                                        ' The two height codes that carry a stack-on add the
                                        ' stacked panel in slot 1 to the base height before the
                                        ' 25.4 is taken off.
                                        NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) + ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(1).pHeight)) - TileHeight
                                    Case Else
                                        NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) - TileHeight
                                End Select
                            Case cTLE_EuroPanel.PanelTypes.Segmented
                                If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then
                                    NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) - TileHeight
                                ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Or cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167 Then 'Has a core
                                    ' Cored segmented panels keep TH_114 tiles on the base. Other
                                    ' tiles, and panel heights not tested here, go up two TH_38
                                    ' tiles.
                                    If cTile(i).TileHeight = TormeNex.TileHeights.TH_114 Then
                                        NextZPosition = PanelZPosition
                                    Else
                                        NextZPosition = PanelZPosition + (ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_38)) * 2)
                                    End If
                                Else
                                    NextZPosition = PanelZPosition + (ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_38)) * 2)
                                End If
                            Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                                ' Rail level 3 picks one of three fixed steps: 61 for TH_53 and
                                ' TH_30, 0 for TH_91 and TH_114, and 76 for every other height.
                                If cTile(i).TileHeight = TormeNex.TileHeights.TH_53 Or cTile(i).TileHeight = TormeNex.TileHeights.TH_30 Then
                                    NextZPosition = PanelZPosition + 61.0
                                ElseIf cTile(i).TileHeight = TormeNex.TileHeights.TH_91 Or cTile(i).TileHeight = TormeNex.TileHeights.TH_114 Then
                                    NextZPosition = PanelZPosition
                                Else
                                    NextZPosition = PanelZPosition + 76.0
                                End If
                            Case Else
                                ' Without a recognised base type, the level 3 tile is placed down
                                ' from the top of the stacked panels in slots 1 and 2.
                                NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(1).pHeight)) + ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(2).pHeight)) - TileHeight
                        End Select
                    Case 4
                        Select Case cPanel(0).Type
                            Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                                ' At level 4, semi-segmented tiles always sit 25.4 below the top
                                ' of the base panel.
                                NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) - TileHeight
                            Case cTLE_EuroPanel.PanelTypes.Standard
                                Select Case cPanel(0).pHeight
                                    Case cTLE_EuroPanel.PanelHeights.PH_76, cTLE_EuroPanel.PanelHeights.PH_91
                                        ' The stacked panels here add their pHeightSTR text
                                        ' directly instead of converting the height code, so those
                                        ' strings must hold numbers that ConvertStrToDbl can read.
                                        NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) + ConvertStrToDbl(cPanel(1).pHeightSTR) + ConvertStrToDbl(cPanel(2).pHeightSTR) - TileHeight
                                    Case Else
                                        NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) + ConvertStrToDbl(cPanel(1).pHeightSTR) - TileHeight
                                End Select
                            Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                                Select Case cPanel(0).pHeight
                                    Case cTLE_EuroPanel.PanelHeights.PH_91
                                        ' SegmentedRail formulas read pHeightSTR through
                                        ' ConvertStrToInt and subtract 1, not 25.4. Height codes
                                        ' not listed here leave the result at "0".
                                        NextZPosition = ConvertStrToInt(cPanel(0).pHeightSTR) + ConvertStrToInt(cPanel(1).pHeightSTR) - 1
                                    Case cTLE_EuroPanel.PanelHeights.PH_106, cTLE_EuroPanel.PanelHeights.PH_130
                                        NextZPosition = ConvertStrToInt(cPanel(0).pHeightSTR) - 1
                                    Case cTLE_EuroPanel.PanelHeights.PH_167
                                        If cTile(i).TileHeight = TormeNex.TileHeights.TH_76 Then
                                            NextZPosition = PanelZPosition + 76.0
                                        ElseIf cTile(i).TileHeight = TormeNex.TileHeights.TH_38 Then
                                            ' For a TH_38 tile on a PH_167 rail panel with a base,
                                            ' this gives 127 + 76 + 38 = "241".
                                            NextZPosition = PanelZPosition + 76.0 + 38.0
                                        Else
                                            NextZPosition = PanelZPosition + 61.0
                                        End If
                                End Select
                            Case cTLE_EuroPanel.PanelTypes.Segmented
                                Select Case cPanel(0).pHeight
                                    Case cTLE_EuroPanel.PanelHeights.PH_76, cTLE_EuroPanel.PanelHeights.PH_91
                                        NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) + ConvertStrToDbl(cPanel(1).pHeightSTR) - TileHeight
                                    Case cTLE_EuroPanel.PanelHeights.PH_106, cTLE_EuroPanel.PanelHeights.PH_130
                                        NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) - TileHeight
                                    Case cTLE_EuroPanel.PanelHeights.PH_167
                                        If cTile(i).TileHeight = TormeNex.TileHeights.TH_76 Then
                                            ' A TH_76 tile on a PH_167 segmented panel sits two
                                            ' TH_38 tiles up. Every other tile height sits three
                                            ' up.
                                            NextZPosition = PanelZPosition + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_38)) * 2
                                        Else
                                            NextZPosition = PanelZPosition + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_38)) * 3
                                        End If
                                    Case cTLE_EuroPanel.PanelHeights.PH_152
                                        ' Only TH_61 and TH_23 tiles are placed on PH_152. TH_23
                                        ' adds its own height on top of two TH_38 tiles, and any
                                        ' other height keeps "0".
                                        If cTile(i).TileHeight = TormeNex.TileHeights.TH_61 Then
                                            NextZPosition = PanelZPosition + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_38)) * 2
                                        ElseIf cTile(i).TileHeight = TormeNex.TileHeights.TH_23 Then
                                            NextZPosition = PanelZPosition + (ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_38)) * 2) + ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_23))
                                        End If
                                End Select
                            Case Else
                                ' Other panel types at level 4 leave the result at "0".
                                Exit Select
                        End Select
                    Case 5
                        ' Level 5 is set only for Segmented, SegmentedRail and Semi_Segmented
                        ' bases. A SegmentedRail base with a height other than PH_106, PH_130 or
                        ' PH_167 returns "0".
                        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                            If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Or cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152 Then
                                NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) + ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(1).pHeight)) - TileHeight
                            Else
                                ' Segmented bases other than PH_106 and PH_152 step up four TH_38
                                ' tiles from the base.
                                NextZPosition = PanelZPosition + (ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_38)) * 4)
                            End If
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                            If cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130 Or cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106 Then
                                NextZPosition = ConvertStrToInt(cPanel(0).pHeightSTR) + ConvertStrToInt(cPanel(1).pHeightSTR) - 1
                            ElseIf cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167 Then
                                NextZPosition = ConvertStrToInt(cPanel(0).pHeightSTR) - 1
                            End If
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                            NextZPosition = ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(0).pHeight)) + ConvertStrToDbl(ConvertPanelHeight_Millimeters(cPanel(1).pHeight)) - TileHeight
                        End If
                    Case 6
                        ' At level 6, only SegmentedRail and Segmented bases get a value; every
                        ' other type returns "0".
                        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                            NextZPosition = ConvertStrToInt(cPanel(0).pHeightSTR) + ConvertStrToInt(cPanel(1).pHeightSTR) - 1
                        ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                            NextZPosition = PanelZPosition + (ConvertStrToDbl(ConvertTileHeight_Millimeters(TormeNex.TileHeights.TH_38)) * 5)
                        End If
                End Select
        End Select
    End Function


    ''' <summary>
    ''' Writes the text offset for an attribute number into X, Y and Z as strings. Attribute numbers
    ''' not listed below leave the caller's values unchanged.
    ''' </summary>
    Private Sub TextPlacementLocation(ByVal iAttribute As Short, ByVal iWidth As Double, ByVal iDepth As Double, ByRef X As String, ByRef Y As String, ByRef Z As String)
        ' The width is scaled by ten on the local copy only, because it is passed ByVal. For
        ' example, 60 becomes 600.
        iWidth = iWidth * 10

        Select Case iAttribute
            ' These attributes are all placed at the origin.
            Case 1, 4, 5, 6, 7, 8, 9, 10, 15
                X = "0"
                Y = "0"
                Z = "0"
            Case 2
                X = "0"
                Y = "-1"
                Z = "0"
            Case 3, 16
                ' Centred on the scaled width plus 38 and raised by 125. A width of 60 gives X =
                ' 600 / 2 + 38 = "338".
                X = CStr((iWidth / 2) + 38)
                Y = "125"
                Z = "0"
            Case 11
                ' Attributes 11 to 14 sit 38 units in from the left edge (11 and 12) or out past
                ' the scaled width (13 and 14), with 11 and 14 below the axis and 12 and 13 above
                ' it.
                X = "38"
                Y = "-38"
                Z = "0"
            Case 12
                X = "38"
                Y = "38"
                Z = "0"
            Case 13
                X = CStr(iWidth + 38)
                Y = "38"
                Z = "0"
            Case 14
                X = CStr(iWidth + 38)
                Y = "-38"
                Z = "0"
            Case 17
                X = CStr((iWidth / 2) + 38)
                ' Matches the X of attributes 3 and 16 but sits 125 below the axis instead of
                ' above it.
                Y = "-125"
                Z = "0"
        End Select


    End Sub

    ''' <summary>
    ''' Fills the tag, prompt, value and alignment code for attribute numbers 1 to 13 through the
    ''' ByRef outputs. Any other number leaves all four as the caller passed them.
    ''' </summary>
    Public Sub FindAttribute_AddoOnly(ByVal iAttribute As Short, ByRef sAttrTag As String, _
                         ByRef sAttrPrompt As String, ByRef sAttrVal As String, ByRef sAttrAj As String, ByVal iWid As Double)
        'Attribute info based on attribute type
        Dim i, j, Parent_, sTempON, TempString As String
        Dim iPan, iTable, iLevel As Integer
        Dim TempPanel As cTLE_EuroPanel
        Dim x As Integer

        ' The flattened flag and frame data are read from the panel index returned by
        ' BaseFormIndex. The case 13 label instead reads fixed slots 0 to 2.
        iPan = BaseFormIndex()
        Select Case iAttribute
            Case 1      'PARTNUMB type:BC
                sAttrTag = "PARTNUMB"
                sAttrPrompt = "Part Number"
                If cPanel(iPan).Flattened = True Then
                    'if panel is flattened, the part number is [width] & Type & .sif
                    sAttrVal = iWid.ToString & Trim(cboTypes.Text) & ".SIF"
                Else
                    ' Unflattened panels build the part number from the catalogued part number and
                    ' a code derived from the width. Flattened panels combine the width text with
                    ' the type combo box text and ".SIF".
                    Dim cWidthText As String = ConvertWidth_Code(iWid)
                    sAttrVal = FindPartNumber_Full(cPanel(iPan).PartNumber, cWidthText)
                End If
                sAttrAj = "BC"
            Case 2      'PSQT        type=BC
                sAttrTag = "PSQT"
                sAttrPrompt = "Quantity"
                sAttrVal = "1"
                sAttrAj = "BC"
            Case 3      'ITEXT       type=MC
                sAttrTag = "ITEXT"
                sAttrPrompt = "Install Text"
                ' The width goes in front of the panel type name with no separator.
                ' Double.ToString gives "60" for 60 and keeps any decimals.
                sAttrVal = iWid.ToString & Trim(strPanelTypeName)
                sAttrAj = "MC"
            Case 4      'PSMC
                sAttrTag = "PSMC"
                sAttrPrompt = "MFG"
                'if panel is flattened, hard code to blank
                If cPanel(iPan).Flattened = True Then
                    ' Flattened panels get a blank manufacturer code, and all others use
                    ' CatalogCode.
                    sAttrVal = ""
                Else
                    sAttrVal = CatalogCode
                End If
                sAttrAj = "BC"
            Case 5      'PSON
                sAttrTag = "PSON"
                sAttrPrompt = "PSON"
                'if panel is flattened, hard code to blank
                If cPanel(iPan).Flattened = True Then
                    sAttrVal = ""
                Else
                    ' j collects one backslash-prefixed segment per frame level. The outer loop
                    ' walks tables 1 to GTable_Counter and the inner loop walks that table's
                    ' levels, so the order is table first. For example, two tables with one level
                    ' each, holding "A" and "B", give "\A\B".
                    j = ""
                    With cPanel(iPan)
                        If .FrameON_Counter > 0 Then
                            For iTable = 1 To .GTable_Counter
                                For iLevel = 1 To .FrameON_Level(iTable)
                                    If j = "" Then
                                        j = "\" & .sifData.ONs(iTable, iLevel)
                                    Else
                                        j &= "\" & .sifData.ONs(iTable, iLevel)
                                    End If
                                Next
                            Next
                            i = j
                        Else
                            ' When there is no frame data, the value falls back to two blank
                            ' segments followed by the panel type name.
                            i = ("\ \ " & "\" & strPanelTypeName)
                        End If
                    End With
                    'Fixes tags that have "?"s in tag
                    If InStr(i, "?") > 0 Then
                        ' Every "?" is removed, wherever it appears in the built string.
                        i = Replace(i, "?", "")
                    End If
                    sAttrVal = i
                End If
                sAttrAj = "BC"
            Case 6      'PSEC
                'set T_EF parent
                sAttrTag = "PSEC"
                sAttrPrompt = "PSEC"
                sAttrVal = "TEF"
                sAttrAj = "BC"
            Case 7      'TYPE
                'define add-o part in library
                sAttrTag = "TYPE"
                sAttrPrompt = "TYPE Path"
                If cPanel(iPan).Flattened = True Then
                    ' The library path is the SIF directory, then the width and type name, ending
                    ' in ".sif" when the panel is flattened and ".typ" when it is not. For
                    ' example, width 60 gives "<dir>\60<name>.typ".
                    sAttrVal = strTheSIFFiles_Dir & "\" & CStr(iWid) & strPanelTypeName & ".sif"
                Else
                    sAttrVal = strTheSIFFiles_Dir & "\" & CStr(iWid) & strPanelTypeName & ".typ"
                End If
                sAttrAj = "BC"
            Case 8      'PST1
                sAttrTag = "PST1"
                sAttrPrompt = "Tag 1"
                sAttrVal = ""
                sAttrAj = "BC"
            Case 9      'PST2
                sAttrTag = "PST2"
                sAttrPrompt = "Tag 2"
                sAttrVal = ""
                sAttrAj = "BC"
            Case 10      'PST3
                sAttrTag = "PST3"
                sAttrPrompt = "Tag 3"
                sAttrVal = ""
                sAttrAj = "BC"
            Case 11     'PANELTYP
                sAttrTag = "PANELTYPE"
                sAttrPrompt = "PANELTYPE"
                ' The tag, prompt and value are all the same fixed text.
                sAttrVal = "PANELTYPE"
                sAttrAj = "BC"
            Case 12     'ITEXT1
                sAttrTag = "ITEXT1"
                sAttrPrompt = "Install Text"
                sAttrVal = strPanelTypeName
                sAttrAj = "MC"
            Case 13     'ITEXT2
                sAttrTag = "ITEXT2"
                sAttrPrompt = "Install Text"
                'determine if stacked on
                If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
                    If cPanel(2).Type <> cTLE_EuroPanel.PanelTypes.PT_None Then
                        'the door was stacked on something above it
                        sAttrVal = cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "/" & iWid
                    Else
                        'the door was a regular panel with no stack on and no stack above it
                        sAttrVal = cPanel(1).pHeightSTR & "/" & iWid
                    End If
                ElseIf cPanel(0).StackOnCount > 0 Then
                    'this is just a stack on not an attribute
                    If cPanel(0).StackOnCount = 2 Then
                        'the panel has multiple stackons
                        sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "/" & iWid
                    Else
                        'there is only one stack on
                        sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "/" & iWid
                    End If
                Else
                    'no stack on
                    sAttrVal = cPanel(0).pHeightSTR & "/" & iWid
                End If
                ' The install text attributes 3, 12 and 13 use "MC", and all the others use "BC".
                sAttrAj = "MC"
        End Select
    End Sub
End Class
