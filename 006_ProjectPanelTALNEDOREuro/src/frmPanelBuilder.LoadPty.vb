Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Save/Open Files"

#Region "Load File"

    ''' <summary>
    ''' Reads a saved design from an INI-style file through cPB.INI_Read and rebuilds the form from
    ''' it in a fixed order: header and top trim, panels 0 to 4, tiles 0 to 14, colours, notes, then
    ''' the state flags. It returns False, with the default cursor restored, on an empty path, a
    ''' missing file, a wrong product name or no free tile index. Because of On Error Resume Next, a
    ''' statement that fails on a bad value is skipped and loading carries on, so a damaged file can
    ''' still reach the final Return True.
    ''' </summary>
    Private Function Load_PTY(ByVal FilePath As String) As Boolean
        'Load pty file.

        On Error Resume Next

        Dim MyMouse As MouseEventArgs = Nothing
        ' i and j are reused as loop counters by the top-trim, panel and tile sections, so each
        ' section sets them again before using them.
        Dim i, j As Integer
        ' index is a tile slot during the tile loop and is later reused as the note counter.
        Dim index As Short
        Dim panel_num, tile_num, color_num As Short
        ' Holds the caller's ShowOptionWindow setting while it is switched off for the load; it is
        ' put back only when panel 0 is set up.
        Dim ShowWindow As Boolean = False

        ' Every exit path below resets the cursor, so an early Return must reset it too.
        Me.Cursor = Cursors.WaitCursor()

        If FilePath = "" Then
            MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation, "  No Load Path Specified")
            Me.Cursor = Cursors.Default()
            Return False
        End If

        'Check if file exists
        If Dir(FilePath) = "" Then
            ' Dir returns an empty string when nothing matches the path, which is taken here to
            ' mean the file is absent.
            MsgBox(FilePath & vbCr & "This file could not be located to load.", MsgBoxStyle.Exclamation, "  File Not Found")
            Me.Cursor = Cursors.Default()
            Return False
        End If

        'Make sure the file is a valid pty file.
        If cPB.INI_Read("PanelBuilder Info", "Name", FilePath, "") <> "ProjectPanel for Selrilia Transit" Then
            ' The file is accepted only if the Name key under "PanelBuilder Info" matches the
            ' product string exactly; any other file is rejected before anything on the form is
            ' touched.
            MsgBox(FilePath & vbCr & "The selected file is not a valid " & "ProjectPanel for Selrilia Transit" & ".", MsgBoxStyle.Exclamation, "  Invalid File")
            Me.Cursor = Cursors.Default()
            Return False
        End If

        ' Clearing happens only after all three checks pass, so a rejected file leaves the current
        ' design on screen.
        ClearAll()

        If ShowOptionWindow Then
            ShowWindow = ShowOptionWindow
            ShowOptionWindow = False
        End If

        ' Kept in strPanelTypeName because the end of the load uses it again to highlight the
        ' matching entry in lstTypesList.
        strPanelTypeName = cPB.INI_Read("PanelBuilder Info", "Panel Type", FilePath, "")
        cboTypes.Text = strPanelTypeName

        txtPanelTypeDescription.Text = cPB.INI_Read("PanelBuilder Info", "Panel Type Discription", FilePath, "")
        lblBaseHeight.Text = cPB.INI_Read("Panels", "Base Height", FilePath, "")
        ' Stays as text here; after all panels are read it is converted back into
        ' cPanel(0).pHeightTotal.
        lblTotalHeight.Text = cPB.INI_Read("Panels", "Total Height", FilePath, "")
        lblAddOnHeight.Text = cPB.INI_Read("Panels", "Total Stack Height", FilePath, "")

        'Read top trim.
        strsifTag2 = cPB.INI_Read("Panels", "strSifTag2", FilePath, "")
        ' The top trim tag is kept both in strsifTag2 and in the text box.
        txtTag2.Text = strsifTag2

        ' Top trim data belongs to the frame as a whole, so it is stored on cPanel(0) and its keys
        ' use the fixed prefix 0.
        With cPanel(0)
            .TopTrim = cPB.INI_Read("Panels", "pTopTrim", FilePath, "")
            .TopTrimOptionComplete = cPB.INI_Read("Panels", 0 & "_trON_Complete", FilePath, "")
            ' i has not been assigned yet and is still 0, so the key read is "0_0_trON_Counter".
            .TopTrimON_Counter = cPB.INI_Read("Panels", 0 & "_" & i & "_trON_Counter", FilePath, "")

            'Read G table counters
            .TopTrim_Gtable_Counter = ConvertStrToInt(cPB.INI_Read("Panels", 0 & "_trGtable_Counter", FilePath, ""))
            ' The level array is resized only for a positive count. ReDim without Preserve drops
            ' any earlier contents, and only slots 1 to the count are filled, so slot 0 is left
            ' unused.
            If .TopTrim_Gtable_Counter > 0 Then
                ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
                For i = 1 To .TopTrim_Gtable_Counter
                    .TopTrimON_Level(i) = ConvertStrToInt(cPB.INI_Read("Panels", 0 & "_" & i & "_trON_G_Counter", FilePath, ""))
                Next i
            End If


            ' Unlike the per-option keys below, these fields always use the "0_0_" prefix.
            .TopTrimOption.PD = cPB.INI_Read("Panels", 0 & "_" & 0 & "_trPD", FilePath, "")
            .TopTrimOption.PL = cPB.INI_Read("Panels", 0 & "_" & 0 & "_trPL", FilePath, "")
            .TopTrimOption.WT = cPB.INI_Read("Panels", 0 & "_" & 0 & "_trWT", FilePath, "")
            .TopTrimOption.PZ = cPB.INI_Read("Panels", 0 & "_" & 0 & "_trPZ", FilePath, "")
            .TopTrimOption.IM = cPB.INI_Read("Panels", 0 & "_" & 0 & "_trIM", FilePath, "")
            .TopTrimOption.CG = cPB.INI_Read("Panels", 0 & "_" & 0 & "_trCG", FilePath, "")
            .TopTrimOption.VO = cPB.INI_Read("Panels", 0 & "_" & 0 & "_trVO", FilePath, "")

            ' The option grids are built only when an ON count is present. With no options the
            ' trim is shown as incomplete whatever its Complete flag says.
            If .TopTrimON_Counter > 0 Then

                ' Bounds are (G table count, ON count) and the loops start at 1. An entry whose
                ' level exceeds the ON count would index past the second bound.
                .TopTrimOption.ONs = New String(.TopTrim_Gtable_Counter, .TopTrimON_Counter) {}
                .TopTrimOption.ODs = New String(.TopTrim_Gtable_Counter, .TopTrimON_Counter) {}
                .TopTrimOption.OGs = New String(.TopTrim_Gtable_Counter, .TopTrimON_Counter) {}
                .TopTrimOption.OLs = New String(.TopTrim_Gtable_Counter, .TopTrimON_Counter) {}

                For i = 1 To .TopTrim_Gtable_Counter
                    ' j runs to that G table's own level, so each row fills only as many columns
                    ' as it has options. For example, levels 2 and 1 fill (1,1), (1,2) and (2,1).
                    For j = 1 To .TopTrimON_Level(i)
                        .TopTrimOption.ONs(i, j) = cPB.INI_Read("Panels", 0 & "_" & i & "_" & j & "_trON", FilePath, "")
                        .TopTrimOption.ODs(i, j) = cPB.INI_Read("Panels", 0 & "_" & i & "_" & j & "_trOD", FilePath, "")
                        .TopTrimOption.OGs(i, j) = cPB.INI_Read("Panels", 0 & "_" & i & "_" & j & "_trOG", FilePath, "")
                        .TopTrimOption.OLs(i, j) = cPB.INI_Read("Panels", 0 & "_" & i & "_" & j & "_trOL", FilePath, "")
                    Next j

                Next i

                ' The Complete icon needs both options present and the stored flag true; every
                ' other case shows Incomplete.
                If .TopTrimOptionComplete Then
                    picTopTrimOption.Image = My.Resources.Complete
                Else
                    picTopTrimOption.Image = My.Resources.Incomplete
                End If
            Else
                picTopTrimOption.Image = My.Resources.Incomplete
            End If
        End With


        ' Slot 0 is the base frame and slots 1 to 4 are add-ons registered on it. Slots are
        ' visited in ascending order, so the base is always set up before its add-ons.
        For panel_num = 0 To 4
            'Check to see if there are any panels loaded on the frame.
            If cPB.INI_Read("Panels", panel_num & "_Visible", FilePath, "") = "True" Then
                ' Only panels whose _Visible value is exactly "True" are loaded; any other slot
                ' keeps whatever state ClearAll left it in.
                With cPanel(panel_num)
                    .Index = panel_num
                    .Type = ConvertPanelType_STR_PT(cPB.INI_Read("Panels", panel_num & "_pType", FilePath, ""))
                    .pHeight = ConvertPanelHeight_STR_PH(cPB.INI_Read("Panels", panel_num & "_pHeightSTR", FilePath, ""))
                    .FrameON_Counter = cPB.INI_Read("Panels", panel_num & "_pONCounter", FilePath, "")

                    'Read G table counters
                    .GTable_Counter = ConvertStrToInt(cPB.INI_Read("Panels", panel_num & "_pGtableCounter", FilePath, ""))
                    ' Same sizing rule as the top trim: positive counts only, and slots from 1 up.
                    If .GTable_Counter > 0 Then
                        ReDim .FrameON_Level(.GTable_Counter)
                        For i = 1 To .GTable_Counter
                            .FrameON_Level(i) = ConvertStrToInt(cPB.INI_Read("Panels", panel_num & "_" & i & "_pONGtableCounter", FilePath, ""))
                        Next i
                    End If

                    .Complete = cPB.INI_Read("Panels", panel_num & "_pComplete", FilePath, "")
                    .sifdata.PD = cPB.INI_Read("Panels", panel_num & "_pPD", FilePath, "")
                    .sifdata.PL = cPB.INI_Read("Panels", panel_num & "_pPL", FilePath, "")
                    .sifdata.WT = cPB.INI_Read("Panels", panel_num & "_pWT", FilePath, "")
                    .sifdata.PZ = cPB.INI_Read("Panels", panel_num & "_pPZ", FilePath, "")
                    .sifdata.IM = cPB.INI_Read("Panels", panel_num & "_pIM", FilePath, "")
                    .sifdata.CG = cPB.INI_Read("Panels", panel_num & "_pCG", FilePath, "")
                    .sifdata.VO = cPB.INI_Read("Panels", panel_num & "_pVO", FilePath, "")

                    If .FrameON_Counter > 0 Then
                        ' All four grids get the same bounds, so a (G table, option) pair
                        ' addresses matching name, description, group and level entries.
                        ReDim .sifdata.ONs(.GTable_Counter, .FrameON_Counter), .sifdata.ODs(.GTable_Counter, .FrameON_Counter), .sifdata.OGs(.GTable_Counter, .FrameON_Counter), .sifdata.OLs(.GTable_Counter, .FrameON_Counter)
                        For i = 1 To .GTable_Counter
                            For j = 1 To .FrameON_Level(i)
                                .sifdata.ONs(i, j) = cPB.INI_Read("Panels", panel_num & "_" & i & "_" & j & "_pON", FilePath, "")
                                .sifdata.ODs(i, j) = cPB.INI_Read("Panels", panel_num & "_" & i & "_" & j & "_pOD", FilePath, "")
                                ' Names and descriptions are appended with a trailing space.
                                ' Starting from empty, options "A" then "B" give "A B ".
                                .FrameOptions = .FrameOptions & cPanel(panel_num).sifdata.ONs(i, j) & " "
                                .FrameOptionDescriptions = .FrameOptionDescriptions & cPanel(panel_num).sifdata.ODs(i, j) & " "
                                .sifdata.OGs(i, j) = cPB.INI_Read("Panels", panel_num & "_" & i & "_" & j & "_pOG", FilePath, "")
                                .sifdata.OLs(i, j) = cPB.INI_Read("Panels", panel_num & "_" & i & "_" & j & "_pOL", FilePath, "")
                            Next j
                        Next i
                        If .Complete Then
                            outsidePic(panel_num).Image = My.Resources.Complete
                        Else
                            outsidePic(panel_num).Image = My.Resources.Incomplete
                        End If
                    Else
                        outsidePic(panel_num).Image = My.Resources.Incomplete
                    End If

                End With

                ' The base panel's type picks the UI group. Both modular types select tbModular
                ' and both super types select tbSuper. Every other type uses TabG_7 and is the
                ' only case that reads door swing and handle.
                If panel_num = 0 Then
                    If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel Or cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Then
                        TabG_5.Checked = True
                        Tab_Page5.SelectedTab = tbModular
                    ElseIf cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel Or cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
                        TabG_5.Checked = True
                        Tab_Page5.SelectedTab = tbSuper
                    Else
                        TabG_7.Checked = True
                        'Load door swing/handle.
                        cPanel(0).DoorSwingRight = cPB.INI_Read("Panels", "0_pDoorSwingRight", FilePath, "")
                        cPanel(0).DoorHandle = cPB.INI_Read("Panels", "0_pDoorHandle", FilePath, "")
                    End If

                    'Set base info
                    SetBaseFrameInfo(cPanel(0).Type, False)
                    ' Runs after SetBaseFrameInfo so the label reflects the base type that was
                    ' just applied.
                    SetPanelOptionLabel()
                    ' The part number is derived from the type and pHeightSTR rather than read
                    ' from the file, and is then listed in slot 0.
                    cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, cPanel(0).pHeightSTR, "xx")
                    SetListPanelPartnumber(0, cPanel(0).PartNumber)
                    ' Restores the option-window setting saved at the start.
                    ShowOptionWindow = ShowWindow
                Else
                    ' The add-on is registered on the base panel first; the image, heights and
                    ' info calls that follow then act on this add-on's type and height.
                    cPanel(0).AddOn_Add(cPanel(panel_num).pHeight, cPanel(panel_num).Type)
                    SetExFrameImage(cPanel(panel_num).Type)
                    SetPanelFrameHeights(panel_num, cPanel(panel_num).pHeight)
                    ' Maps type and height to an info index. AddOn gives 0 for PH_15, 1 for PH_38
                    ' and 2 for any other height. AddOn_LayIn gives 3. AddOn_TPM42 gives 4, 5 or 6
                    ' by the same height rule. Any other type makes no call.
                    If cPanel(panel_num).Type = cTALNEDORPanel.PanelTypes.AddOn Then
                        If cPanel(panel_num).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                            SetAddOnInfo(0)
                        ElseIf cPanel(panel_num).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                            SetAddOnInfo(1)
                        Else
                            SetAddOnInfo(2)
                        End If
                    ElseIf cPanel(panel_num).Type = cTALNEDORPanel.PanelTypes.AddOn_LayIn Then
                        SetAddOnInfo(3)
                    ElseIf cPanel(panel_num).Type = cTALNEDORPanel.PanelTypes.AddOn_TPM42 Then
                        If cPanel(panel_num).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                            SetAddOnInfo(4)
                        ElseIf cPanel(panel_num).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then
                            SetAddOnInfo(5)
                        Else
                            SetAddOnInfo(6)
                        End If
                    End If
                    ' The list slot and part number come from cPanel(0).StackOnCount, read after
                    ' AddOn_Add, not from panel_num.
                    SetListPanelPartnumber(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).PartNumber)
                End If

            End If
        Next panel_num
        'rebuild total height enum
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        'the gotta place the tiles...gotta corral them tiles
        For tile_num = 0 To 14
            ' File tile numbers 0 to 14 are only key names. Each placed tile gets whatever free
            ' slot the lookup returns, so the in-memory index can differ from tile_num.
            If cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tPlaced", FilePath, "") = "True" Then

                index = mTileInfo.FindAvailableTileIndex
                ' 100 is the value treated as "no free slot". Returning here leaves the panels and
                ' any earlier tiles already loaded.
                If index = 100 Then
                    MsgBox("Run out of index.", MsgBoxStyle.Critical, "ProjectPanel for Selrilia - Transit")
                    Cursor = Cursors.Default
                    Return False
                End If
                With cTile(index)
                    .Index = index
                    .Type = ConvertTileType_Num_TT(cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tType", FilePath, ""))
                    ' Whitespace is trimmed from the height text before conversion, unlike the
                    ' other tile strings.
                    .TileHeight = ConvertTileHeight_STR_TH(Trim(cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tHeightSTR", FilePath, "")))
                    .PanelLocation = ConvertLocation_STR_PL(cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tLocationSTR", FilePath, ""))
                    .Level = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tLevel", FilePath, "")
                    .StackOnLevel = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tStackOnLevel", FilePath, "")
                    ' Colours are stored as OLE colour integers and converted back with
                    ' ColorTranslator.FromOle.
                    .ButtonColor = ColorTranslator.FromOle(cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tColor", FilePath, ""))
                    .PartNumber = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tPartNumber", FilePath, "")
                    ' Placed is set directly rather than read, because only tiles marked placed
                    ' reach this point.
                    .Placed = True
                    .GlazingStyles = mTileInfo.ConvertGlazedStyles_Num_TG(cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tGStyle", FilePath, ""))
                    .ArchitecturalStyles = mTileInfo.ConvertArchitecturalStyles_Num_TA(cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tAStyle", FilePath, ""))
                    .Patterns = mTileInfo.ConvertPatterns_Num_TP(cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tPattern", FilePath, ""))
                    .AccessDoorStyle = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tADStyle", FilePath, "")
                    .PowerApplication = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tPApp", FilePath, "")
                    .FinishStyle = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tFinish", FilePath, "")
                    .VeritcalPosition = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tVerticalPosition", FilePath, "")
                    .PowerCutOut = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tPowerCutOut", FilePath, "")
                    .WhiteBoardOption = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tWhiteBoardOptions", FilePath, "")
                    .AccessDoorFinish = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tAccessDoorfinish", FilePath, "")
                    'Tile sif tag data
                    .sifData.PD = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tPD", FilePath, "")
                    .sifData.PL = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tPL", FilePath, "")
                    .sifData.WT = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tWT", FilePath, "")
                    .sifData.PZ = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tPZ", FilePath, "")
                    .sifData.IM = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tIM", FilePath, "")
                    .sifData.CG = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tCG", FilePath, "")
                    .sifData.VO = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tVO", FilePath, "")

                    .TileON_Counter = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tONCounter", FilePath, "")

                    'Read G table counters
                    .GTable_Counter = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tGtableCounter", FilePath, ""))
                    ' Same positive-count sizing rule as for panels and trim.
                    If .GTable_Counter > 0 Then
                        ReDim .TileON_Level(.GTable_Counter)
                        For i = 1 To .GTable_Counter
                            .TileON_Level(i) = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & tile_num & "_" & i & "_tONGtableCounter", FilePath, ""))
                        Next i
                    End If

                    If .TileON_Counter > 0 Then

                        ' Grid bounds use the G table count and ON count read just above, so both
                        ' must be read before this line.
                        ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter), .sifData.ODs(.GTable_Counter, .TileON_Counter), .sifData.OGs(.GTable_Counter, .TileON_Counter), .sifData.OLs(.GTable_Counter, .TileON_Counter)
                        For i = 1 To .GTable_Counter
                            For j = 1 To .TileON_Level(i)
                                .sifData.ONs(i, j) = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_" & i & "_" & j & "_tON", FilePath, "")
                                .sifData.ODs(i, j) = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_" & i & "_" & j & "_tOD", FilePath, "")
                                .sifData.OGs(i, j) = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_" & i & "_" & j & "_tOG", FilePath, "")
                                .sifData.OLs(i, j) = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_" & i & "_" & j & "_tOL", FilePath, "")
                                ' Builds the space-separated option summary the same way the
                                ' panels do.
                                .TileOptions = .TileOptions & .sifData.ONs(i, j) & " "
                                .TileOptionDescriptions = .TileOptionDescriptions & .sifData.ODs(i, j) & " "
                            Next j
                        Next i
                    End If

                    ' The three back tile types skip the stored Complete value and keep whatever
                    ' Complete they already had.
                    If .Type <> TSTPAD.TileTypes.Open_Back And .Type <> TSTPAD.TileTypes.Glazed_Back And .Type <> TSTPAD.TileTypes.Architectural_Glazed_Back Then
                        .Complete = cPB.INI_Read("Tiles", "Tile_" & tile_num & "_tComplete", FilePath, "")
                    End If
                    ' Snapping needs PanelLocation and the other fields, so it runs only after
                    ' they are all set.
                    SnapTileIntoPlace(index, .PanelLocation)
                    ' These are the three front types whose _Back counterparts are excluded above;
                    ' each one gets PlaceGlazeOpenBack after it is snapped.
                    If cTile(index).Type = TSTPAD.TileTypes.Glazed Or cTile(index).Type = TSTPAD.TileTypes.Open Or cTile(index).Type = TSTPAD.TileTypes.Architectural_Glazed Then
                        PlaceGlazeOpenBack(index)
                    End If

                End With
            End If

        Next tile_num

        ' Colour slots 1 to 10 are filled; slot 0 is not touched.
        For color_num = 1 To 10
            ColorColor(color_num) = ColorTranslator.FromOle(cPB.INI_Read("Color", "Color_" & color_num & "_Color", FilePath, ""))
            ColorText(color_num) = cPB.INI_Read("Color", "Color_" & color_num & "_Text", FilePath, "")
        Next color_num

        For index = 0 To 2
            ' Exactly three notes are read, keys Notes_0 to Notes_2.
            Text_Note(index) = cPB.INI_Read("Notes", "Notes_" & index, FilePath, "")
        Next index

        ' Marks the design as an opened file rather than a new type.
        newType = False
        FileOpened = True
        ' Called with False and 0 after every tile is placed.
        ShowTileProperties(False, 0)

        ' Highlights the entry matching the loaded type name among ".pty" entries in lstTypesList.
        cPB.HightlightPanelTypeList(lstTypesList, ".pty", strPanelTypeName)


        ' Cleared after all controls are filled, so the freshly loaded design starts with
        ' typeChanged unset.
        typeChanged = False

        Me.Cursor = Cursors.Default
        Return True

    End Function


#End Region

#End Region

End Class
