' Loads a saved panel type from an INI-style file into the panel builder form and the shared
' panel, tile, color and note state. Load_PTY clears the current design, checks the file's
' identity entry, then reads in order the base panel and its top trim, up to four stacked add-on
' panels, up to fifteen placed tiles, ten colors and three notes. Each section is rebuilt by
' feeding the read values into the form's own setup helpers (SetBaseFrameInfo, AddOn_Add,
' SnapTileIntoPlace and others), so panel 0 must be set up before any add-on and each tile is
' placed only after its fields are filled. Success clears the new and changed flags and marks the
' file as opened.
Imports System.IO

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region "Override System Methods"
#Region "Print"

#End Region
#End Region

#Region "Module Functions"

    ''' <summary>
    ''' Returns True only when the end of the main path is reached. Every early exit returns False
    ''' after restoring the cursor, and since ClearAll runs first, a rejected or half-read file
    ''' leaves the design cleared or partly loaded rather than as it was.
    ''' </summary>
    Private Function Load_PTY(ByVal FilePath As String) As Boolean


        ' Any run-time error from here on ends the load. A failed CBool or CType on a missing
        ' key resets the cursor, and the load returns False.
        On Error GoTo LoadError
        Dim I As Short, J As Integer

        Dim K As Integer
        ' The wait cursor stays until one of the exits resets it; each Return False below resets
        ' it first.
        Me.Cursor = Cursors.WaitCursor

        'Inititialze global Variables
        ClearAll()

        ' An empty path or one that Dir cannot find ends the load with a message before any file
        ' read.
        If FilePath = "" Then MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation, "  No Load Path Specified") : Me.Cursor = Cursors.Default : Return False
        If Dir(FilePath, FileAttribute.Normal) = "" Then MsgBox(FilePath & vbCr & "This file could not be located to load.", MsgBoxStyle.Exclamation, "  File Not Found") : Me.Cursor = Cursors.Default : Return False

        'check file to load if its a compatible file
        If mComm.INI_Read("PanelBuilder Info", "Name", FilePath, "") <> _
        "ProjectPanel for Selrilia GARDAVAN European" Then _
        MsgBox(FilePath & vbCr & "is not a valid file of ProjectPanel.", MsgBoxStyle.Exclamation, "  Invalid Save File") : Me.Cursor = Cursors.Default : Return False

        'start loading the file
        mDeclare.strPanelTypeName = mComm.INI_Read("PanelBuilder Info", "Panel Type", FilePath, "")
        ' The combo box shows the same type name that is stored in strPanelTypeName and later used
        ' to highlight the type list.
        cboTypes.Text = mDeclare.strPanelTypeName
        Me.txtPanelTypeDescription.Text = mComm.INI_Read("PanelBuilder Info", "Panel Type Description", FilePath, "")

        'Load Panel info from file to dialog
        Me.lblBaseHeight.Text = mComm.INI_Read("Panels", "Base Height", FilePath, "")
        ' The total height label is read back at the end of the panel section to set pHeightTotal,
        ' so its text must be in the form ConvertPanelHeight_STR_PH accepts.
        Me.lblTotalHeight.Text = mComm.INI_Read("Panels", "Total Height", FilePath, "")
        Me.lblAddOnHeight.Text = mComm.INI_Read("Panels", "Total Stack Height", FilePath, "")
        mDeclare.CatalogCode = mComm.INI_Read("Panels", "Catalogcode", FilePath, "")
        strsifTag2 = mComm.INI_Read("Panels", "strSifTag2", FilePath, "")
        ' RacewayCover and the top trim are kept on panel 0 only; their keys use a literal 0
        ' prefix, for example "0_trON_Counter".
        mDeclare.cPanel(0).RacewayCover = CBool(mComm.INI_Read("Panels", "RacewayCover", FilePath, ""))
        With mDeclare.cPanel(0)
            .TopTrim = CType(mComm.INI_Read("Panels", "pTopTrim", FilePath, ""), cGaldaLinPanel.TopTrims)
            .TopTrimOptionComplete = CBool(mComm.INI_Read("Panels", 0 & "_trON_Complete", FilePath, ""))
            .TopTrimON_Counter = mComm.ConvertStrToInt(mComm.INI_Read("Panels", 0 & "_trON_Counter", FilePath, ""))
            .TopTrim_Gtable_Counter = mComm.ConvertStrToInt(mComm.INI_Read("Panels", 0 & "_trGtable_Counter", FilePath, ""))
            If .TopTrim_Gtable_Counter > 0 Then
                ' ReDim without Preserve discards any earlier levels. Indexes run from 1, so
                ' element 0 is never filled; a group count of 2 reads "0_1_trON_G_Counter" and
                ' "0_2_trON_G_Counter".
                ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
                For J = 1 To .TopTrim_Gtable_Counter
                    .TopTrimON_Level(J) = _
                       mComm.ConvertStrToInt(mComm.INI_Read("Panels", _
                                             0 & "_" & J & "_trON_G_Counter", FilePath, ""))
                Next
            End If
            .TopTrimOption.PD = mComm.INI_Read("Panels", 0 & "_trPD", FilePath, "")
            .TopTrimOption.PL = mComm.INI_Read("Panels", 0 & "_trPL", FilePath, "")
            .TopTrimOption.WT = mComm.INI_Read("Panels", 0 & "_trWT", FilePath, "")
            .TopTrimOption.PZ = mComm.INI_Read("Panels", 0 & "_trPZ", FilePath, "")
            .TopTrimOption.IM = mComm.INI_Read("Panels", 0 & "_trIM", FilePath, "")
            .TopTrimOption.CG = mComm.INI_Read("Panels", 0 & "_trCG", FilePath, "")
            .TopTrimOption.VO = mComm.INI_Read("Panels", 0 & "_trVO", FilePath, "")
            If .TopTrimON_Counter > 0 Then
                ' The second dimension is the total option count, while the loop below runs to
                ' each group's own level, so every level must be no larger than TopTrimON_Counter
                ' or the index error sends the load to LoadError.
                ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)

                ' Keys follow panel_group_option. With 2 groups whose levels are 1 and 2, the loop
                ' reads "0_1_1_trON", "0_2_1_trON" and "0_2_2_trON", plus the matching OD, OG and
                ' OL keys.
                For J = 1 To .TopTrim_Gtable_Counter
                    For K = 1 To .TopTrimON_Level(J)
                        .TopTrimOption.ONs(J, K) = mComm.INI_Read("Panels", 0 & "_" & J & "_" & K & "_trON", FilePath, "")
                        .TopTrimOption.ODs(J, K) = mComm.INI_Read("Panels", 0 & "_" & J & "_" & K & "_trOD", FilePath, "")
                        .TopTrimOption.OGs(J, K) = mComm.INI_Read("Panels", 0 & "_" & J & "_" & K & "_trOG", FilePath, "")
                        .TopTrimOption.OLs(J, K) = mComm.INI_Read("Panels", 0 & "_" & J & "_" & K & "_trOL", FilePath, "")

                        ' Option numbers and descriptions are appended onto the existing strings,
                        ' each followed by a space, so options "A" and "B" give "A B ".
                        .TopTrimOptions = .TopTrimOptions & .TopTrimOption.ONs(J, K) & " "
                        .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & .TopTrimOption.ODs(J, K) & " "
                    Next
                Next

                ' The complete or incomplete icon is shown only when options exist; with no top
                ' trim options the picture is cleared.
                If .TopTrimOptionComplete Then
                    picTopTrimOption.Image = My.Resources.Complete
                Else
                    picTopTrimOption.Image = My.Resources.Incomplete
                End If

            Else
                picTopTrimOption.Image = Nothing
            End If
        End With
        ' Only slots whose "_Visible" entry is exactly "True" are loaded. Slot 0 is the base panel
        ' and must come first, because slots 1 to 4 are stacked onto it through AddOn_Add.
        For I = 0 To 4
            If mComm.INI_Read("Panels", I & "_Visible", FilePath, "") = "True" Then

                With mDeclare.cPanel(I)
                    .Type = ConvertPanelType_STR_PT(mComm.ConvertStrToInt(mComm.INI_Read("Panels", I & "_pType", FilePath, "")))
                    .pHeight = ConvertPanelHeight_STR_PH(mComm.INI_Read("Panels", I & "_pHeightSTR", FilePath, ""))
                    .FrameON_Counter = mComm.ConvertStrToInt(mComm.INI_Read("Panels", I & "_pONCounter", FilePath, ""))
                    .GTable_Counter = mComm.ConvertStrToInt(mComm.INI_Read("Panels", I & "_pGtableCounter", FilePath, ""))
                    ' Same layout as the top trim levels, with keys such as "2_1_pONGtableCounter"
                    ' for panel 2, group 1.
                    If .GTable_Counter > 0 Then
                        ReDim .FrameON_Level(.GTable_Counter)
                        For J = 1 To .GTable_Counter
                            .FrameON_Level(J) = _
                              mComm.ConvertStrToInt(mComm.INI_Read("Panels", _
                                                    I & "_" & J & "_pONGtableCounter", FilePath, ""))
                        Next
                    End If
                    .Complete = mComm.ConvertStrToBool(mComm.INI_Read("Panels", I & "_pComplete", FilePath, ""))
                    .sifData.PD = mComm.INI_Read("Panels", I & "_pPD", FilePath, "")
                    .sifData.PL = mComm.INI_Read("Panels", I & "_pPL", FilePath, "")
                    .sifData.WT = mComm.INI_Read("Panels", I & "_pWT", FilePath, "")
                    .sifData.PZ = mComm.INI_Read("Panels", I & "_pPZ", FilePath, "")
                    .sifData.IM = mComm.INI_Read("Panels", I & "_pIM", FilePath, "")
                    .sifData.CG = mComm.INI_Read("Panels", I & "_pCG", FilePath, "")
                    .sifData.VO = mComm.INI_Read("Panels", I & "_pVO", FilePath, "")
                    ' A panel with no options always shows the incomplete icon, whatever its
                    ' stored Complete flag.
                    If .FrameON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)
                        For J = 1 To .GTable_Counter
                            For K = 1 To .FrameON_Level(J)
                                .sifData.ONs(J, K) = mComm.INI_Read("Panels", I & "_" & J & "_" & K & "_pON", FilePath, "")
                                .sifData.ODs(J, K) = mComm.INI_Read("Panels", I & "_" & J & "_" & K & "_pOD", FilePath, "")

                                ' Descriptions and option numbers are added in the same J, K order
                                ' as the array fill, with a trailing space after each.
                                .FrameOptions = .FrameOptions & cPanel(I).sifData.ONs(J, K) & " "
                                .FrameOptionDescriptions = .FrameOptionDescriptions & cPanel(I).sifData.ODs(J, K) & " "

                                .sifData.OGs(J, K) = mComm.INI_Read("Panels", I & "_" & J & "_" & K & "_pOG", FilePath, "")
                                .sifData.OLs(J, K) = mComm.INI_Read("Panels", I & "_" & J & "_" & K & "_pOL", FilePath, "")
                            Next
                        Next

                        If .Complete Then
                            outsidePic(I).Image = My.Resources.Complete
                        Else
                            outsidePic(I).Image = My.Resources.Incomplete
                        End If
                    Else
                        outsidePic(I).Image = My.Resources.Incomplete
                    End If
                End With


                ' The base panel's type picks the tab: power, modular, super and standard panels
                ' check TabG_5 and select their page, any other type checks TabG_7.
                If I = 0 Then

                    If mDeclare.cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                        Me.TabG_5.Checked = True
                        Me.Tab_Page5.SelectedTab = Me.tbPower

                    ElseIf mDeclare.cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Then
                        Me.TabG_5.Checked = True
                        Me.Tab_Page5.SelectedTab = Me.tbModular

                    ElseIf mDeclare.cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then
                        Me.TabG_5.Checked = True
                        Me.Tab_Page5.SelectedTab = Me.tbSuper

                    ElseIf mDeclare.cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                        Me.TabG_5.Checked = True
                        Me.Tab_Page5.SelectedTab = Me.tbStandard
                    Else
                        Me.TabG_7.Checked = True
                    End If

                    ' Frame setup runs only after the type is known, and the part number is then
                    ' looked up from type and height string and pushed to the list box.
                    SetBaseFrameInfo(mDeclare.cPanel(0).Type, False)

                    mDeclare.cPanel(0).PartNumber = FindPartNumber_Panel(mDeclare.cPanel(0).Type, ConvertPanelHeight_PH_STR(mDeclare.cPanel(0).pHeight), "xx")
                    'listboxes
                    SetListPanelPartnumber(0, mDeclare.cPanel(0).PartNumber)

                Else 'set panel addon

                    ' AddOn_Add registers the stacked panel on panel 0, and the following calls
                    ' take the slot to update from panel 0's StackOnCount after that call rather
                    ' than from I.
                    mDeclare.cPanel(0).AddOn_Add(mDeclare.cPanel(I).pHeight, mDeclare.cPanel(I).Type)
                    SetExFrameImage(mDeclare.cPanel(mDeclare.cPanel(0).StackOnCount).Type)
                    SetPanelFrameHeights(mDeclare.cPanel(0).StackOnCount, mDeclare.cPanel(mDeclare.cPanel(0).StackOnCount).pHeight)

                    ' Each add-on kind selects a SetAddOnInfo argument: AddOn 0 at PH_15 height or
                    ' 1 otherwise, Cable_LayIn 4, Over_Panel 5 at PH_76 height or 6 otherwise.
                    ' Other types make no call here.
                    If mDeclare.cPanel(I).Type = cGaldaLinPanel.PanelTypes.AddOn Then
                        If mDeclare.cPanel(I).pHeight = cGaldaLinPanel.PanelHeights.PH_15 Then
                            SetAddOnInfo(0)
                        Else
                            SetAddOnInfo(1)
                        End If
                    ElseIf mDeclare.cPanel(I).Type = cGaldaLinPanel.PanelTypes.Cable_LayIn Then
                        SetAddOnInfo(4)
                    ElseIf mDeclare.cPanel(I).Type = cGaldaLinPanel.PanelTypes.Over_Panel Then
                        If mDeclare.cPanel(I).pHeight = cGaldaLinPanel.PanelHeights.PH_76 Then
                            SetAddOnInfo(5)
                        Else
                            SetAddOnInfo(6)
                        End If
                    End If
                    SetListPanelPartnumber(mDeclare.cPanel(0).StackOnCount, mDeclare.cPanel(mDeclare.cPanel(0).StackOnCount).PartNumber)
                End If
            End If

        Next I

        SetPanelOptionLabel()
        ' The total height is taken from the label text read from the file, not recomputed from
        ' the loaded panels.
        mDeclare.cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(Me.lblTotalHeight.Text)
        'load tile info to out of bound or a tile to populate
        Dim tileIndex As Short, panelIndex As Short
        ' Fifteen tile slots are scanned. A placed tile takes the next free index from
        ' FindAvailableTileIndex, so the file's slot number and the in-memory index can differ;
        ' the file number is used only to build keys.
        For panelIndex = 0 To 14
            If mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tPlaced", FilePath, "") = "True" Then
                tileIndex = FindAvailableTileIndex()
                ' A return of 100 ends the load with False, leaving panels and any tiles placed so
                ' far in memory.
                If tileIndex = 100 Then MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles To Place") : Me.Cursor = Cursors.Default : Return False

                With mDeclare.cTile(tileIndex)
                    .Index = tileIndex
                    .Type = ConvertTileType_Num_TT(mComm.ConvertStrToInt(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tType", FilePath, "")))
                    .TileHeight = ConvertTileHeight_STR_TH(Trim(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tHeightSTR", FilePath, "")))
                    .PanelLocation = ConvertLocation_STR_PL(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tLocationSTR", FilePath, ""))
                    ' A missing level makes this conversion fail. The load then returns
                    ' False.
                    .Level = CType(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tLevel", FilePath, ""), Short)
                    .StackOnLevel = CType(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tStackOnLevel", FilePath, ""), Short)
                    ' Colors are stored as OLE color integers and converted back with
                    ' ColorTranslator.FromOle.
                    .ButtonColor = System.Drawing.ColorTranslator.FromOle(mComm.ConvertStrToInt(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tColor", FilePath, "")))
                    .Placed = True

                    .GlazingStyles = ConvertGlazedStyles_Num_TG(mComm.ConvertStrToInt(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tGStyle", FilePath, "")))
                    .ArchitecturalStyles = ConvertArchitecturalStyles_Num_TA(mComm.ConvertStrToInt(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tAStyle", FilePath, "")))
                    .Patterns = ConvertPatterns_Num_TP(mComm.ConvertStrToInt(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tPattern", FilePath, "")))
                    ' FinishStyle and WhiteBoardOption use CType on the raw string, so a missing
                    ' key raises and goes to LoadError, unlike the ConvertStrToInt reads.
                    .FinishStyle = CType(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tFStyle", FilePath, ""), GaldaLinPAD.TileFinishStyles)
                    .WhiteBoardOption = CType(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tWhiteBoardOptions", FilePath, ""), GaldaLinPAD.WhiteBoardOptions)
                    .sifData.PD = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tPD", FilePath, "")
                    .sifData.PL = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tPL", FilePath, "")
                    .sifData.WT = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tWT", FilePath, "")
                    .sifData.PZ = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tPZ", FilePath, "")
                    .sifData.IM = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tIM", FilePath, "")
                    .sifData.CG = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tCG", FilePath, "")
                    .sifData.VO = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tVO", FilePath, "")

                    .TileON_Counter = mComm.ConvertStrToInt(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tONCounter", FilePath, ""))
                    .GTable_Counter = mComm.ConvertStrToInt(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tGtableCounter", FilePath, ""))
                    ' Tile options use the same group and level layout as panels, with keys such
                    ' as "Tile_3_1_2_tON" for file slot 3, group 1, option 2.
                    If .GTable_Counter > 0 Then
                        ReDim .TileON_Level(.GTable_Counter)

                        For J = 1 To .GTable_Counter
                            .TileON_Level(J) = mComm.ConvertStrToInt(mComm.INI_Read("Tiles", _
                                        "Tile_" & panelIndex & "_" & J & "_tONGtableCounter", FilePath, ""))
                        Next
                    End If

                    If .TileON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)

                        ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)

                        For J = 1 To .GTable_Counter
                            For K = 1 To .TileON_Level(J)
                                .sifData.ONs(J, K) = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_" & J & "_" & K & "_tON", FilePath, "")
                                .sifData.ODs(J, K) = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_" & J & "_" & K & "_tOD", FilePath, "")
                                .sifData.OGs(J, K) = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_" & J & "_" & K & "_tOG", FilePath, "")
                                .sifData.OLs(J, K) = mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_" & J & "_" & K & "_tOL", FilePath, "")

                                .TileOptions = .TileOptions & .sifData.ONs(J, K) & " "
                                .TileOptionDescriptions = .TileOptionDescriptions & .sifData.ODs(J, K) & " "

                            Next
                        Next
                    End If

                    ' Back-side tile types skip the stored Complete flag and keep whatever value
                    ' they already hold; all other types read it from the file.
                    If Not (.Type = GaldaLinPAD.TileTypes.Pass_Through_Back Or _
                    .Type = GaldaLinPAD.TileTypes.Architectural_Glazed_Back Or _
                    .Type = GaldaLinPAD.TileTypes.Glazed_Double_Back Or _
                    .Type = GaldaLinPAD.TileTypes.Glazed_Centered_Back) Then

                        .Complete = mComm.ConvertStrToBool(mComm.INI_Read("Tiles", "Tile_" & panelIndex & "_tComplete", FilePath, ""))

                    End If

                    ' The tile is snapped to its saved location only after all its fields are set,
                    ' so SnapTileIntoPlace sees the loaded type and location.
                    SnapTileIntoPlace(tileIndex, .PanelLocation)

                    ' Front pass-through and glazed tiles then get their back piece placed; the
                    ' matching back types are excluded from the Complete read above.
                    If mDeclare.cTile(tileIndex).Type = GaldaLinPAD.TileTypes.Pass_Through Or _
                    mDeclare.cTile(tileIndex).Type = GaldaLinPAD.TileTypes.Architectural_Glazed Or _
                    mDeclare.cTile(tileIndex).Type = GaldaLinPAD.TileTypes.Glazed_Centered Or _
                    mDeclare.cTile(tileIndex).Type = GaldaLinPAD.TileTypes.Glazed_Double Then

                        PlaceGlazeOpenBack(tileIndex)

                    End If
                End With
            End If
        Next
        ' Colors are read for indexes 1 to 10; index 0 of ColorColor and ColorText is not touched.
        For index As Short = 1 To 10
            mDeclare.ColorColor(index) = System.Drawing.ColorTranslator.FromOle(mComm.ConvertStrToInt(mComm.INI_Read("Color", _
                                                      "Color_" & index & "_Color", FilePath, "")))
            mDeclare.ColorText(index) = mComm.INI_Read("Color", _
                                                      "Color_" & index & "_Text", FilePath, "")
        Next index

        For I = 0 To 2
            Text_Note(I) = mComm.INI_Read("Notes", "Notes_" & I, FilePath, "")
        Next


        ' These flags are set only on the success path, so an early return leaves them as they
        ' were.
        newType = False
        FileOpened = True

        'highlight the file just loaded
        HightlightPanelTypeList(lstTypesList, ".pty", mDeclare.strPanelTypeName)


        typeChanged = False

        Load_PTY = True

        Me.Cursor = Cursors.Default
        Exit Function

' Any run-time error after the On Error line lands here; the cursor is reset, a message is shown
' and False is returned, with everything read before the error left in place.
LoadError:
        Me.Cursor = Cursors.Default
        MsgBox(FilePath & vbCr & "This file could not be loaded.", MsgBoxStyle.Exclamation, "  Invalid Save File")
        Return False
    End Function

#End Region



#Region "Menubar and toolbar"
#Region "File"




#End Region

#End Region


End Class
