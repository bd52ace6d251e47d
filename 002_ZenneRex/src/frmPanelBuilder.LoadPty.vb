' Restores a saved panel layout from an INI-style .PTY file into the panel builder form. Load_PTY
' clears the form, checks the file, and then reads the form in order: header fields, the base
' panel's top trim, up to four stacked panels, up to fifteen placed tiles, ten colour slots and
' three notes. Each option group is stored as G-tables of numbered entries. The method rebuilds
' these as two-dimensional arrays and joins them into space-separated option strings. It returns
' True only when every section has been read.
Imports System.IO
Imports System.Math
Partial Public Class frmPanelBuilder

#Region "Panel Builder - 500 - Load Sequences"

#Region "Load PTY File"

    ''' <summary>
    ''' Loads the selected .PTY file from the Pathway Panel Builder TLE series of panels.
    ''' </summary>
    ''' <param name="FilePath">File path to located .PTY file on the local hard disk.</param>
    ''' <returns>Boolean</returns>
    ''' <remarks>500-650</remarks>
    Private Function Load_PTY(ByVal FilePath As String) As Boolean
        ' Records whether the option window was showing, so it can be put back after the load.
        Dim bWasShow As Boolean = False
        Dim LoadON As Integer
        Dim GTable As Integer
        Dim iTile As Short
        Dim StrON_Counter As String
        Dim k As Short
        Dim pIndex As Integer
        Cursor = Cursors.WaitCursor
        ' From here on, any runtime error, such as CInt or CBool on a blank value, skips only the
        ' failing statement, and the target keeps whatever value it held before.
        On Error Resume Next

        'Sets values to all panels.
        ClearAll()

        ' The option window is switched off while values are pushed into the form. Each exit path
        ' below restores it from bWasShow.
        If ShowOptionWindow Then bWasShow = ShowOptionWindow : ShowOptionWindow = False
        'Takes the filepath from the open file dialog box and loads the file.
        If FilePath = "" Then
            ' ClearAll has already run, so a rejected path still leaves the form reset.
            MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation, "  No Load Path Specified")
            ShowOptionWindow = bWasShow
            Cursor = Cursors.Default
            Return False
        End If
        If Not File.Exists(FilePath) Then
            MsgBox(FilePath & vbCr & "This file could not be located to load.", MsgBoxStyle.Exclamation, "  File Not Found")
            ShowOptionWindow = bWasShow
            Cursor = Cursors.Default
            Return False
        End If
        ' The header Name entry must exactly equal STITLE. Any other value, including a missing
        ' entry, rejects the file before any panel data is read.
        If cPB.INI_Read("PanelBuilder Info", "Name", FilePath, "") <> STITLE Then
            MsgBox(FilePath & vbCr & "The selected file is not a valid file of ProjectPanel for Selrilia European Leverage.", MsgBoxStyle.Exclamation, "  Invalid File")
            ShowOptionWindow = bWasShow
            Cursor = Cursors.Default
            Return False
        End If

        ' The panel type name is kept in strPanelTypeName and is used again at the end to
        ' highlight the matching entry in the type list.
        strPanelTypeName = cPB.INI_Read("PanelBuilder Info", "Panel Type", FilePath, "")
        cboTypes.Text = strPanelTypeName
        txtPanelTypeDescription.Text = cPB.INI_Read("PanelBuilder Info", "Panel Type Discription", FilePath, "")

        ' These height labels are plain text. The total height label is converted back into a
        ' height value only after all panels are loaded.
        lblBaseHeight.Text = cPB.INI_Read("Panels", "Base Height", FilePath, "")
        lblTotalHeight.Text = cPB.INI_Read("Panels", "Total Height", FilePath, "")
        lblAddOnHeight.Text = cPB.INI_Read("Panels", "Total Stack Height", FilePath, "")
        CatalogCode = cPB.INI_Read("Panels", "CatalogCode", FilePath, "")
        ' A missing catalog code falls back to ELE, so later lookups never see an empty code.
        CatalogCode = IIf(CatalogCode = "", "ELE", CatalogCode)
        strSifTag2 = cPB.INI_Read("Panels", "strSifTag2", FilePath, "")

        lblTopTrim.Text = cPB.INI_Read("Panels", "Top Trim", FilePath, "")
        ' Top trim settings always belong to the base panel, index 0, whichever panels are
        ' visible.
        With cPanel(0)
            ' CInt of a blank value raises an error, which is skipped, so TopTrim then keeps its
            ' value from ClearAll.
            .TopTrim = CInt(cPB.INI_Read("Panels", "Top Trim", FilePath, ""))
            .TopTrimOptionComplete = cPB.INI_Read("Panels", 0 & "_trON_Complete", FilePath, "")
            .TopTrimON_Counter = ConvertStrToInt(cPB.INI_Read("Panels", 0 & "_" & GTable & "_trON_Counter", FilePath, ""))
            .TopTrim_Gtable_Counter = ConvertStrToInt(cPB.INI_Read("Panels", 0 & "_trGtable_Counter", FilePath, ""))

            ' The G-table counter sizes a level array indexed from 1. Element 0 is never used, and
            ' each element holds how many options that table contains.
            If .TopTrim_Gtable_Counter > 0 Then
                ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
                For GTable = 1 To .TopTrim_Gtable_Counter
                    .TopTrimON_Level(GTable) = ConvertStrToInt(cPB.INI_Read("Panels", 0 & "_" & GTable & "_trON_G_Counter", FilePath, ""))
                Next GTable
            End If

            .TopTrimOption.PD = cPB.INI_Read("Panels", 0 & "_" & GTable & "_trPD", FilePath, "")
            .TopTrimOption.PL = cPB.INI_Read("Panels", 0 & "_" & GTable & "_trPL", FilePath, "")
            .TopTrimOption.WT = cPB.INI_Read("Panels", 0 & "_" & GTable & "_trWT", FilePath, "")
            .TopTrimOption.PZ = cPB.INI_Read("Panels", 0 & "_" & GTable & "_trPZ", FilePath, "")
            .TopTrimOption.IM = cPB.INI_Read("Panels", 0 & "_" & GTable & "_trIM", FilePath, "")
            .TopTrimOption.CG = cPB.INI_Read("Panels", 0 & "_" & GTable & "_trCG", FilePath, "")
            .TopTrimOption.VO = cPB.INI_Read("Panels", 0 & "_" & GTable & "_trVO", FilePath, "")

            ' An N top trim shows no icon and loads no option list. Any other trim loads options
            ' only when the saved ON counter is above zero.
            If .TopTrim = cTLE_EuroPanel.PanelTopTrim.N Then
                picTopTrimOption.Image = Nothing
            ElseIf .TopTrimON_Counter > 0 Then
                ' The arrays are sized (table count, ON counter) with index 0 unused on both axes.
                ' Every per-table level must therefore be no larger than the ON counter.
                ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ' LoadON walks the G-tables and GTable walks the options within one table. With
                ' two tables holding 2 and 1 options, the keys read are 0_1_1_trON, 0_1_2_trON and
                ' 0_2_1_trON.
                For LoadON = 1 To .TopTrim_Gtable_Counter
                    For GTable = 1 To .TopTrimON_Level(LoadON)
                        .TopTrimOption.ONs(LoadON, GTable) = cPB.INI_Read("Panels", 0 & "_" & LoadON & "_" & GTable & "_trON", FilePath, "")
                        .TopTrimOption.ODs(LoadON, GTable) = cPB.INI_Read("Panels", 0 & "_" & LoadON & "_" & GTable & "_trOD", FilePath, "")
                        .TopTrimOption.OGs(LoadON, GTable) = cPB.INI_Read("Panels", 0 & "_" & LoadON & "_" & GTable & "_trOG", FilePath, "")
                        .TopTrimOption.OLs(LoadON, GTable) = cPB.INI_Read("Panels", 0 & "_" & LoadON & "_" & GTable & "_trOL", FilePath, "")
                        ' Each option number and each description is followed by a space. Two
                        ' options give strings such as A B with a trailing space.
                        .TopTrimOptions = .TopTrimOptions & .TopTrimOption.ONs(LoadON, GTable) & " "
                        .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & .TopTrimOption.ODs(LoadON, GTable) & " "
                    Next GTable
                Next LoadON

                ' The complete flag only picks the status icon. It is checked only when at least
                ' one top trim option was loaded.
                If .TopTrimOptionComplete = True Then
                    picTopTrimOption.Image = My.Resources.Complete
                Else
                    picTopTrimOption.Image = My.Resources.Incomplete
                End If

            Else
                picTopTrimOption.Image = Nothing
            End If
        End With

        ' Slot 0 is the base panel and slots 1 to 3 are add-ons stacked on it. A slot is loaded
        ' only when its Visible entry reads exactly True.
        For k = 0 To 3
            If cPB.INI_Read("Panels", k & "_Visible", FilePath, "") = "True" Then
                With cPanel(k)
                    .Type = ConvertPanelType_STR_PT(ConvertStrToInt(cPB.INI_Read("Panels", k & "_pType", FilePath, "")))
                    .pHeight = ConvertPanelHeight_STR_PH(cPB.INI_Read("Panels", k & "_pHeightSTR", FilePath, ""), 0)
                    ' A 76 height saved on an add-on slot is replaced with the add-on variant
                    ' PHA_76. The base panel keeps PH_76.
                    If k > 0 And .pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then .pHeight = cTLE_EuroPanel.PanelHeights.PHA_76
                    ' These flags record which add-on heights are already in use. PHA_76 sets
                    ' bool80Binchadded on an add-on slot and bool76inchadded on the base slot.
                    If .pHeight = cTLE_EuroPanel.PanelHeights.PHA_61 Then
                        bool61inchadded = True
                    ElseIf .pHeight = cTLE_EuroPanel.PanelHeights.PHA_76 Then
                        If k > 0 Then bool80Binchadded = True Else bool76inchadded = True
                    ElseIf .pHeight = cTLE_EuroPanel.PanelHeights.PHA_23 Then
                        bool23inchadded = True
                    ElseIf .pHeight = cTLE_EuroPanel.PanelHeights.PHA_30 Then
                        bool30inchadded = True
                    ElseIf .pHeight = cTLE_EuroPanel.PanelHeights.PHA_53 Then
                        bool53inchadded = True
                    ElseIf .pHeight = cTLE_EuroPanel.PanelHeights.PHA_45 Then
                        bool45inchadded = True
                    End If

                    ' The part number is looked up from the type and height just loaded, with xx
                    ' passed in the third argument.
                    .PartNumber = FindPartNumber_Panel(cPanel(k).Type, cPanel(k).pHeightSTR, "xx", k)

                    Dim strPFlattened As String = cPB.INI_Read("Panels", k & "_pFlattened", FilePath, "")
                    ' A blank value means not flattened. Otherwise the text, such as True or
                    ' False, is converted to Boolean on assignment.
                    If strPFlattened = "" Then .Flattened = False Else .Flattened = strPFlattened

                    ' Frame options use the same two-level layout as the top trim. A per-table
                    ' level array comes first, then the option arrays.
                    .FrameON_Counter = ConvertStrToInt(cPB.INI_Read("Panels", k & "_pONCounter", FilePath, ""))
                    .GTable_Counter = ConvertStrToInt(cPB.INI_Read("Panels", k & "_pGtableCounter", FilePath, ""))

                    If .GTable_Counter > 0 Then
                        ReDim .FrameON_Level(.GTable_Counter)
                        For GTable = 1 To .GTable_Counter
                            .FrameON_Level(GTable) = ConvertStrToInt(cPB.INI_Read("Panels", k & "_" & GTable & "_pONGtableCounter", FilePath, ""))
                        Next GTable
                    End If

                    ' A blank completion entry makes CBool fail, and the skipped statement leaves
                    ' Complete at its prior value.
                    .Complete = CBool(cPB.INI_Read("Panels", k & "_pComplete", FilePath, ""))

                    .sifData.PD = cPB.INI_Read("Panels", k & "_pPD", FilePath, "")
                    .sifData.PL = cPB.INI_Read("Panels", k & "_pPL", FilePath, "")
                    .sifData.WT = cPB.INI_Read("Panels", k & "_pWT", FilePath, "")
                    .sifData.PZ = cPB.INI_Read("Panels", k & "_pPZ", FilePath, "")
                    .sifData.IM = cPB.INI_Read("Panels", k & "_pIM", FilePath, "")
                    .sifData.CG = cPB.INI_Read("Panels", k & "_pCG", FilePath, "")
                    .sifData.VO = cPB.INI_Read("Panels", k & "_pVO", FilePath, "")

                    ' Besides number, description, group and level, frames also store OriginalON
                    ' for each option. The same (table, option) indexing from 1 is used.
                    If .FrameON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OriginalON(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)
                        For LoadON = 1 To .GTable_Counter
                            For GTable = 1 To .FrameON_Level(LoadON)
                                .sifData.ONs(LoadON, GTable) = cPB.INI_Read("Panels", k & "_" & LoadON & "_" & GTable & "_pON", FilePath, "")
                                .sifData.OriginalON(LoadON, GTable) = cPB.INI_Read("Panels", k & "_" & LoadON & "_" & GTable & "_pOriginalOn", FilePath, "")
                                .sifData.ODs(LoadON, GTable) = cPB.INI_Read("Panels", k & "_" & LoadON & "_" & GTable & "_pOD", FilePath, "")
                                ' The option string uses the same space-joined format as the top
                                ' trim: each option number or description followed by a space.
                                .FrameOptions = .FrameOptions & cPanel(k).sifData.ONs(LoadON, GTable) & " "
                                .FrameOptionDescriptions = .FrameOptionDescriptions & cPanel(k).sifData.ODs(LoadON, GTable) & " "
                                .sifData.OGs(LoadON, GTable) = _
                                    cPB.INI_Read("Panels", k & "_" & LoadON & "_" & GTable & "_pOG", FilePath, "")
                                .sifData.OLs(LoadON, GTable) = _
                                    cPB.INI_Read("Panels", k & "_" & LoadON & "_" & GTable & "_pOL", FilePath, "")
                            Next GTable
                        Next LoadON
                        ' A panel shows the complete icon only when it has options and its flag is
                        ' True. A panel with no options always shows incomplete.
                        If .Complete Then outsidePic(k).Image = My.Resources.Complete Else outsidePic(k).Image = My.Resources.Incomplete
                    Else
                        outsidePic(k).Image = My.Resources.Incomplete
                    End If

                    ' This runs once for each visible panel in slot order, so the last call uses
                    ' the highest visible slot's Flattened value.
                    SetFormatSwitch(.Flattened)

                End With
                ' The base panel drives the tab selection and frame setup. Add-on slots are
                ' instead attached to the base panel.
                If k = 0 Then
                    Select Case cPanel(0).Type
                        Case cTLE_EuroPanel.PanelTypes.Standard
                            TabG_5.Checked = True
                            Tab_Page5.SelectedTab = tbstandard
                        Case cTLE_EuroPanel.PanelTypes.Segmented
                            TabG_5.Checked = True
                            Tab_Page5.SelectedTab = tbSegmented
                        Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                            TabG_5.Checked = True
                            Tab_Page5.SelectedTab = tbSegmentedrail
                        Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                            TabG_5.Checked = True
                            Tab_Page5.SelectedTab = tbSemi_Seg
                        ' Any type not matched above uses the TabG_7 group. Door swing and handle
                        ' are read only in this branch.
                        Case Else
                            TabG_7.Checked = True
                            cPanel(0).DoorSwingRight = CBool(cPB.INI_Read("Panels", k & "_pDoorSwingRight", FilePath, ""))
                            cPanel(0).DoorHandle = ConvertStrToInt(cPB.INI_Read("Panels", k & "_pDoorHandle", FilePath, ""))
                    End Select
                    ' Frame style is read for the base panel whatever its type, before
                    ' SetBaseFrameInfo uses the type.
                    cPanel(0).panelFrameStyle = ConvertStrToInt(cPB.INI_Read("Panels", k & "_pFrameStyle", FilePath, ""))
                    SetBaseFrameInfo(cPanel(0).Type, False)
                    SetPanelOptionLabel()
                Else
                    ' The add-on is registered on the base panel with its height and type. Its
                    ' slot number is then mapped to an add-on index for AddOn_Added.
                    cPanel(0).AddOn_Add(cPanel(k).pHeight, cPanel(k).Type, False)
                    pIndex = SetAddonIndex(k)
                    AddOn_Added(pIndex)
                End If
                ' Frame properties are refreshed for every visible slot after its data and add-on
                ' registration are in place.
                UpdateFrameProperty(k)
            End If
        Next k

        'Assign Back Base Height to its varible  
        ShowOptionWindow = bWasShow
        ' Rebuilds the base panel's total height from the label text read from the file near the
        ' start.
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text, 0)

        ' The file holds up to fifteen tile entries, 0 to 14. Each placed entry takes the next
        ' free runtime tile, so the file number k and the runtime index iTile can differ.
        For k = 0 To 14
            If cPB.INI_Read("Tiles", "Tile_" & k & "_tPlaced", FilePath, "") = "True" Then
                iTile = FindAvailableTileIndex()
                ' FindAvailableTileIndex returns 100 when no tile is free. The load then stops
                ' with False, and the panels and tiles placed so far stay on the form.
                If iTile = 100 Then
                    MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles To Place")
                    Cursor = Cursors.Default
                    Return False
                End If
                With cTile(iTile)
                    .Index = iTile
                    .Specials.sWidth = cPB.INI_Read("Tiles", "Tile_" & k & "_tSpecialWidth", FilePath, "")
                    ' xx marks a standard width, and a blank entry is treated as xx. Any other
                    ' width colours the tile red and marks it special.
                    If .Specials.sWidth = "" Then .Specials.sWidth = "xx"
                    If .Specials.sWidth <> "xx" Then
                        .ForeColor = Color.Red
                        .Specials.special = True
                    End If
                    .Specials.sCustomerRequest = cPB.INI_Read("Tiles", "Tile_" & k & "_tSpecialCustomerRequest", FilePath, "")
                    .Specials.sListPrice = cPB.INI_Read("Tiles", "Tile_" & k & "_tSpecialListPrice", FilePath, "")
                    .Specials.sPartDescription = cPB.INI_Read("Tiles", "Tile_" & k & "_tSpecialPartDescription", FilePath, "")
                    .Specials.sSIFNote = cPB.INI_Read("Tiles", "Tile_" & k & "_tSpecialSIFNote", FilePath, "")
                    .Specials.sReportNote = cPB.INI_Read("Tiles", "Tile_" & k & "_tSpecialReportNote", FilePath, "")
                    .Type = ConvertTileType_Num_TT(ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tType", FilePath, "")))
                    .TileHeight = ConvertTileHeight_STR_TH(Trim(cPB.INI_Read("Tiles", "Tile_" & k & "_tHeightSTR", FilePath, "")))
                    .PanelLocation = ConvertLocation_STR_PL(cPB.INI_Read("Tiles", "Tile_" & k & "_tLocationSTR", FilePath, ""))
                    .Level = ConvertStrToShort(cPB.INI_Read("Tiles", "Tile_" & k & "_tLevel", FilePath, ""))
                    .StackOnLevel = ConvertStrToShort(cPB.INI_Read("Tiles", "Tile_" & k & "_tStackOnLevel", FilePath, ""))
                    ' Button colours are stored as OLE colour integers and turned back into Color
                    ' values here.
                    .ButtonColor = ColorTranslator.FromOle(ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tColor", FilePath, "")))
                    .Placed = CBool(True)
                    .Patterns = ConvertPatterns_Num_TP(ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tPattern", FilePath, "")))
                    .FinishStyle = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tFinish", FilePath, ""))
                    .TileFrameStyle = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tFrameStyle", FilePath, ""))
                    .InterationalPowerConfiguration = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tIntPowerCnfg", FilePath, ""))
                    .PowerConfiguration = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tPowerCnfg", FilePath, ""))
                    .GlazingFinish = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tGlazingFinish", FilePath, ""))
                    ' This uses CInt rather than ConvertStrToInt, so a blank entry raises an
                    ' error. The statement is skipped and WhiteBoardOption is left unchanged.
                    .WhiteBoardOption = CInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tWhiteBoardOptions", FilePath, ""))

                    .sifData.PD = cPB.INI_Read("Tiles", "Tile_" & k & "_tPD", FilePath, "")
                    .sifData.PL = cPB.INI_Read("Tiles", "Tile_" & k & "_tPL", FilePath, "")
                    .sifData.WT = cPB.INI_Read("Tiles", "Tile_" & k & "_tWT", FilePath, "")
                    .sifData.PZ = cPB.INI_Read("Tiles", "Tile_" & k & "_tPZ", FilePath, "")
                    .sifData.IM = cPB.INI_Read("Tiles", "Tile_" & k & "_tIM", FilePath, "")
                    .sifData.CG = cPB.INI_Read("Tiles", "Tile_" & k & "_tCG", FilePath, "")
                    .sifData.VO = cPB.INI_Read("Tiles", "Tile_" & k & "_tVO", FilePath, "")

                    ' Tile options follow the same G-table layout as panels. There is no
                    ' OriginalON array here.
                    .TileON_Counter = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tONCounter", FilePath, ""))
                    .GTable_Counter = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tGtableCounter", FilePath, ""))

                    If .GTable_Counter > 0 Then
                        ReDim .TileON_Level(.GTable_Counter)
                        For GTable = 1 To .GTable_Counter
                            .TileON_Level(GTable) = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_" & GTable & "_tONGtableCounter", FilePath, ""))

                        Next GTable
                    End If

                    ' Options load only when the saved ON counter is above zero. The tile's option
                    ' and description strings are then built with a trailing space after each
                    ' entry.
                    If .TileON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)
                        For LoadON = 1 To .GTable_Counter
                            For GTable = 1 To .TileON_Level(LoadON)
                                .sifData.ONs(LoadON, GTable) = cPB.INI_Read("Tiles", "Tile_" & k & "_" & LoadON & "_" & GTable & "_tON", FilePath, "")
                                .sifData.ODs(LoadON, GTable) = cPB.INI_Read("Tiles", "Tile_" & k & "_" & LoadON & "_" & GTable & "_tOD", FilePath, "")
                                .sifData.OGs(LoadON, GTable) = cPB.INI_Read("Tiles", "Tile_" & k & "_" & LoadON & "_" & GTable & "_tOG", FilePath, "")
                                .sifData.OLs(LoadON, GTable) = cPB.INI_Read("Tiles", "Tile_" & k & "_" & LoadON & "_" & GTable & "_tOL", FilePath, "")
                                .TileOptions = .TileOptions & .sifData.ONs(LoadON, GTable) & " "
                                .TileOptionDescriptions = .TileOptionDescriptions & .sifData.ODs(LoadON, GTable) & " "
                            Next GTable
                        Next LoadON
                    End If

                    ' For the eight glazed Back types the saved completion flag is not read, so
                    ' those tiles keep their current Complete value.
                    If Not .Type = TormeNex.TileTypes.Architectural_Glazed_Corridor_Back And _
                            Not .Type = TormeNex.TileTypes.Architectural_Glazed_Back And _
                            Not .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Back And _
                            Not .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back And _
                            Not .Type = TormeNex.TileTypes.Double_Glazed_Back And _
                            Not .Type = TormeNex.TileTypes.Double_Glaze_Corridor_Back And _
                            Not .Type = TormeNex.TileTypes.Glazed_Back And _
                            Not .Type = TormeNex.TileTypes.Glazed_Corridor_Back Then _
                        .Complete = CBool(cPB.INI_Read("Tiles", "Tile_" & k & "_tComplete", FilePath, ""))

                    ' The tile is snapped to its saved location before any glazed handling, so
                    ' PlaceGlazeOpenBack works on a tile that is already positioned.
                    SnapTileIntoPlace(iTile, .PanelLocation)
                    ' These eight front glazed types match the Back types excluded above by name.
                    ' Only they trigger PlaceGlazeOpenBack.
                    If .Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Or _
                                .Type = TormeNex.TileTypes.Architectural_Glazed Or _
                            .Type = TormeNex.TileTypes.Double_Architectural_Glazed Or _
                            .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or _
                            .Type = TormeNex.TileTypes.Double_Glazed Or _
                            .Type = TormeNex.TileTypes.Double_Glazed_Corridor Or _
                            .Type = TormeNex.TileTypes.Glazed Or _
                            .Type = TormeNex.TileTypes.Glazed_Corridor Then _
                            PlaceGlazeOpenBack(iTile)
                End With
            End If
        Next k
        'Color
        For k = 1 To 10
            ' Colour slots run from 1 to 10. A blank colour entry leaves the slot as an empty
            ' default Color instead of raising a conversion error.
            Dim strValue As String = cPB.INI_Read("Color", "Color_" & k & "_Color", FilePath, "")
            If strValue <> "" Then
                ColorColor(k) = ColorTranslator.FromOle(CInt(strValue))
            Else
                ColorColor(k) = CType(Nothing, Color)
            End If
            ' The label text for each colour slot is read even when its colour is blank.
            ColorText(k) = cPB.INI_Read("Color", "Color_" & k & "_Text", FilePath, "")
        Next k

        ' iTile is reused here only as a counter over the three note slots, 0 to 2.
        For iTile = 0 To 2
            Text_Note(iTile) = cPB.INI_Read("Notes", "Notes_" & iTile, FilePath, "")
        Next iTile

        ' A successful load marks the form as holding an opened file with an unchanged, existing
        ' type. It then highlights the loaded type name among the .pty entries in the list.
        newType = False
        FileOpened = True
        cPB.HightlightPanelTypeList(lstTypesList, ".pty", strPanelTypeName)
        typeChanged = False
        Cursor = Cursors.Default
        Return True
    End Function

#End Region

#End Region

End Class
