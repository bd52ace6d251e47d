''' <summary>
''' Helpers for the tile slots 0 to 14 of cTile: finding a free slot, resetting one, checking
''' whether any are placed, pairing glazed back tiles and opposite-side tiles, and building the
''' caption, tooltip and part-number text for a tile. All slot state sits on the tile objects
''' themselves, mainly Placed, Type, Top, Height and the Specials fields. ClearTile returns a slot
''' to the pool that FindAvailableTileIndex and the placed checks read. The Convert functions map
''' enum values, numbers and height strings to display text or code fragments, which
''' FindPartNumber_Tile and AssignTilePartnumber build on. Index searches that find nothing return
''' 100 rather than a valid slot.
''' </summary>
Module mTileInfo
    '########################################################################################################################
    Public boolDeletingErrorTile As Boolean
    Public IntcurrentTile As Short
   Public CursorLeft, CursorTop As Integer
    '********************************************************************
    Public Function FindAvailableTileIndex() As Short
        'this function checks the placed status of the tile array
        'and returns the first available slot
        On Error Resume Next
        Dim i As Short
        ' Scans slots in ascending order and returns the first one whose Placed flag is False, so
        ' the lowest free index is reused first; a slot cleared by ClearTile becomes available
        ' again here.
        For i = 0 To 14
            If Not mDeclare.cTile(i).Placed Then
                FindAvailableTileIndex = i
                Exit Function
            End If
        Next
        ' 100 is the "no free slot" result when all fifteen slots 0 to 14 are placed; callers must
        ' test for it before indexing cTile.
        FindAvailableTileIndex = 100
    End Function
    '********************************************************************
    Public Function ConvertTileType_TT_STR(ByVal tiletype As TormeNex.TileTypes) As String
        ' Maps a tile type to its short display label, used by AssignTilePartnumber for captions.
        ' Several types share a label, so the mapping cannot be reversed: all eight glazed Back
        ' types give "Glazed_Bk", and each FloorFlush_Corridor type gives the same text as its
        ' FloorFlush type. Any type not listed, such as None_PT, gives an empty string.
        Select Case tiletype
            Case TormeNex.TileTypes.Acoustic : ConvertTileType_TT_STR = "Acoustic"
            Case TormeNex.TileTypes.Acoustic_Corridor : ConvertTileType_TT_STR = "Acoustic-Corridor"
            Case TormeNex.TileTypes.Acoustic_FloorFlush : ConvertTileType_TT_STR = "Acoustic FloorFlush"
            Case TormeNex.TileTypes.Fabric : ConvertTileType_TT_STR = "Fabric"
            Case TormeNex.TileTypes.Fabric_Corridor : ConvertTileType_TT_STR = "Fabric-Corridor"
            Case TormeNex.TileTypes.Fabric_FloorFlush : ConvertTileType_TT_STR = "Fabric FloorFlush"
            Case TormeNex.TileTypes.Wood : ConvertTileType_TT_STR = "Wood"
            Case TormeNex.TileTypes.Wood_Corridor : ConvertTileType_TT_STR = "Wood-Corridor"
            Case TormeNex.TileTypes.BaseBoard : ConvertTileType_TT_STR = "Baseboard"
            Case TormeNex.TileTypes.Acoustic_PowerComm : ConvertTileType_TT_STR = "Acoustic Power"
            Case TormeNex.TileTypes.Fabric_PowerComm : ConvertTileType_TT_STR = "Fabric Power"
            Case TormeNex.TileTypes.Wood_PowerComm : ConvertTileType_TT_STR = "Wood Power"
            Case TormeNex.TileTypes.International_PowerComm : ConvertTileType_TT_STR = "International Power"
            Case TormeNex.TileTypes.Accessory : ConvertTileType_TT_STR = "Accessory"
            Case TormeNex.TileTypes.Whiteboard : ConvertTileType_TT_STR = "Whiteboard"
            Case TormeNex.TileTypes.Glazed : ConvertTileType_TT_STR = "Glazed"
            Case TormeNex.TileTypes.Glazed_Corridor : ConvertTileType_TT_STR = "Glazed-Corridor"
            ' The label text here differs in form from the corridor variant on the next line
            ' ("Glazed_Double" against "DblGlazed-Corridor"), so code that matches labels must use
            ' these exact strings.
            Case TormeNex.TileTypes.Double_Glazed : ConvertTileType_TT_STR = "Glazed_Double"
            Case TormeNex.TileTypes.Double_Glazed_Corridor : ConvertTileType_TT_STR = "DblGlazed-Corridor"

            Case TormeNex.TileTypes.Architectural_Glazed : ConvertTileType_TT_STR = "Arch. Glazed"
            Case TormeNex.TileTypes.Architectural_Glazed_Corridor : ConvertTileType_TT_STR = "Arch. Glazed-Corridor"
            Case TormeNex.TileTypes.Double_Architectural_Glazed : ConvertTileType_TT_STR = "Arch. Dbl Gazed"
            Case TormeNex.TileTypes.Double_Architectural_Glazed_Corridor : ConvertTileType_TT_STR = "Arch. Glazed-Corridor"
            Case TormeNex.TileTypes.Architectural : ConvertTileType_TT_STR = "Architectural"
            Case TormeNex.TileTypes.Architectural_Corridor : ConvertTileType_TT_STR = "Architectural-Corridor"
            Case TormeNex.TileTypes.Architectural_FloorFlush : ConvertTileType_TT_STR = "Architectural FloorFlush"

            ' The eight Back types below all collapse to one label, so a caption cannot tell which
            ' front glazed type a back tile belongs to.
            Case TormeNex.TileTypes.Glazed_Back : ConvertTileType_TT_STR = "Glazed_Bk"
            Case TormeNex.TileTypes.Glazed_Corridor_Back : ConvertTileType_TT_STR = "Glazed_Bk"
            Case TormeNex.TileTypes.Double_Glazed_Back : ConvertTileType_TT_STR = "Glazed_Bk"
            Case TormeNex.TileTypes.Double_Glaze_Corridor_Back : ConvertTileType_TT_STR = "Glazed_Bk"
            Case TormeNex.TileTypes.Architectural_Glazed_Back : ConvertTileType_TT_STR = "Glazed_Bk"
            Case TormeNex.TileTypes.Architectural_Glazed_Corridor_Back : ConvertTileType_TT_STR = "Glazed_Bk"
            Case TormeNex.TileTypes.Double_Architectural_Glazed_Back : ConvertTileType_TT_STR = "Glazed_Bk"
            Case TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back : ConvertTileType_TT_STR = "Glazed_Bk"

            Case TormeNex.TileTypes.Acoustic_FloorFlush_Corridor : ConvertTileType_TT_STR = "Acoustic FloorFlush"
            Case TormeNex.TileTypes.Fabric_FloorFlush_Corridor : ConvertTileType_TT_STR = "Fabric FloorFlush"
            Case TormeNex.TileTypes.Architectural_FloorFlush_Corridor : ConvertTileType_TT_STR = "Architectural FloorFlush"
            Case TormeNex.TileTypes.BaseBoard_Corridor : ConvertTileType_TT_STR = "Baseboard Corridor"
            Case TormeNex.TileTypes.Metal : ConvertTileType_TT_STR = "Metal"
            Case TormeNex.TileTypes.Metal_Corridor : ConvertTileType_TT_STR = "Metal Corridor"
            Case TormeNex.TileTypes.Metal_FloorFlush : ConvertTileType_TT_STR = "Metal FloorFlush"
            Case TormeNex.TileTypes.Metal_FloorFlush_Corridor : ConvertTileType_TT_STR = "Metal FloorFlush"
            Case TormeNex.TileTypes.Laminate_FloorFlush : ConvertTileType_TT_STR = "Laminate FloorFlush"
            Case TormeNex.TileTypes.Laminate_FloorFlush_Corridor : ConvertTileType_TT_STR = "Laminate FloorFlush"
            Case TormeNex.TileTypes.Wood_Power_FloorFlush : ConvertTileType_TT_STR = "Wood Power FloorFlush"
            Case Else : ConvertTileType_TT_STR = ""
        End Select
    End Function
    '*******************************************************************
    Public Function ConvertTileHeight_TH_STR(ByVal TileHeight As TormeNex.TileHeights) As String
        ' Turns a height enum into its number as text, for example TH_38 gives "38". There is no
        ' Case Else value, so an unlisted height returns Nothing. ConvertTileHeight_STR_TH accepts
        ' each of these sixteen strings, so the two functions round-trip.
        Select Case TileHeight
            Case TormeNex.TileHeights.TH_0 : ConvertTileHeight_TH_STR = "0"
            Case TormeNex.TileHeights.TH_15 : ConvertTileHeight_TH_STR = "15"
            Case TormeNex.TileHeights.TH_23 : ConvertTileHeight_TH_STR = "23"
            Case TormeNex.TileHeights.TH_30 : ConvertTileHeight_TH_STR = "30"
            Case TormeNex.TileHeights.TH_38 : ConvertTileHeight_TH_STR = "38"
            Case TormeNex.TileHeights.TH_45 : ConvertTileHeight_TH_STR = "45"
            Case TormeNex.TileHeights.TH_53 : ConvertTileHeight_TH_STR = "53"
            Case TormeNex.TileHeights.TH_61 : ConvertTileHeight_TH_STR = "61"
            Case TormeNex.TileHeights.TH_91 : ConvertTileHeight_TH_STR = "91"
            Case TormeNex.TileHeights.TH_76 : ConvertTileHeight_TH_STR = "76"
            Case TormeNex.TileHeights.TH_114 : ConvertTileHeight_TH_STR = "114"
            Case TormeNex.TileHeights.TH_40 : ConvertTileHeight_TH_STR = "40"
            Case TormeNex.TileHeights.TH_60 : ConvertTileHeight_TH_STR = "60"
            Case TormeNex.TileHeights.TH_80 : ConvertTileHeight_TH_STR = "80"
            Case TormeNex.TileHeights.TH_90 : ConvertTileHeight_TH_STR = "90"
            Case TormeNex.TileHeights.TH_120 : ConvertTileHeight_TH_STR = "120"
            Case Else
        End Select
    End Function
    '*******************************************************************
    Public Function ConvertTileHeight_STR_TH(ByVal TileHeight As String) As TormeNex.TileHeights
        ' Exact string match only: " 15" or "15.0" does not match. An unmatched string leaves the
        ' result at the enum's zero value rather than raising an error.
        Select Case TileHeight
            Case "0" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_0
            Case "15" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_15
            Case "23" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_23
            Case "30" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_30
            Case "38" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_38
            Case "45" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_45
            Case "53" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_53
            Case "61" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_61
            Case "91" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_91
            Case "76" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_76
            Case "114" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_114
            Case "40" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_40
            Case "60" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_60
            Case "80" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_80
            Case "90" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_90
            Case "120" : ConvertTileHeight_STR_TH = TormeNex.TileHeights.TH_120
        End Select
    End Function
    '*****************************************************************
    Public Function ConvertTileType_Num_TT(ByVal TypeNumber As Integer) As TormeNex.TileTypes
        ' Enum.IsDefined accepts only values that are declared members. An undefined number, for
        ' example 9999 when no member has that value, shows "9999 is not defined." and falls back
        ' to None_PT, so callers never receive an undeclared enum value.
        If Not System.Enum.IsDefined(GetType(TormeNex.TileTypes), TypeNumber) Then
            MsgBox(CStr(TypeNumber) & " is not defined.")
            ConvertTileType_Num_TT = TormeNex.TileTypes.None_PT
        Else
            ConvertTileType_Num_TT = CType(TypeNumber, TormeNex.TileTypes)
        End If
    End Function
    '*****************************************************************
    Public Function ConvertPatterns_Num_TP(ByVal I As Integer) As TormeNex.TilePatterns
        ' Same guard as ConvertTileType_Num_TT but for patterns; an undefined number shows a
        ' message and yields TilePatterns.None.
        If Not System.Enum.IsDefined(GetType(TormeNex.TilePatterns), I) Then
            MsgBox(CStr(I) & " is not defined.")
            ConvertPatterns_Num_TP = TormeNex.TilePatterns.None
        Else
            ConvertPatterns_Num_TP = CType(I, TormeNex.TilePatterns)
        End If
    End Function
    '*****************************************************************
    Public Function TileOptionDescriptionToolTip(ByVal index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String
        ' Each option string starts empty and is filled only when the tile's matching option has
        ' one of the listed values. The Type select then appends the option string that fits the
        ' type, or H_W for plain types.
        Dim Glazed, Power, International, Architectural, symetric As String
        Dim H_W As String

        ' The doubled quote embeds a literal double-quote character. Height "30" and width "24"
        ' give 30"h x 24"w.
        H_W = TheHeight & """h x " & TheWidth & """w"
        TileOptionDescriptionToolTip = ""

        Glazed = "" : Architectural = "" : Power = "" : International = ""
        With cTile(index)
            ' Power, International, Architectural and Glazed already end with H_W, so the Type
            ' cases that append them do not add H_W again. If the option matches none of the
            ' listed cases, the string stays empty and the description ends in a bare ", ".
            Select Case .InterationalPowerConfiguration
                Case TormeNex.InternationalPowerConfigurations.PowerCutOut_4_NoComm : International = "4 Power Cut-Out,No Communications, " & H_W
                Case TormeNex.InternationalPowerConfigurations.PowerCutOut_4_1Comm : International = "4 Power Cut-Out, 1 Communication Cut-Out, " & H_W
                ' This case joins H_W directly without a separating comma and space, unlike its
                ' neighbours.
                Case TormeNex.InternationalPowerConfigurations.Comm_1_CutOut : International = "1 Communication Cut-Out" & H_W
                Case TormeNex.InternationalPowerConfigurations.Power_2_CutOut : International = "2 Power Cut-Out, " & H_W
                Case TormeNex.InternationalPowerConfigurations.Times_2_PowerCutOut_2 : International = "2 Times 2 Power Cut-Outs, " & H_W
            End Select

            Select Case .PowerConfiguration
                Case TormeNex.PowerConfigurations.Comm : Power = "Communication Only, " & H_W
                Case TormeNex.PowerConfigurations.Power : Power = "Power Only, " & H_W
                Case TormeNex.PowerConfigurations.Power_Comm : Power = "Power and Communication Only, " & H_W
            End Select
            Select Case .Patterns
                Case TormeNex.TilePatterns.DotSolo : Architectural = "Dot Solo, " & H_W
                Case TormeNex.TilePatterns.LargeDot : Architectural = "Large Dot, " & H_W
                Case TormeNex.TilePatterns.LouverSolo : Architectural = "Louvered Solo, " & H_W
                Case TormeNex.TilePatterns.SquareSolo : Architectural = "Square Solo, " & H_W
                Case TormeNex.TilePatterns.Louvered : Architectural = "Louvered, " & H_W
            End Select
            Select Case .GlazingFinish
                Case TormeNex.GlazingFinishStyles.Clear : Glazed = "Clear, " & H_W
                Case TormeNex.GlazingFinishStyles.Frost : Glazed = "Frost, " & H_W
            End Select
            ' symetric is used only as a prefix for Architectural_Glazed and
            ' Double_Architectural_Glazed. Frame style W adds "Symmetric "; S or any other style
            ' adds nothing. The corridor glazed types hard-code "Symmetric" in their own text
            ' instead.
            symetric = ""
            Select Case .TileFrameStyle
                Case TormeNex.TileFrameStyles.S : symetric = ""
                Case TormeNex.TileFrameStyles.W : symetric = "Symmetric "
            End Select
            ' Any type not listed here, None_PT included, leaves the empty string set before the
            ' With block.
            Select Case .Type
                Case TormeNex.TileTypes.Acoustic : TileOptionDescriptionToolTip = "Acoustic Element, " & H_W
                Case TormeNex.TileTypes.Acoustic_Corridor : TileOptionDescriptionToolTip = "Acoustic Element, Corridor Width, " & H_W
                Case TormeNex.TileTypes.Acoustic_FloorFlush : TileOptionDescriptionToolTip = "Acoustic Element, Floor Flush, Standard Width, " & H_W
                Case TormeNex.TileTypes.Acoustic_FloorFlush_Corridor : TileOptionDescriptionToolTip = "Acoustic Element, Floor Flush, Corridor Width, " & H_W
                Case TormeNex.TileTypes.Fabric : TileOptionDescriptionToolTip = "Fabric Element, " & H_W
                Case TormeNex.TileTypes.Fabric_Corridor : TileOptionDescriptionToolTip = "Fabric Element, Corridor Width, " & H_W
                Case TormeNex.TileTypes.Fabric_FloorFlush : TileOptionDescriptionToolTip = "Fabric Element, Floor Flush, Standard Width, " & H_W
                Case TormeNex.TileTypes.Fabric_FloorFlush_Corridor : TileOptionDescriptionToolTip = "Fabric Element, Floor Flush, Corridor Width, " & H_W
                Case TormeNex.TileTypes.Wood : TileOptionDescriptionToolTip = "Wood Element, " & H_W
                Case TormeNex.TileTypes.Wood_Corridor : TileOptionDescriptionToolTip = "Wood Element, Corridor Width, " & H_W
                Case TormeNex.TileTypes.BaseBoard : TileOptionDescriptionToolTip = "Baseboard Element, " & H_W
                Case TormeNex.TileTypes.BaseBoard_Corridor : TileOptionDescriptionToolTip = "Baseboard Element, Corridor Width, " & H_W
                Case TormeNex.TileTypes.Acoustic_PowerComm : TileOptionDescriptionToolTip = "Acoustic Power/Comm Element, " & Power
                Case TormeNex.TileTypes.Fabric_PowerComm : TileOptionDescriptionToolTip = "Fabric Power/Comm Element, " & Power
                Case TormeNex.TileTypes.Wood_PowerComm : TileOptionDescriptionToolTip = "Wood Power/Comm Element, " & Power
                Case TormeNex.TileTypes.International_PowerComm : TileOptionDescriptionToolTip = "International Power/Comm Element, " & International
                Case TormeNex.TileTypes.Accessory : TileOptionDescriptionToolTip = "Accessory Element, " & H_W
                Case TormeNex.TileTypes.Whiteboard : TileOptionDescriptionToolTip = "Whiteboard Element, " & H_W
                Case TormeNex.TileTypes.Glazed : TileOptionDescriptionToolTip = "Glazed Element, " & Glazed
                Case TormeNex.TileTypes.Glazed_Corridor : TileOptionDescriptionToolTip = "Symmetric Glazed Element,  Corridor Width, " & Glazed
                Case TormeNex.TileTypes.Double_Glazed : TileOptionDescriptionToolTip = "Double Glazed Element, " & Glazed
                Case TormeNex.TileTypes.Double_Glazed_Corridor : TileOptionDescriptionToolTip = "Symmetric Double Glazed Element,Corridor Width, " & Glazed
                Case TormeNex.TileTypes.Double_Architectural_Glazed : TileOptionDescriptionToolTip = symetric & "Architectural Double Glazed Element, " & Architectural
                Case TormeNex.TileTypes.Architectural_Glazed : TileOptionDescriptionToolTip = symetric & "Architectural Glazed Element, " & Architectural
                Case TormeNex.TileTypes.Architectural_Glazed_Corridor : TileOptionDescriptionToolTip = "Symmetric Architectural Glazed Element,  Corridor Width, " & Architectural
                Case TormeNex.TileTypes.Double_Architectural_Glazed_Corridor : TileOptionDescriptionToolTip = "Symmetric Architectural Double Glazed Element,  Corridor Width, " & Architectural
                Case TormeNex.TileTypes.Architectural : TileOptionDescriptionToolTip = "Architectural Element, " & Architectural
                Case TormeNex.TileTypes.Architectural_Corridor : TileOptionDescriptionToolTip = "Architectural Element, Corridor Width, " & Architectural
                Case TormeNex.TileTypes.Architectural_FloorFlush : TileOptionDescriptionToolTip = "Architectural Element, Floor Flush, " & Architectural
                Case TormeNex.TileTypes.Architectural_FloorFlush_Corridor : TileOptionDescriptionToolTip = "Architectural Element, Floor Flush, Corridor Width, " & Architectural
                Case TormeNex.TileTypes.Metal : TileOptionDescriptionToolTip = "Metal Element, " & H_W
                Case TormeNex.TileTypes.Metal_Corridor : TileOptionDescriptionToolTip = "Metal Element, Corridor Width, " & H_W
                Case TormeNex.TileTypes.Metal_FloorFlush : TileOptionDescriptionToolTip = "Metal Element, floorflush, " & H_W
                Case TormeNex.TileTypes.Metal_FloorFlush_Corridor : TileOptionDescriptionToolTip = "Metal Element, floorflush Corridor Width, " & H_W
                Case TormeNex.TileTypes.Metal_PowerComm
                Case TormeNex.TileTypes.Laminate_FloorFlush : TileOptionDescriptionToolTip = "Laminate, Floor Flush, " & H_W
                Case TormeNex.TileTypes.Laminate_FloorFlush_Corridor : TileOptionDescriptionToolTip = "Laminate, Floor Flush Corridor Width, " & H_W
                Case TormeNex.TileTypes.Wood_Power_FloorFlush : TileOptionDescriptionToolTip = "Wood Power, Floor Flush, " & H_W
            End Select
        End With
    End Function
    '*************************************************************************
    Public Function ConvertTileLocation_Str(ByVal tl As TormeNex.PanelLocations) As String
        ' Only PanelInside yields "In"; every other location, Panel2sides included, reports "Out".
        If tl = TormeNex.PanelLocations.PanelInside Then
            ConvertTileLocation_Str = "In"
        Else
            ConvertTileLocation_Str = "Out"
        End If
    End Function
    '*************************************************************************
    Public Function ConvertTileHeight_Millimeters(ByVal TH As TormeNex.TileHeights) As String
        ' Returns fixed literal strings per height rather than computing them. TH_0 is not listed,
        ' so it falls to Case Else with "0", as does any unlisted value.
        Select Case TH
            Case TormeNex.TileHeights.TH_15 : ConvertTileHeight_Millimeters = "152.4"
            Case TormeNex.TileHeights.TH_23 : ConvertTileHeight_Millimeters = "228.6"
            Case TormeNex.TileHeights.TH_30 : ConvertTileHeight_Millimeters = "304.8"
            Case TormeNex.TileHeights.TH_38 : ConvertTileHeight_Millimeters = "381"
            Case TormeNex.TileHeights.TH_53 : ConvertTileHeight_Millimeters = "533.4"
            Case TormeNex.TileHeights.TH_61 : ConvertTileHeight_Millimeters = "609.6"
            Case TormeNex.TileHeights.TH_76 : ConvertTileHeight_Millimeters = "762"
            Case TormeNex.TileHeights.TH_91 : ConvertTileHeight_Millimeters = "914.4"
            Case TormeNex.TileHeights.TH_114 : ConvertTileHeight_Millimeters = "1143"
            Case TormeNex.TileHeights.TH_40 : ConvertTileHeight_Millimeters = "508"
            Case TormeNex.TileHeights.TH_45 : ConvertTileHeight_Millimeters = "457.2"
            Case TormeNex.TileHeights.TH_60 : ConvertTileHeight_Millimeters = "1524"
            Case TormeNex.TileHeights.TH_80 : ConvertTileHeight_Millimeters = "2032"
            Case TormeNex.TileHeights.TH_90 : ConvertTileHeight_Millimeters = "2286"
            Case TormeNex.TileHeights.TH_120 : ConvertTileHeight_Millimeters = "3048"
            Case Else : ConvertTileHeight_Millimeters = "0"
        End Select
    End Function
    '*************************************************************************
    Public Function ConvertWidth_Code(ByVal W As String) As String
        Dim S As String
        ' The width is trimmed, then cut to at most two characters. Trace: "120" has length 3 and
        ' gives "12"; "48" has length 2 and goes to the Else branch, giving "0" & "4" = "04"; "6"
        ' gives "06". An empty or all-space string reaches Substring(0, 1) on an empty string and
        ' throws ArgumentOutOfRangeException. A Nothing argument fails at Trim.
        S = W.Trim
        If S.Length > 2 Then
            ConvertWidth_Code = S.Substring(0, 2)
        Else
            ConvertWidth_Code = "0" & S.Substring(0, 1)
        End If
    End Function
    '******************************************************************
    Public Function ConvertHeight_Code(ByVal Theheight As String) As String
        ' Maps a height string to a three-digit code used inside part numbers. Several inputs
        ' share a code ("38" and "40" both give "040", "61" and "60" both give "060"). An
        ' unmatched string falls through Case Else and returns Nothing.
        Select Case Theheight
            Case "15" : Return "020"
            Case "23" : Return "025"
            Case "30" : Return "030"
            Case "38" : Return "040"
            Case "45" : Return "045"
            Case "53" : Return "050"
            Case "61" : Return "060"
            Case "76" : Return "080"
            Case "91" : Return "090"
            Case "106" : Return "110"
            Case "114" : Return "120"
            Case "130" : Return "130"
            Case "167" : Return "170"
            Case "152" : Return "150"

            Case "40" : Return "040"
            Case "60" : Return "060"
            Case "80" : Return "080"
            Case "90" : Return "090"
            Case "120" : Return "120"
            Case "206" : Return "210"
            Case Else
        End Select
    End Function
    '******************************************************************
    Public Function FindPartNumber_Tile(ByVal Index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String
        ' The part number is prefix & optional option value & height code & width, where TheWidth
        ' is used exactly as passed. Trace: an Acoustic tile with height "15" and width "04" gives
        ' "MKES" & "020" & "04" = "MKES02004". If the height has no code, ConvertHeight_Code
        ' returns Nothing, which & treats as empty, so the part number silently lacks the height
        ' segment.
        Dim X As String = ""
        TheHeight = ConvertHeight_Code(TheHeight)
        With cTile(Index)
            Select Case .Type
                Case TormeNex.TileTypes.Acoustic : Return "MKES" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Acoustic_Corridor : Return "MKESC" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Acoustic_FloorFlush : Return "MKESFS" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Acoustic_FloorFlush_Corridor : Return "MKESFC" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Fabric : Return "MKEN" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Fabric_Corridor : Return "MKENC" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Fabric_FloorFlush : Return "MKENFS" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Fabric_FloorFlush_Corridor : Return "MKENFC" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Wood : Return "MKEWD" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Wood_Corridor : Return "MKEWDC" & TheHeight & TheWidth
                ' Baseboards also depend on FinishStyle. A style other than F, M or W matches no
                ' inner case, so control leaves both Selects and reaches Return "".
                Case TormeNex.TileTypes.BaseBoard
                    Select Case .FinishStyle
                        Case TormeNex.TileFinishStyles.F : Return "MKEBFS" & TheHeight & TheWidth
                        Case TormeNex.TileFinishStyles.M : Return "MKEBMS" & TheHeight & TheWidth
                        Case TormeNex.TileFinishStyles.W : Return "MKEBWS" & TheHeight & TheWidth
                    End Select
                Case TormeNex.TileTypes.BaseBoard_Corridor
                    Select Case .FinishStyle
                        Case TormeNex.TileFinishStyles.F : Return "MKEBFC" & TheHeight & TheWidth
                        Case TormeNex.TileFinishStyles.M : Return "MKEBMC" & TheHeight & TheWidth
                        Case TormeNex.TileFinishStyles.W : Return "MKEBWC" & TheHeight & TheWidth
                    End Select
                ' CStr on an enum gives its underlying number, not its name, so the power
                ' configuration appears as digits in the part number. By contrast, .ToString on
                ' TileFrameStyle and WhiteBoardOption below inserts the member name.
                Case TormeNex.TileTypes.Acoustic_PowerComm : Return "MKEC" & CStr(.PowerConfiguration) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Fabric_PowerComm : Return "MKEE" & CStr(.PowerConfiguration) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Wood_PowerComm : Return "MIKEED" & TheHeight & TheWidth
                Case TormeNex.TileTypes.International_PowerComm : Return "MVKEC" & CStr(.InterationalPowerConfiguration) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Accessory : Return "MKEL" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Whiteboard : Return "MKEW" & .WhiteBoardOption.ToString & TheHeight & TheWidth
                ' Glazed and double glazed parts carry frame style name then glazing finish
                ' number. The corridor variants omit the frame style and use fixed letters in the
                ' prefix instead.
                Case TormeNex.TileTypes.Glazed : Return "MKET" & .TileFrameStyle.ToString & CStr(.GlazingFinish) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Glazed_Corridor : Return "MKETCW" & CStr(.GlazingFinish) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Double_Glazed : Return "MKETD" & .TileFrameStyle.ToString & CStr(.GlazingFinish) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Double_Glazed_Corridor : Return "MKETDCW" & CStr(.GlazingFinish) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Architectural_Glazed : Return "MKEG" & .TileFrameStyle.ToString & CStr(.Patterns) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Architectural_Glazed_Corridor : Return "MKEGCW" & CStr(.Patterns) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Double_Architectural_Glazed : Return "MKEGD" & .TileFrameStyle.ToString & CStr(.Patterns) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Double_Architectural_Glazed_Corridor : Return "MKEGDCW" & CStr(.Patterns) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Architectural : Return "MKER" & CStr(.Patterns) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Architectural_Corridor : Return "MKERC" & CStr(.Patterns) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Architectural_FloorFlush : Return "MKERFS" & CStr(.Patterns) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Architectural_FloorFlush_Corridor : Return "MKERFC" & CStr(.Patterns) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Metal : Return "MKEM" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Metal_Corridor : Return "MKEMC" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Metal_FloorFlush : Return "MKEMFS" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Metal_FloorFlush_Corridor : Return "MKEMFC" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Metal_PowerComm : Return "MKEMD" & CStr(.PowerConfiguration) & TheHeight & TheWidth
                Case TormeNex.TileTypes.Laminate_FloorFlush : Return "MKEAFS" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Laminate_FloorFlush_Corridor : Return "MKEAFC" & TheHeight & TheWidth
                Case TormeNex.TileTypes.Wood_Power_FloorFlush : Return "MIKDF" & TheHeight & TheWidth

            End Select
        End With
        ' Reached for types with no case, such as None_PT or any Back type, and for baseboards
        ' with an unmatched finish; the empty string tells callers no part number exists.
        Return ""
    End Function
    '****************************************************************************
    Public Function CheckIfTilesPlaced() As Boolean
        'cycle through tile array and check all tiles for placed
        'if any tile is placed then return True

        Dim ti As Short
        ' Returns True on the first placed slot. If none of slots 0 to 14 is placed, the loop ends
        ' and the function returns the Boolean default, False.
        For ti = 0 To 14
            If cTile(ti).Placed Then
                Return True
            End If
        Next
    End Function
    '****************************************************************************
    Public Sub ClearTile(ByVal Index As Integer)
        ' Resets every property of the slot to its empty state so FindAvailableTileIndex can hand
        ' it out again. Placed becomes False, Type and Place_Type become None_PT, levels become
        ' -1, and positions are set to 32000.
        With cTile(Index)
            .Visible = False
            .ForeColor = Color.Black
            ' "xx" is the marker meaning "no special": AssignTilePartnumber shows the customer
            ' request as caption only when sWidth differs from "xx", so this reset must keep that
            ' exact value.
            .Specials.sWidth = "xx"
            .Specials.sCustomerRequest = ""
            .Specials.sPartDescription = ""
            .Specials.sSIFNote = ""
            .Specials.sReportNote = ""
            .Specials.sListPrice = ""
            .Specials.special = False
            ' BringToFront runs before the other fields are reset, while Visible has just been set
            ' False.
            .BringToFront()

            .StackOnLevel = 0
            .Enabled = True
            .Type = TormeNex.TileTypes.None_PT : .TileHeight = TormeNex.TileHeights.TH_15 : .Left = 32000 : .Top = 32000 : .Level = -1 : .PanelLocation = TormeNex.PanelLocations.Panel2sides
            .PartNumber = "" : .Picture = Nothing : .PlacedLeft = 32000 : .PlacedTop = 32000
            .PlacedLevel = -1 : .PlacedLocation = TormeNex.PanelLocations.Panel2sides
            .Place_Type = TormeNex.TileTypes.None_PT : .Placeable = 0 : .Placed = False : .Patterns = TormeNex.TilePatterns.None : .FinishStyle = TormeNex.TileFinishStyles.None : .TileFrameStyle = TormeNex.TileFrameStyles.N
            .PowerConfiguration = TormeNex.PowerConfigurations.Power : .InterationalPowerConfiguration = TormeNex.InternationalPowerConfigurations.None
            .TileON_Level = Nothing
            .GTable_Counter = 0
            .sifData = Nothing
            .TileON_Counter = 0
            .TileOptions = ""
            .TileOptionDescriptions = ""
            .GlazingFinish = TormeNex.GlazingFinishStyles.None
            .Complete = False
            .VeritcalPosition = 0
            .WhiteBoardOption = TormeNex.WhiteBoardOptions.None
        End With
        ' Sets the shared typeChanged flag after every clear.
        typeChanged = True
    End Sub
    '********************************************************************************
    Public Sub CheckForStrays()
        Dim cc As Integer
        Dim strayfound As Boolean
        ' Removes glazed back tiles that have no front partner. A placed tile of one of the eight
        ' Back types is kept only if another placed tile has a Top within one unit of it, strictly
        ' between Top-2 and Top+2, and is one of the eight front glazed types. Any front glazed
        ' type qualifies; the pairing is not matched type to type. Example: a back tile at Top 100
        ' is kept by a Glazed tile at Top 101 but cleared if the nearest one sits at Top 102.
        For cc = 0 To 14
            With cTile(cc)
                If .Type = TormeNex.TileTypes.Glazed_Back Or .Type = TormeNex.TileTypes.Glazed_Corridor_Back Or _
                    .Type = TormeNex.TileTypes.Double_Glazed_Back Or .Type = TormeNex.TileTypes.Double_Glaze_Corridor_Back Or _
                    .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back Or .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Back Or _
                    .Type = TormeNex.TileTypes.Architectural_Glazed_Corridor_Back Or .Type = TormeNex.TileTypes.Architectural_Glazed_Back Then
                    If .Placed Then
                        Dim n As Integer

                        For n = 0 To 14
                            If n <> cc And cTile(n).Placed Then
                                If cTile(n).Top > .Top - 2 And _
                                    cTile(n).Top < .Top + 2 Then
                                    If cTile(n).Type = TormeNex.TileTypes.Glazed Or cTile(n).Type = TormeNex.TileTypes.Glazed_Corridor Or _
                                        cTile(n).Type = TormeNex.TileTypes.Double_Architectural_Glazed Or cTile(n).Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or _
                                        cTile(n).Type = TormeNex.TileTypes.Double_Glazed_Corridor Or cTile(n).Type = TormeNex.TileTypes.Double_Glazed Or _
                                        cTile(n).Type = TormeNex.TileTypes.Architectural_Glazed Or cTile(n).Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Then
                                        strayfound = True
                                        ' Exit For leaves only the inner search over n; the outer
                                        ' loop over cc continues with the next tile.
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                        If strayfound = False Then
                            ClearTile(cc)
                        Else
                            ' strayfound is declared outside the outer loop, so it must be reset
                            ' here; otherwise a match found for one back tile would wrongly keep
                            ' the next back tile checked.
                            strayfound = False
                        End If
                    End If
                End If
            End With
        Next
    End Sub
    '*********************************************************
    Public Function TilePlaced() As Boolean
        Dim ti As Integer
        ' Same test as CheckIfTilesPlaced: True on the first placed slot, otherwise the default
        ' False.
        For ti = 0 To 14
            If cTile(ti).Placed Then
                TilePlaced = True
                Exit Function
            End If
        Next
    End Function


    '*****************************************************************
    Public Function FindTile_OppositeSide_Index(ByVal Index As Integer) As Integer
        Dim i As Integer
        ' Returns the lowest placed slot, other than Index, whose vertical span overlaps Index's
        ' span by more than a small margin. Only Top and Height are compared; side, level and type
        ' are not checked, and Index itself need not be placed. Returns 100 when there is no
        ' match.
        For i = 0 To 14
            If i <> Index AndAlso cTile(i).Placed = True Then
                Dim t1, t2, b1, b2 As Integer
                t1 = cTile(Index).Top
                b1 = cTile(Index).Top + cTile(Index).Height
                t2 = cTile(i).Top
                b2 = cTile(i).Top + cTile(i).Height()
                ' Three overlap cases, with t1/b1 the top/bottom of Index and t2/b2 of the
                ' candidate. First: Index starts at least 3 above the candidate's bottom and
                ' reaches at or past that bottom. Second: Index lies wholly inside the candidate.
                ' Third: Index's bottom is at least 3 below the candidate's top and no lower than
                ' its bottom. Trace: Index top 50, height 40 (b1 90), candidate top 0, height 60
                ' (b2 60): 50 <= 57 and 90 >= 60, so it matches. With candidate height 52 (b2 52),
                ' 50 <= 49 fails and neither other case holds, so a 2-unit overlap is ignored.
                If t1 <= b2 - 3 And b1 >= b2 Then
                    Return i
                ElseIf t1 >= t2 And b1 <= b2 Then
                    Return i
                ElseIf b1 >= t2 + 3 And b1 <= b2 Then
                    Return i
                End If
            End If
        Next
        Return 100
        'this function looks for a tile on the opposite side, if there is none , so be it.
    End Function
    '****************************************************************************************************
    '****************************************************************************************************
    Public Sub AssignTilePartnumber(ByVal I As Integer)
        Dim tT As TormeNex

        ' Works on the tile object taken from cTile(I); only placed tiles get a new caption and a
        ' Refresh.
        tT = cTile(I)
        With tT
            If .Placed Then
                ' When the global boolViewPartNumber is on, a special tile (sWidth not the "xx"
                ' reset marker) shows its customer request and any other tile shows its stored
                ' PartNumber. When it is off, the caption is the type label from
                ' ConvertTileType_TT_STR, which is empty for unlisted types.
                If boolViewPartNumber Then
                    If .Specials.sWidth <> "xx" Then .Caption = .Specials.sCustomerRequest Else .Caption = .PartNumber
                Else : .Caption = ConvertTileType_TT_STR(.Type)

                End If
                ' Refresh redraws the tile so the new caption appears at once.
                .Refresh()
            End If
        End With
    End Sub
    '*********************************************************************************************
End Module
