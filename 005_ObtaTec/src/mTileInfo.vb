''' <summary>
''' Keeps tile controls in cTile, scanned over indexes 0 to 14, and provides the helpers around
''' them: finding a free slot, testing whether any tile is placed, resetting a slot, and removing
''' back-side tiles that have no front tile on the same row. Enum values for type, height and
''' location are turned into display strings, and numbers or strings from elsewhere are turned back
''' into enums. An undefined number is reported in a message box and mapped to a None value.
''' FindPartNumber_Tile builds a part code from a slot's type, the height code from
''' ConvertElementHeight_Code and the width string. ClearTile resets a slot, and CheckForStrays
''' calls it for each back tile left without a partner.
''' </summary>
Module mTileInfo
    Public boolDeletingErrorTile As Boolean

    Public IntcurrentTile As Short
    Public CursorLeft As Integer
    Public CursorTop As Integer

    ''' <summary>
    ''' Scans slots 0 to 14 in order and returns the first whose Placed is False, so the lowest free
    ''' index wins. When all fifteen are placed it returns 100, and callers need to treat that value
    ''' as "no free slot" rather than as an index. On Error Resume Next suppresses any error raised
    ''' while reading a slot.
    ''' </summary>
    Public Function FindAvailableTileIndex() As Short
        'returns the available index location for next tile
        On Error Resume Next
        Dim r As Short
        For r = 0 To 14
            If cTile(r).Placed = False Then
                Return r
            End If
        Next
        Return 100
    End Function


    ''' <summary>
    ''' Only PanelInside maps to "In"; every other location, Panel2sides included, is reported as
    ''' "Out".
    ''' </summary>
    Public Function ConvertTileLocation_Str(ByVal tl As GaldaLinPAD.PanelLocations) As String
        If tl = GaldaLinPAD.PanelLocations.PanelInside Then
            Return "In"
        Else
            Return "Out"
        End If
    End Function

    ''' <summary>
    ''' Maps a tile type to its display label. Several types share a label: both glazed types give
    ''' "Glazed", both grill types give "Grill", and painted and laminate share a label with their
    ''' base variants. Because of this, a label cannot be turned back into a single type. Unlisted
    ''' types such as None_PT and Veneer_Base reach the empty Case Else, and the function returns
    ''' Nothing.
    ''' </summary>
    Public Function ConvertTileType_TT_STR(ByVal Tile_Type As GaldaLinPAD.TileTypes) As String
        Select Case Tile_Type
            Case (GaldaLinPAD.TileTypes.Acoustic)
                Return "Acoustic"
            Case GaldaLinPAD.TileTypes.Acoustic_Base
                Return "Acoustic Base"
            Case GaldaLinPAD.TileTypes.Tackable
                Return "Tackable"
            Case GaldaLinPAD.TileTypes.Access_Door
                Return "Access Door"
            Case GaldaLinPAD.TileTypes.Power
                Return "Power"
            Case GaldaLinPAD.TileTypes.Split_Access_Door
                Return "Split Access Door"
            Case GaldaLinPAD.TileTypes.Glazed_Centered, GaldaLinPAD.TileTypes.Glazed_Double
                Return "Glazed"
            Case GaldaLinPAD.TileTypes.Pass_Through
                Return "Open"
            Case GaldaLinPAD.TileTypes.Accessory
                Return "Accessory"
            Case GaldaLinPAD.TileTypes.Grill, GaldaLinPAD.TileTypes.Grill_Base
                Return "Grill"
            Case GaldaLinPAD.TileTypes.Whiteboard
                Return "Whiteboard"
            Case GaldaLinPAD.TileTypes.Veneer
                Return "Veneer"
            Case GaldaLinPAD.TileTypes.Architectural_Glazed
                Return "Arch. Glazed"
            Case GaldaLinPAD.TileTypes.Architectural
                Return "Architectural"
            Case GaldaLinPAD.TileTypes.Architectural_Access_Door
                Return "Arch. Access Door"
            Case GaldaLinPAD.TileTypes.Acoustic_Square
                Return "Acoustic - Square"
            Case GaldaLinPAD.TileTypes.Acoustic_Base_Square
                Return "Acoustic Base - Sqr."
            Case GaldaLinPAD.TileTypes.Tackable_Square
                Return "Tackable - Square"
            Case GaldaLinPAD.TileTypes.Access_Cover
                Return "Access Cover"
            Case GaldaLinPAD.TileTypes.Communications
                Return "Communications"
            Case GaldaLinPAD.TileTypes.Power_Square
                Return "Power - Square"
            Case GaldaLinPAD.TileTypes.Communications_Square
                Return "Communications - Sqr."
            Case GaldaLinPAD.TileTypes.Glazed_Centered_Back, GaldaLinPAD.TileTypes.Glazed_Double_Back
                Return "Glazed Back"
            Case GaldaLinPAD.TileTypes.Pass_Through_Back
                Return "Open Back"
            Case GaldaLinPAD.TileTypes.Architectural_Glazed_Back
                Return "Arch. Glazed Back"
            Case GaldaLinPAD.TileTypes.Special
                Return "Special"
            Case GaldaLinPAD.TileTypes.Painted, GaldaLinPAD.TileTypes.Painted_Base
                Return "Painted"
            Case GaldaLinPAD.TileTypes.Laminate, GaldaLinPAD.TileTypes.Laminate_Base
                Return "Laminate"
            Case GaldaLinPAD.TileTypes.CableModule
                Return "CableModule"
            Case Else

        End Select

    End Function

    ''' <summary>
    ''' Turns a height enum into its displayed number. ConvertTileHeight_STR_TH reverses it for the
    ''' same sixteen values, and an unlisted value returns Nothing.
    ''' </summary>
    Public Function ConvertTileHeight_TH_STR(ByVal TileHeight As GaldaLinPAD.TileHeights) As String
        Select Case TileHeight
            Case GaldaLinPAD.TileHeights.TH_0
                Return "0"
            Case GaldaLinPAD.TileHeights.TH_8
                Return "8"
            Case GaldaLinPAD.TileHeights.TH_15
                Return "15"
            Case GaldaLinPAD.TileHeights.TH_16
                Return "16"
            Case GaldaLinPAD.TileHeights.TH_30
                Return "30"
            Case GaldaLinPAD.TileHeights.TH_38
                Return "38"
            Case GaldaLinPAD.TileHeights.TH_53
                Return "53"
            Case GaldaLinPAD.TileHeights.TH_66
                Return "66"
            Case GaldaLinPAD.TileHeights.TH_61
                Return "61"
            Case GaldaLinPAD.TileHeights.TH_76
                Return "76"
            Case GaldaLinPAD.TileHeights.TH_79
                Return "79"
            Case GaldaLinPAD.TileHeights.TH_94
                Return "94"
            Case GaldaLinPAD.TileHeights.TH_91
                Return "91"
            Case GaldaLinPAD.TileHeights.TH_107
                Return "107"
            Case GaldaLinPAD.TileHeights.TH_114
                Return "114"
            Case GaldaLinPAD.TileHeights.TH_130
                Return "130"
        End Select
    End Function

    ''' <summary>
    ''' Matching is an exact string compare, so "30" matches but " 30" or "30.0" do not. An
    ''' unmatched string falls through and returns the enum's zero value.
    ''' </summary>
    Public Function ConvertTileHeight_STR_TH(ByVal TileHeight As String) As GaldaLinPAD.TileHeights

        Select Case TileHeight
            Case "0"
                Return GaldaLinPAD.TileHeights.TH_0
            Case "8"
                Return GaldaLinPAD.TileHeights.TH_8
            Case "15"
                Return GaldaLinPAD.TileHeights.TH_15
            Case "16"
                Return GaldaLinPAD.TileHeights.TH_16
            Case "30"
                Return GaldaLinPAD.TileHeights.TH_30
            Case "38"
                Return GaldaLinPAD.TileHeights.TH_38
            Case "53"
                Return GaldaLinPAD.TileHeights.TH_53
            Case "66"
                Return GaldaLinPAD.TileHeights.TH_66
            Case "61"
                Return GaldaLinPAD.TileHeights.TH_61
            Case "76"
                Return GaldaLinPAD.TileHeights.TH_76
            Case "79"
                Return GaldaLinPAD.TileHeights.TH_79
            Case "94"
                Return GaldaLinPAD.TileHeights.TH_94
            Case "91"
                Return GaldaLinPAD.TileHeights.TH_91
            Case "107"
                Return GaldaLinPAD.TileHeights.TH_107
            Case "114"
                Return GaldaLinPAD.TileHeights.TH_114
            Case "130"
                Return GaldaLinPAD.TileHeights.TH_130
        End Select
    End Function

    ''' <summary>
    ''' Checks the number with Enum.IsDefined before casting, so an undefined number never becomes a
    ''' TileTypes value. Instead the user sees "n is not defined." and None_PT is returned.
    ''' </summary>
    Public Function ConvertTileType_Num_TT(ByVal TypeNumber As Integer) As GaldaLinPAD.TileTypes
        If System.Enum.IsDefined(GetType(GaldaLinPAD.TileTypes), TypeNumber) = False Then
            MsgBox(TypeNumber & " is not defined.", MsgBoxStyle.Information, "ProjectPanel for Selrilia Euro T/O/S")
            Return GaldaLinPAD.TileTypes.None_PT
        Else
            Return CType(TypeNumber, GaldaLinPAD.TileTypes)
        End If

    End Function

    ''' <summary>
    ''' Uses the same check-then-cast pattern for glazing styles, falling back to
    ''' TileGlazingStyles.None.
    ''' </summary>
    Public Function ConvertGlazedStyles_Num_TG(ByVal I As Integer) As GaldaLinPAD.TileGlazingStyles
        If System.Enum.IsDefined(GetType(GaldaLinPAD.TileGlazingStyles), I) = False Then
            MsgBox(I & " is not defined.")
            Return GaldaLinPAD.TileGlazingStyles.None
        Else
            Return CType(I, GaldaLinPAD.TileGlazingStyles)
        End If
    End Function

    ''' <summary>
    ''' Uses the same check-then-cast pattern for architectural styles, falling back to None.
    ''' </summary>
    Public Function ConvertArchitecturalStyles_Num_TA(ByVal I As Integer) As GaldaLinPAD.TileArchitecturalStyles
        If System.Enum.IsDefined(GetType(GaldaLinPAD.TileArchitecturalStyles), I) = False Then
            MsgBox(I & " is not defined.")
            Return GaldaLinPAD.TileArchitecturalStyles.None
        Else
            Return CType(I, GaldaLinPAD.TileArchitecturalStyles)
        End If
    End Function

    ''' <summary>
    ''' Uses the same check-then-cast pattern for patterns, falling back to TilePatterns.None.
    ''' </summary>
    Public Function ConvertPatterns_Num_TP(ByVal I As Integer) As GaldaLinPAD.TilePatterns
        If System.Enum.IsDefined(GetType(GaldaLinPAD.TilePatterns), I) = False Then
            MsgBox(I & " is not defined.")
            Return GaldaLinPAD.TilePatterns.None
        Else
            Return CType(I, GaldaLinPAD.TilePatterns)
        End If
    End Function

    ''' <summary>
    ''' Converts a height string into the two-digit code embedded in part numbers. The codes do not
    ''' follow height order: "8" and "16" both give "01", "79" gives "07" while "76" gives "08", and
    ''' "66" gives "65". "0" and any unlisted string return Nothing, which the &amp; concatenations
    ''' in FindPartNumber_Tile treat as an empty string.
    ''' </summary>
    Public Function ConvertElementHeight_Code(ByVal Theheight As String) As String
        Select Case Theheight
            Case "8"
                Return "01"
            Case "15"
                Return "02"
            Case "16"
                Return "01"
            Case "30"
                Return "03"
            Case "38"
                Return "04"
            Case "53"
                Return "05"
            Case "61"
                Return "06"
            Case "79"
                Return "07"
            Case "76"
                Return "08"
            Case "94"
                Return "09"
            Case "91"
                Return "10"
            Case "107"
                Return "11"
            Case "114"
                Return "12"
            Case "130"
                Return "13"
            Case "66"
                Return "65"
        End Select
    End Function

    ''' <summary>
    ''' Builds the part number for slot Index from its Type; the height is replaced by its code,
    ''' while the width string is appended unchanged. Example: an Acoustic tile with height "30" and
    ''' width "60" gives "MPAA" &amp; "03" &amp; "60" = "MPAA0360". Access door, power,
    ''' communications and access cover types use only the width. None_PT and unlisted types return
    ''' "".
    ''' </summary>
    Public Function FindPartNumber_Tile(ByVal Index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String
        Dim Thepart As String = ""

        ' Overwrites the parameter, so every branch below sees the two-digit code rather than the
        ' raw height.
        TheHeight = ConvertElementHeight_Code(TheHeight)

        Select Case cTile(Index).Type

            Case GaldaLinPAD.TileTypes.None_PT
                Return ""
            Case GaldaLinPAD.TileTypes.Acoustic
                Return "MPAA" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Acoustic_Base
                Return "MPAA" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Tackable
                Return "MPTA" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Access_Door
                Return "MAD" & TheWidth
            Case GaldaLinPAD.TileTypes.Power
                Return "MAPC" & TheWidth
            Case GaldaLinPAD.TileTypes.Split_Access_Door
                Return "MADH" & TheWidth
            Case GaldaLinPAD.TileTypes.Glazed_Centered
                Return "MPTG" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Glazed_Double
                Return "MPTED" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Pass_Through
                Return "MPTK" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Accessory
                Return "MPAE" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Grill
                Return "MPHF" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Grill_Base
                Return "MPHF" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Whiteboard
                Return "MPAW" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Veneer
                Return "MPVE" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Veneer_Base
                Return "MPVE" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Architectural_Glazed
                ' The three architectural types insert the style's member name (via ToString) and
                ' the pattern's numeric value between the prefix and the height code. For example,
                ' a pattern of value 2 with height "30" and width "60" yields prefix, style name,
                ' "2", "03", "60".
                Return "MPAG" & cTile(Index).GlazingStyles.ToString & CInt(cTile(Index).Patterns) & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Architectural
                Return "MPAM" & cTile(Index).ArchitecturalStyles.ToString & CInt(cTile(Index).Patterns) & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Architectural_Access_Door
                Return "MPAD" & cTile(Index).ArchitecturalStyles.ToString & CInt(cTile(Index).Patterns) & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Acoustic_Square
                Return "MPAAS" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Acoustic_Base_Square
                Return "MPAASB" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Tackable_Square
                Return "MPTAS" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Access_Cover
                Return "MADSC" & TheWidth
            Case GaldaLinPAD.TileTypes.Communications
                Return "MAPC" & TheWidth
            Case GaldaLinPAD.TileTypes.Communications_Square
                Return "MAPCS" & TheWidth
            Case GaldaLinPAD.TileTypes.Power_Square
                Return "MAPCS" & TheWidth
            Case GaldaLinPAD.TileTypes.Laminate
                Return "MPLE" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Laminate_Base
                Return "MPLE" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Painted
                Return "MPPE" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Painted_Base
                Return "MPPE" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.CableModule
                Return "MPEM" & TheHeight & TheWidth
            Case GaldaLinPAD.TileTypes.Special
                ' Special tiles take their prefix from the shared SpecialTileName instead of a
                ' fixed string.
                Return SpecialTileName & TheHeight & TheWidth
            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Returns True at the first placed slot among 0 to 14. If none is placed, the loop ends and
    ''' the function returns Boolean's default, False.
    ''' </summary>
    Public Function CheckIfTilesPlaced() As Boolean
        Dim I As Short
        For I = 0 To 14
            If cTile(I).Placed = True Then Return True
        Next I
    End Function

    ''' <summary>
    ''' Returns slot Index to its empty state: hidden, enabled, typeless, with styles, options,
    ''' counters and flags reset. Left, Top, PlacedLeft and PlacedTop go to 32000, and Level and
    ''' PlacedLevel go to -1. Setting Placed to False makes the slot selectable by
    ''' FindAvailableTileIndex again.
    ''' </summary>
    Public Sub ClearTile(ByVal Index As Integer)
        With cTile(Index)
            .Visible = False
            .BringToFront()
            .StackOnLevel = 0
            .Enabled = True
            .Type = GaldaLinPAD.TileTypes.None_PT
            .TileHeight = GaldaLinPAD.TileHeights.TH_15
            .Left = 32000
            .Top = 32000
            .Level = -1
            .PanelLocation = GaldaLinPAD.PanelLocations.Panel2sides
            .PartNumber = ""
            .Picture = Nothing
            .PlacedLeft = 32000
            .PlacedTop = 32000
            .PlacedLevel = -1
            .PlacedLocation = GaldaLinPAD.PanelLocations.Panel2sides
            .Place_Type = GaldaLinPAD.TileTypes.None_PT
            .Placeable = DragButtonLib.DragButton.PlacementConstants.None
            .Placed = False
            .ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.None
            .GlazingStyles = GaldaLinPAD.TileGlazingStyles.None
            .Patterns = GaldaLinPAD.TilePatterns.None
            .FinishStyle = GaldaLinPAD.TileFinishStyles.None
            .sifData = Nothing
            .TileON_Counter = 0
            .TileON_Level = Nothing
            .GTable_Counter = 0
            .TileOptions = ""
            .TileOptionDescriptions = ""
            .Complete = False
            .VeritcalPosition = 0
            .Imported = False
            .WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.None
        End With

        ' Clearing any slot also resets the module-wide Captured flag and sets typeChanged, so
        ' this shared state changes even when only one tile is cleared.
        Captured = False
        typeChanged = True

    End Sub


    ''' <summary>
    ''' Removes each placed back-side tile (the Back variants of pass-through, architectural glazed
    ''' and the two glazed types) that has no placed front-side tile on the same row.
    ''' </summary>
    Public Sub CheckForStrays()
        Dim TileFound As Boolean

        For I As Integer = 0 To 14
            If cTile(I).Type = GaldaLinPAD.TileTypes.Pass_Through_Back _
                Or cTile(I).Type = GaldaLinPAD.TileTypes.Architectural_Glazed_Back _
                Or cTile(I).Type = GaldaLinPAD.TileTypes.Glazed_Centered_Back _
                Or cTile(I).Type = GaldaLinPAD.TileTypes.Glazed_Double_Back Then

                If cTile(I).Placed = True Then

                    For ctr As Integer = 0 To 14
                        If ctr <> I And cTile(ctr).Placed = True Then
                            ' "Same row" means the Top values differ by less than 2. With a back
                            ' tile at Top 100, a tile at 99, 100 or 101 matches, but one at 98 or
                            ' 102 does not.
                            If cTile(ctr).Top > cTile(I).Top - 2 And cTile(ctr).Top < cTile(I).Top + 2 Then
                                ' Any of the four front types counts, whichever back type is being
                                ' checked; Exit For leaves only this inner search.
                                If cTile(ctr).Type = GaldaLinPAD.TileTypes.Pass_Through _
                                    Or cTile(ctr).Type = GaldaLinPAD.TileTypes.Architectural_Glazed _
                                    Or cTile(ctr).Type = GaldaLinPAD.TileTypes.Glazed_Centered _
                                    Or cTile(ctr).Type = GaldaLinPAD.TileTypes.Glazed_Double Then TileFound = True : Exit For
                            End If
                        End If
                    Next
                    ' If no front tile was found, the back tile is cleared. Otherwise TileFound is
                    ' reset so the next back tile starts its search from False.
                    If TileFound = False Then
                        ClearTile(I)
                    Else : TileFound = False
                    End If
                End If
            End If
        Next
    End Sub

End Module
