''' <summary>
''' Shared helpers for the tile slots in the cTile array: conversions between tile enums and their
''' string or integer forms, the catalog part number for a tile, and resetting a slot. ClearTile
''' returns a slot to its empty state. CheckForStrays uses it to drop back-side tiles whose
''' front-side counterpart is gone. FindAvailableTileIndex and CheckIfTilesPlaced read the Placed
''' flag that ClearTile resets. The Num converters check an integer against its enum; an undefined
''' value is reported in a message box, and the enum's None member is returned.
''' </summary>
Module mTileInfo
    Public boolDeletingErrorTile As Boolean
    Public IntcurrentTile As Short
    Public CursorLeft, CursorTop As Integer
    ''' <summary>
    ''' The function name doubles as the loop variable, so Exit Function returns the first index
    ''' whose tile is not placed. For example, with slots 0 and 1 placed it returns 2. If the loop
    ''' finishes without finding one, 100 is returned.
    ''' </summary>
    Public Function FindAvailableTileIndex() As Short
        On Error Resume Next
        For FindAvailableTileIndex = 0 To cTile.Length - 1
            If Not cTile(FindAvailableTileIndex).Placed Then Exit Function
        Next
        FindAvailableTileIndex = 100
    End Function
    ''' <summary>
    ''' Only PanelInside maps to In; PanelOutside and Panel2sides both give Out.
    ''' </summary>
    Public Function ConvertTileLocation_Str(ByVal tl As TSTPAD.PanelLocations) As String
        If tl = TSTPAD.PanelLocations.PanelInside Then
            ConvertTileLocation_Str = "In"
        Else
            ConvertTileLocation_Str = "Out"
        End If
    End Function
    ''' <summary>
    ''' Inverse of ConvertTileHeight_STR_TH for the four listed heights; any other value returns
    ''' Nothing.
    ''' </summary>
    Public Function ConvertTileHeight_TH_STR(ByVal TileHeight As TSTPAD.TileHeights) As String
        Select Case TileHeight
            Case TSTPAD.TileHeights.TH_0
                Return "0"
            Case TSTPAD.TileHeights.TH_15
                Return "15"
            Case TSTPAD.TileHeights.TH_38
                Return "38"
            Case TSTPAD.TileHeights.TH_76
                Return "76"
            Case Else
                Return Nothing
        End Select
    End Function
    ''' <summary>
    ''' A string outside the four listed values reaches the end without a Return, so the result is
    ''' the enum's zero value.
    ''' </summary>
    Public Function ConvertTileHeight_STR_TH(ByVal TileHeight As String) As TSTPAD.TileHeights
        Select Case TileHeight
            Case "0"
                Return TSTPAD.TileHeights.TH_0
            Case "15"
                Return TSTPAD.TileHeights.TH_15
            Case "38"
                Return TSTPAD.TileHeights.TH_38
            Case "76"
                Return TSTPAD.TileHeights.TH_76
        End Select
    End Function
    Public Function ConvertTileType_Num_TT(ByVal TypeNumber As Integer) As TSTPAD.TileTypes
        ' IsDefined checks the integer against the declared members. An undefined number is
        ' reported and mapped to None_PT instead of being cast.
        If Not [Enum].IsDefined(GetType(TSTPAD.TileTypes), TypeNumber) Then
            MsgBox(CStr(TypeNumber) & " is not defined.")
            Return TSTPAD.TileTypes.None_PT
        Else
            Return CType(TypeNumber, TSTPAD.TileTypes)
        End If
    End Function
    Public Function ConvertTileType_TT_STR(ByVal Tile_Type As TSTPAD.TileTypes) As String
        ' Display names for the tile types; None_PT and any unlisted type show as None.
        Select Case Tile_Type
            Case TSTPAD.TileTypes.Acoustic
                Return "Acoustic"
            Case TSTPAD.TileTypes.Tackable
                Return "Tackable"
            Case TSTPAD.TileTypes.Access_Door
                Return "Access Door"
            Case TSTPAD.TileTypes.Power
                Return "Power/Comm"
            Case TSTPAD.TileTypes.Glazed
                Return "Glazed"
            Case TSTPAD.TileTypes.Open
                Return "Open"
            Case TSTPAD.TileTypes.Glazed_Back
                Return "Glazed Back"
            Case TSTPAD.TileTypes.Open_Back
                Return "Open Back"
            Case TSTPAD.TileTypes.Accessory
                Return "Accessory"
            Case TSTPAD.TileTypes.Perforated
                Return "Perforated"
            Case TSTPAD.TileTypes.Architectural
                Return "Architectural"
            Case TSTPAD.TileTypes.Wood
                Return "Wood"
            Case TSTPAD.TileTypes.Laminate
                Return "Laminate"
            Case TSTPAD.TileTypes.BaseBoard
                Return "Baseboard"
            Case TSTPAD.TileTypes.Whiteboard
                Return "Whiteboard"
            Case TSTPAD.TileTypes.Architectural_Glazed
                Return "Arch. Glazed"
            Case TSTPAD.TileTypes.Architectural_Glazed_Back
                Return "Arch. Glazed Back"
            Case TSTPAD.TileTypes.Painted
                Return "Painted"
            Case Else
                Return "None"
        End Select
    End Function
    Public Function ConvertGlazedStyles_Num_TG(ByVal I As Integer) As TSTPAD.TileGlazingStyles
        If Not [Enum].IsDefined(GetType(TSTPAD.TileGlazingStyles), I) Then
            MsgBox(CStr(I) & " is not defined.")
            Return TSTPAD.TileGlazingStyles.None
        End If
        Return CType(I, TSTPAD.TileGlazingStyles)
    End Function
    Public Function ConvertArchitecturalStyles_Num_TA(ByVal I As Integer) As TSTPAD.TileArchitecturalStyles
        If Not [Enum].IsDefined(GetType(TSTPAD.TileArchitecturalStyles), I) Then
            MsgBox(CStr(I) & " is not defined.")
            Return TSTPAD.TileArchitecturalStyles.None
        End If
        Return CType(I, TSTPAD.TileArchitecturalStyles)
    End Function
    Public Function ConvertPatterns_Num_TP(ByVal I As Integer) As TSTPAD.TilePatterns
        If Not [Enum].IsDefined(GetType(TSTPAD.TilePatterns), I) Then
            MsgBox(CStr(I) & " is not defined.")
            Return TSTPAD.TilePatterns.None
        End If
        Return CType(I, TSTPAD.TilePatterns)
    End Function
    ''' <summary>
    ''' One-letter pattern codes; None and any unlisted value both give N.
    ''' </summary>
    Public Function ConvertTilePatterns_Str(ByVal tp As TSTPAD.TilePatterns) As String
        Select Case tp
            Case TSTPAD.TilePatterns.Louvered
                Return "L"
            Case TSTPAD.TilePatterns.SquareCollective
                Return "C"
            Case TSTPAD.TilePatterns.SquarePortal
                Return "P"
            Case TSTPAD.TilePatterns.SquareSolo
                Return "S"
            Case TSTPAD.TilePatterns.None
                Return "N"
            Case Else
                Return "N"
        End Select
    End Function
    ''' <summary>
    ''' Builds the part number as a type prefix, optional style codes, the height code from
    ''' ConvertPanelHeight_STR_code, then the width as given. Styles are added with ToString, so
    ''' their member names appear. Patterns is joined with &amp;, which adds its numeric value.
    ''' Back-side types, None_PT and an access door whose finish is neither N nor S all give an
    ''' empty string.
    ''' </summary>
    Public Function FindPartNumber_Tile(ByVal Index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String
        TheHeight = ConvertPanelHeight_STR_code(TheHeight)
        With cTile(Index)
            Select Case .Type
                Case TSTPAD.TileTypes.None_PT
                    Return ""
                Case TSTPAD.TileTypes.Acoustic
                    Return "MTHA" & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Tackable
                    Return "MTTA" & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Access_Door
                    If .AccessDoorFinish = TSTPAD.TileAccessDoorFinish.N Then
                        Return "MTAD" & .AccessDoorStyle.ToString & TheHeight & TheWidth
                    ElseIf .AccessDoorFinish = TSTPAD.TileAccessDoorFinish.S Then
                        Return "MTCD" & .AccessDoorStyle.ToString & TheHeight & TheWidth
                    End If
                Case TSTPAD.TileTypes.Power
                    Return "MTPC" & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Glazed
                    Return "MTG" & .GlazingStyles.ToString & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Open
                    Return "MTGN" & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Glazed_Back, TSTPAD.TileTypes.Open_Back, TSTPAD.TileTypes.Architectural_Glazed_Back
                    Return ""
                Case TSTPAD.TileTypes.Accessory
                    Return "MTAE" & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Perforated
                    Return "MTHF" & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Architectural
                    Return "MTAR" & .ArchitecturalStyles.ToString & .Patterns & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Wood
                    Return "MTVE" & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Laminate
                    Return "MTLE" & TheHeight & TheWidth
                Case TSTPAD.TileTypes.BaseBoard
                    Return "MT" & .FinishStyle.ToString & "B" & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Whiteboard
                    Return "MTWE" & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Architectural_Glazed
                    Return "MTAG" & .GlazingStyles.ToString & .Patterns & TheHeight & TheWidth
                Case TSTPAD.TileTypes.Painted
                    Return "MTPE" & TheHeight & TheWidth
            End Select
        End With
        Return ""
    End Function
    ''' <summary>
    ''' Only slots 0 to 14 are checked. If none is placed, the function ends without a Return and
    ''' yields False.
    ''' </summary>
    Public Function CheckIfTilesPlaced() As Boolean
        For I As Short = 0 To 14
            If cTile(I).Placed = True Then
                Return True
            End If
        Next
    End Function
    ''' <summary>
    ''' For each placed back-side tile in slots 0 to 14, looks for another placed front-side tile
    ''' (Glazed, Open or Architectural_Glazed) at nearly the same Top. If none is found, the back
    ''' tile is cleared.
    ''' </summary>
    Public Sub CheckForStrays()
        Dim G, F As Integer
        Dim PanelThere As Boolean
        G = 0
        Do While G <= 14
            If cTile(G).Type = TSTPAD.TileTypes.Glazed_Back Or cTile(G).Type = TSTPAD.TileTypes.Open_Back Or cTile(G).Type = TSTPAD.TileTypes.Architectural_Glazed_Back Then
                If cTile(G).Placed = True Then
                    For F = 0 To 14
                        If Not F = G And cTile(F).Placed Then
                            ' The two Tops must differ by less than 2. With a back tile at 100, a
                            ' front tile at 101 keeps it, but one at 102 does not.
                            If cTile(F).Top > cTile(G).Top - 2 And cTile(F).Top < cTile(G).Top + 2 Then
                                If cTile(F).Type = TSTPAD.TileTypes.Glazed Or cTile(F).Type = TSTPAD.TileTypes.Open Or cTile(F).Type = TSTPAD.TileTypes.Architectural_Glazed Then
                                    PanelThere = True
                                    Exit For
                                End If
                            End If
                        End If
                    Next F
                    If PanelThere = False Then
                        ClearTile(G)
                    Else
                        ' Reset so the next back tile starts its search without the previous
                        ' match.
                        PanelThere = False
                    End If
                End If
            End If
            G = G + 1
        Loop
    End Sub
    ''' <summary>
    ''' Puts the slot back into its empty state. It is hidden and moved to 32000, its type becomes
    ''' None_PT, its index and levels become -1, and its height returns to TH_15. Its part number,
    ''' styles, option strings and counters are cleared. Placed and Complete become False, which
    ''' FindAvailableTileIndex and CheckIfTilesPlaced depend on.
    ''' </summary>
    Public Sub ClearTile(ByVal Index As Integer)
        With cTile(Index)
            .Visible = False
            .BringToFront()
            .Index = -1
            .StackOnLevel = 0
            .Enabled = True
            .Type = TSTPAD.TileTypes.None_PT
            .TileHeight = TSTPAD.TileHeights.TH_15
            .Left = 32000
            .Top = 32000
            .Level = -1
            .PanelLocation = TSTPAD.PanelLocations.Panel2sides
            .PartNumber = ""
            .Picture = Nothing
            .PlacedLeft = 32000
            .PlacedTop = 32000
            .PlacedLevel = -1
            .PlacedLocation = TSTPAD.PanelLocations.Panel2sides
            .Place_Type = TSTPAD.TileTypes.None_PT
            .Placeable = CType(0, DragButtonLib.DragButton.PlacementConstants)
            .Placed = False
            .ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
            .GlazingStyles = TSTPAD.TileGlazingStyles.None
            .Patterns = TSTPAD.TilePatterns.None
            .FinishStyle = TSTPAD.TileFinishStyles.None
            .PowerApplication = TSTPAD.TilePowerApplications.None
            ' Converting Nothing to the structure type gives its default value, which clears its
            ' header fields and option arrays.
            .sifData = CType(Nothing, PanelBuilderLib.cSifDataStructure.SIFDataStructure)
            .TileON_Counter = Nothing
            .GTable_Counter = Nothing
            .TileON_Level = Nothing
            .TileOptions = ""
            .TileOptionDescriptions = ""
            .Complete = False
            .WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
            .AccessDoorFinish = TSTPAD.TileAccessDoorFinish.N
            .AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        End With
        ' Each clear sets the shared typeChanged flag.
        typeChanged = True
    End Sub
    ''' <summary>
    ''' Matching is case-insensitive through UCase. INSIDE or 1 means inside, OUTSIDE or 0 means
    ''' outside, and any other value gives Panel2sides.
    ''' </summary>
    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As TSTPAD.PanelLocations
        Select Case UCase(PanelLocation)
            Case "INSIDE", "1"
                Return TSTPAD.PanelLocations.PanelInside
            Case "OUTSIDE", "0"
                Return TSTPAD.PanelLocations.PanelOutside
            Case Else
                Return TSTPAD.PanelLocations.Panel2sides
        End Select
    End Function
End Module
