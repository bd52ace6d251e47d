' Restores a saved panel design from an INI-style .pty file into the form. Load_PTY reads each
' value with cPB.INI_Read by section and key, fills the cPanel slots, the cTile entries, the color
' table and the notes, and refreshes the on-screen controls as it goes. It clears the form and
' checks the path and the file's signature first. It then reads, in this order, the top trim, up
' to five stacked panels (slot 0 is the base and later slots are added onto it), up to fifteen
' placed tiles, ten colors and three notes. Option lists are stored as two-level grids: a group
' count, an item count per group, and keys built as prefix_group_item_suffix, read into arrays
' starting at index 1.
Imports PanelBuilderLib
Imports DragButtonLib
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "LOADING FILES"

    ''' <summary>
    ''' Returns True once the whole file has been read, or False on a bad path, a missing file, a
    ''' wrong signature or no free tile, after restoring the default cursor in each case. With On
    ''' Error Resume Next in effect, a failing read or conversion is skipped and loading goes on, so
    ''' True does not mean every value was read.
    ''' </summary>
    Private Function Load_PTY(ByVal FilePath As String) As Boolean
        'this subroutine is used to open an ProjectPanel file

        On Error Resume Next
        ' n is also the key prefix in the top-trim block. It is still 0 there, because it is only
        ' assigned later as a loop variable, so those keys read as "0_trON_Complete",
        ' "0_1_trON_G_Counter" and so on.
        Dim n As Short, j As Integer
        Dim i As Integer
        Dim m As System.Windows.Forms.MouseEventArgs = Nothing

        ' Every return path below sets the cursor back to Default before leaving.
        Me.Cursor = Cursors.WaitCursor
        ' The current design is cleared before the path is checked, so a load that fails
        ' validation still leaves the form emptied.
        Call ClearAll()

        If FilePath = "" Then
            MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation, "  No Load Path Specified")
            Me.Cursor = Cursors.Default
            Return False
        End If

        ' Dir returns an empty string when nothing matches the path, which is taken to mean the
        ' file is absent.
        If Dir(FilePath$) = "" Then
            MsgBox(FilePath & vbCr & "This file could not be located to load.", MsgBoxStyle.Exclamation, "  File Not Found")
            Me.Cursor = Cursors.Default
            Return False
        End If

        ' The file is accepted only if the Name key in the info section equals this exact fixed
        ' signature string.
        If cPB.INI_Read("PanelBuilder Info", "Name", FilePath) <> "ProjectPanel for Selrilia GARDAVAN European" Then
            MsgBox(FilePath & vbCr & "is not a valid file of ProjectPanel.", MsgBoxStyle.Exclamation, "  Invalid Save File")
            Me.Cursor = Cursors.Default
            Return False
        End If

        ' The type name is kept in strPanelTypeName because it is needed again at the end to
        ' highlight the type in lstTypesList.
        strPanelTypeName = cPB.INI_Read("PanelBuilder Info", "Panel Type", FilePath)
        cboTypes.Text = strPanelTypeName
        txtPanelTypeDescription.Text = cPB.INI_Read("PanelBuilder Info", "Panel Type Description", FilePath)

        lblBaseHeight.Text = cPB.INI_Read("Panels", "Base Height", FilePath)
        ' This label text is converted again after the panel loop to set cPanel(0).pHeightTotal.
        lblTotalHeight.Text = cPB.INI_Read("Panels", "Total Height", FilePath)
        lblAddOnHeight.Text = cPB.INI_Read("Panels", "Total Stack Height", FilePath)
        CatalogCode = cPB.INI_Read("Panels", "Catalogcode", FilePath)
        strsifTag2 = cPB.INI_Read("Panels", "strSifTag2", FilePath)

        ' Top-trim and raceway data live on cPanel(0) only, whatever panels are stacked above it.
        cPanel(0).RacewayCover = cPB.INI_Read("Panels", "RacewayCover", FilePath)

        'top trim options
        With cPanel(0)
            .TopTrim = cPB.INI_Read("Panels", "pTopTrim", FilePath)
            .TopTrimOptionComplete = cPB.INI_Read("Panels", n & "_trON_Complete", FilePath)
            .TopTrimON_Counter = ConvertStrToInt(cPB.INI_Read("Panels", n & "_trON_Counter", FilePath))
            .TopTrim_Gtable_Counter = ConvertStrToInt(cPB.INI_Read("Panels", n & "_trGtable_Counter", FilePath))

            ' ReDim to the count gives indices 0 to count; the loops start at 1, so slot 0 is left
            ' unused. For example, a group counter of 2 gives a level array of length 3, filled at
            ' 1 and 2.
            If .TopTrim_Gtable_Counter > 0 Then
                ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
                For i = 1 To .TopTrim_Gtable_Counter
                    .TopTrimON_Level(i) = ConvertStrToInt(cPB.INI_Read("Panels", n & "_" & i & "_trON_G_Counter", FilePath))
                Next i
            End If

            .TopTrimOption.PD = cPB.INI_Read("Panels", n & "_trPD", FilePath)
            .TopTrimOption.PL = cPB.INI_Read("Panels", n & "_trPL", FilePath)
            .TopTrimOption.WT = cPB.INI_Read("Panels", n & "_trWT", FilePath)
            .TopTrimOption.PZ = cPB.INI_Read("Panels", n & "_trPZ", FilePath)
            .TopTrimOption.IM = cPB.INI_Read("Panels", n & "_trIM", FilePath)
            .TopTrimOption.CG = cPB.INI_Read("Panels", n & "_trCG", FilePath)
            .TopTrimOption.VO = cPB.INI_Read("Panels", n & "_trVO", FilePath)

            ' The grid is sized by the group count and the overall option count, and each group's
            ' inner loop runs to its own level count. For example, with 2 groups, levels 3 and 1,
            ' and a counter of 3, the keys 0_1_1 to 0_1_3 and 0_2_1 are read.
            If .TopTrimON_Counter > 0 Then
                ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)

                For j = 1 To .TopTrim_Gtable_Counter
                    For i = 1 To .TopTrimON_Level(j)
                        .TopTrimOption.ONs(j, i) = cPB.INI_Read("Panels", n & "_" & j & "_" & i & "_trON", FilePath)
                        .TopTrimOption.ODs(j, i) = cPB.INI_Read("Panels", n & "_" & j & "_" & i & "_trOD", FilePath)
                        .TopTrimOption.OGs(j, i) = cPB.INI_Read("Panels", n & "_" & j & "_" & i & "_trOG", FilePath)
                        .TopTrimOption.OLs(j, i) = cPB.INI_Read("Panels", n & "_" & j & "_" & i & "_trOL", FilePath)

                        ' Codes and descriptions are appended to whatever these fields already
                        ' hold, each followed by a space. Codes A and B therefore add "A B ".
                        .TopTrimOptions = .TopTrimOptions & .TopTrimOption.ONs(j, i) & " "
                        .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & .TopTrimOption.ODs(j, i) & " "

                    Next
                Next

                ' The completion icon appears only when options were loaded; otherwise the picture
                ' is cleared.
                If .TopTrimOptionComplete Then
                    Me.picTopTrimOption.Image = My.Resources.Complete
                Else
                    Me.picTopTrimOption.Image = My.Resources.Incomplete
                End If
            Else
                Me.picTopTrimOption.Image = Nothing
            End If
        End With

        ' Panel slots 0 to 4 are loaded only when their Visible key is exactly "True". This loop
        ' must follow the top-trim block because it reuses n as its inner loop variable.
        For i = 0 To 4

            If cPB.INI_Read("Panels", i & "_Visible", FilePath) = "True" Then

                With cPanel(i)

                    ' The panel type is saved as a number and the height as a string, and each
                    ' goes through its own converter.
                    .Type = ConvertPanelType_STR_PT(ConvertStrToInt(cPB.INI_Read("Panels", i & "_pType", FilePath)))
                    .pHeight = ConvertPanelHeight_STR_PH(cPB.INI_Read("Panels", i & "_pHeightSTR", FilePath))

                    .FrameON_Counter = ConvertStrToInt(cPB.INI_Read("Panels", i & "_pONCounter", FilePath))
                    .GTable_Counter = ConvertStrToInt(cPB.INI_Read("Panels", i & "_pGtableCounter", FilePath))

                    If .GTable_Counter > 0 Then
                        ReDim .FrameON_Level(.GTable_Counter)
                        For j = 1 To .GTable_Counter
                            .FrameON_Level(j) = ConvertStrToInt(cPB.INI_Read("Panels", i & "_" & j & "_pONGtableCounter", FilePath))
                        Next j
                    End If

                    .Complete = ConvertStrToBool(cPB.INI_Read("Panels", i & "_pComplete", FilePath))

                    .sifData.PD = cPB.INI_Read("Panels", i & "_pPD", FilePath)
                    .sifData.PL = cPB.INI_Read("Panels", i & "_pPL", FilePath)
                    .sifData.WT = cPB.INI_Read("Panels", i & "_pWT", FilePath)
                    .sifData.PZ = cPB.INI_Read("Panels", i & "_pPZ", FilePath)
                    .sifData.IM = cPB.INI_Read("Panels", i & "_pIM", FilePath)
                    .sifData.CG = cPB.INI_Read("Panels", i & "_pCG", FilePath)
                    .sifData.VO = cPB.INI_Read("Panels", i & "_pVO", FilePath)

                    ' The option-grid layout is the same as for the top trim, with keys prefixed
                    ' by the slot number instead of 0.
                    If .FrameON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)

                        For j = 1 To .GTable_Counter
                            For n = 1 To .FrameON_Level(j)
                                .sifData.ONs(j, n) = cPB.INI_Read("Panels", i & "_" & j & "_" & n & "_pON", FilePath)
                                .sifData.ODs(j, n) = cPB.INI_Read("Panels", i & "_" & j & "_" & n & "_pOD", FilePath)

                                .FrameOptions = .FrameOptions & cPanel(i).sifData.ONs(j, n) & " "
                                .FrameOptionDescriptions = .FrameOptionDescriptions & cPanel(i).sifData.ODs(j, n) & " "

                                .sifData.OGs(j, n) = cPB.INI_Read("Panels", i & "_" & j & "_" & n & "_pOG", FilePath)
                                .sifData.OLs(j, n) = cPB.INI_Read("Panels", i & "_" & j & "_" & n & "_pOL", FilePath)
                            Next
                        Next

                        ' The complete or incomplete icon is chosen only when the panel has
                        ' options; a panel without options always shows Incomplete.
                        If .Complete Then
                            Me.outsidePic(i).Image = My.Resources.Complete
                        Else
                            Me.outsidePic(i).Image = My.Resources.Incomplete
                        End If
                    Else
                        Me.outsidePic(i).Image = My.Resources.Incomplete
                    End If
                End With

                ' The base panel picks the tab page matching its type. Any type other than these
                ' four checks TabG_7 instead.
                If i = 0 Then
                    If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                        Me.TabG_5.Checked = True
                        Me.Tab_Page5.SelectedTab = Me.tbPower
                    ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Then
                        Me.TabG_5.Checked = True
                        Me.Tab_Page5.SelectedTab = Me.tbModular
                    ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then
                        Me.TabG_5.Checked = True
                        Me.Tab_Page5.SelectedTab = Me.tbSuper
                    ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                        Me.TabG_5.Checked = True
                        Me.Tab_Page5.SelectedTab = Me.tbStandard
                    Else
                        Me.TabG_7.Checked = True
                    End If

                    SetBaseFrameInfo(cPanel(0).Type, False)
                    ' The base part number is looked up from type and height with the fixed suffix
                    ' "xx", then shown in list row 0.
                    cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")
                    SetListPanelPartnumber(0, cPanel(0).PartNumber)
                Else
                    ' Each visible upper slot is registered as an add-on of the base. The next
                    ' lines read cPanel(0).StackOnCount after this call and use it, not i, as the
                    ' slot for the frame image, heights and part-number row.
                    cPanel(0).AddOn_Add(cPanel(i).pHeight, cPanel(i).Type)
                    SetExFrameImage(cPanel(cPanel(0).StackOnCount).Type)
                    SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)

                    ' SetAddOnInfo gets 0 for a 15-height add-on and 1 for other add-on heights, 4
                    ' for cable lay-in, 5 for a 76-height over panel and 6 for other over panels.
                    ' Other types make no call.
                    If cPanel(i).Type = cGaldaLinPanel.PanelTypes.AddOn Then
                        If cPanel(i).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            SetAddOnInfo(0)
                        Else
                            SetAddOnInfo(1)
                        End If

                    ElseIf cPanel(i).Type = cGaldaLinPanel.PanelTypes.Cable_LayIn Then
                        SetAddOnInfo(4)
                    ElseIf cPanel(i).Type = cGaldaLinPanel.PanelTypes.Over_Panel Then
                        If cPanel(i).pHeight = cGaldaLinPanel.PanelHeights.PH_76 Then
                            SetAddOnInfo(5)
                        Else
                            SetAddOnInfo(6)
                        End If
                    End If

                    SetListPanelPartnumber(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).PartNumber)
                End If

            End If

        Next i

        SetPanelOptionLabel()
        ' The total height comes from the label text read earlier, not from summing the loaded
        ' panels.
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)

        Dim aTile As Short
        ' Saved tile numbers 0 to 14 are only file keys. Each placed tile is stored at whatever
        ' index FindAvailableTileIndex returns, so aTile can differ from i.
        For i = 0 To 14
            If cPB.INI_Read("Tiles", "Tile_" & i & "_tPlaced", FilePath) = "True" Then
                aTile = FindAvailableTileIndex()

                ' A result of 100 means no free tile. Loading stops here with False, and the
                ' panels and tiles already loaded stay on the form.
                If aTile = 100 Then
                    MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles To Place")
                    Me.Cursor = Cursors.Default
                    Return False
                Else
                    With cTile(aTile)
                        .Index = aTile
                        .Type = ConvertTileType_Num_TT(ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & i & "_tType", FilePath)))
                        ' Only the height string is trimmed before conversion; the other strings
                        ' are passed as read.
                        .TileHeight = ConvertTileHeight_STR_TH(Trim(cPB.INI_Read("Tiles", "Tile_" & i & "_tHeightSTR", FilePath)))
                        .PanelLocation = ConvertLocation_STR_PL(cPB.INI_Read("Tiles", "Tile_" & i & "_tLocationSTR", FilePath))
                        .Level = cPB.INI_Read("Tiles", "Tile_" & i & "_tLevel", FilePath)
                        .StackOnLevel = cPB.INI_Read("Tiles", "Tile_" & i & "_tStackOnLevel", FilePath)
                        ' Tile colors are saved as OLE color integers and turned back into Color
                        ' values here.
                        .ButtonColor = ColorTranslator.FromOle(ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & i & "_tColor", FilePath)))
                        .Placed = True

                        .GlazingStyles = ConvertGlazedStyles_Num_TG(ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & i & "_tGStyle", FilePath)))
                        .ArchitecturalStyles = ConvertArchitecturalStyles_Num_TA(ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & i & "_tAStyle", FilePath)))
                        .Patterns = ConvertPatterns_Num_TP(ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & i & "_tPattern", FilePath)))
                        .FinishStyle = cPB.INI_Read("Tiles", "Tile_" & i & "_tFStyle", FilePath)

                        .WhiteBoardOption = cPB.INI_Read("Tiles", "Tile_" & i & "_tWhiteBoardOptions", FilePath)

                        .sifData.PD = cPB.INI_Read("Tiles", "Tile_" & i & "_tPD", FilePath)
                        .sifData.PL = cPB.INI_Read("Tiles", "Tile_" & i & "_tPL", FilePath)
                        .sifData.WT = cPB.INI_Read("Tiles", "Tile_" & i & "_tWT", FilePath)
                        .sifData.PZ = cPB.INI_Read("Tiles", "Tile_" & i & "_tPZ", FilePath)
                        .sifData.IM = cPB.INI_Read("Tiles", "Tile_" & i & "_tIM", FilePath)
                        .sifData.CG = cPB.INI_Read("Tiles", "Tile_" & i & "_tCG", FilePath)
                        .sifData.VO = cPB.INI_Read("Tiles", "Tile_" & i & "_tVO", FilePath)

                        .TileON_Counter = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & i & "_tONCounter", FilePath))
                        .GTable_Counter = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & i & "_tGtableCounter", FilePath))

                        If .GTable_Counter > 0 Then
                            ReDim .TileON_Level(.GTable_Counter)

                            For j = 1 To .GTable_Counter
                                .TileON_Level(j) = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & i & "_" & j & "_tONGtableCounter", FilePath))
                            Next
                        End If

                        ' The tile option grid follows the same group and level layout as the
                        ' panel grids, with keys prefixed by "Tile_" and the saved tile number.
                        If .TileON_Counter > 0 Then
                            ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                            ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                            ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                            ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)
                            For j = 1 To .GTable_Counter
                                For n = 1 To .TileON_Level(j)
                                    .sifData.ONs(j, n) = cPB.INI_Read("Tiles", "Tile_" & i & "_" & j & "_" & n & "_tON", FilePath)
                                    .sifData.ODs(j, n) = cPB.INI_Read("Tiles", "Tile_" & i & "_" & j & "_" & n & "_tOD", FilePath)
                                    .sifData.OGs(j, n) = cPB.INI_Read("Tiles", "Tile_" & i & "_" & j & "_" & n & "_tOG", FilePath)
                                    .sifData.OLs(j, n) = cPB.INI_Read("Tiles", "Tile_" & i & "_" & j & "_" & n & "_tOL", FilePath)

                                    .TileOptions = .TileOptions & cTile(aTile).sifData.ONs(j, n) & " "
                                    .TileOptionDescriptions = .TileOptionDescriptions & cTile(aTile).sifData.ODs(j, n) & " "
                                Next
                            Next
                        End If

                        ' Completion is read only for tiles that are not one of the four back
                        ' types, so a back tile keeps the Complete value it already had.
                        If .Type <> GaldaLinPAD.TileTypes.Pass_Through_Back And .Type <> GaldaLinPAD.TileTypes.Architectural_Glazed_Back And .Type <> GaldaLinPAD.TileTypes.Glazed_Double_Back And .Type <> GaldaLinPAD.TileTypes.Glazed_Centered_Back Then
                            .Complete = ConvertStrToBool(cPB.INI_Read("Tiles", "Tile_" & i & "_tComplete", FilePath))
                        End If

                        ' The tile is positioned from its loaded PanelLocation before any back
                        ' piece is added.
                        Call SnapTileIntoPlace(aTile, .PanelLocation)

                        ' Pass-through and glazed front tiles also get an open back placed through
                        ' PlaceGlazeOpenBack.
                        If cTile(aTile).Type = GaldaLinPAD.TileTypes.Pass_Through Or cTile(aTile).Type = GaldaLinPAD.TileTypes.Architectural_Glazed Or cTile(aTile).Type = GaldaLinPAD.TileTypes.Glazed_Centered Or cTile(aTile).Type = GaldaLinPAD.TileTypes.Glazed_Double Then
                            Call PlaceGlazeOpenBack(aTile)
                        End If
                    End With
                End If
            End If

        Next i

        ' The color table is read from entries 1 to 10, and the notes that follow from entries 0
        ' to 2.
        For i = 1 To 10
            ColorColor(i) = ColorTranslator.FromOle(ConvertStrToInt(cPB.INI_Read("Color", "Color_" & i & "_Color", FilePath)))
            ColorText(i) = cPB.INI_Read("Color", "Color_" & i & "_Text", FilePath)
        Next

        For n = 0 To 2
            Text_Note(n) = cPB.INI_Read("Notes", "Notes_" & n, FilePath)
        Next

        ' These flags mark the design as loaded from a file and not yet changed, so later code can
        ' tell it apart from a new, unsaved type.
        newType = False ' used fot checking, if it's a new type and not loded from a file
        FileOpened = True ' so we know that we have a file open
        ' The list is searched for the loaded type name with the .pty extension so that the
        ' matching entry is selected.
        cPB.HightlightPanelTypeList(Me.lstTypesList, ".pty", strPanelTypeName) ' on the typelist box, select the loaded type
        typeChanged = False
        Me.Cursor = Cursors.Default


        Return True

    End Function

#End Region

End Class
