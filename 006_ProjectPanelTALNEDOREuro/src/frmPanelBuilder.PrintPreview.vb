Imports DragButtonLib
Imports PanelBuilderLib.cSifDataStructure
Imports PanelBuilderLib

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Markers are hidden before the capture and shown again after it. DoEvents lets pnlType
    ''' repaint in between. Without it, the picture may still show the markers. The result is scaled
    ''' to 0.85 of the captured size.
    ''' </summary>
    Private Sub PicturePanelType()
        OptionCheckMarkerOff(False)
        Application.DoEvents()
        If bmpPanelType IsNot Nothing Then bmpPanelType.Dispose()
        bmpPanelType = cCopy.GetFormImage(pnlType)
        Dim bmpFullSize As Image = bmpPanelType
        bmpPanelType = cPB.ResizedBitmap(0.85, bmpPanelType)
        bmpFullSize.Dispose()
        OptionCheckMarkerOff(True)
    End Sub

    ''' <summary>
    ''' On Error Resume Next lets a failed capture or save pass without stopping the caller.
    ''' Execution just continues with the next statement, and no file may be written.
    ''' </summary>
    Private Sub SavePanelBMP(ByVal filePath As String)
        On Error Resume Next
        Dim myImageFormat As Imaging.ImageFormat = Imaging.ImageFormat.Jpeg

        PicturePanelType()
        ' The extension is the format's name, not a fixed ".jpg". For example, "Type1" becomes
        ' "Type1.Jpeg".
        Dim strFullFilename As String = filePath & "." & myImageFormat.ToString

        ' Written through a file stream: the image library itself would take a path with '\'
        ' separators as one file name.
        Using fs As New IO.FileStream(strFullFilename, IO.FileMode.Create)
            bmpPanelType.Save(fs, myImageFormat)
        End Using

    End Sub

    'this sub will make the Popdown box and popup box disappear for preview purpose.
    Private Sub OptionCheckMarkerOff(ByVal taking As Boolean)
        Dim Index As Integer

        For Index = 0 To cTile.Length - 1
            If cTile(Index).Placed Then
                cTile(Index).picOption.Visible = taking
            End If
        Next

        'grey area at the oustide panel/popup box/popdown box will disappear.
        For Index = 0 To 4
            If Outsidepanel(Index).Visible = True AndAlso Outsidepanel(Index).Visible Then
                If taking = False Then
                    pnlType.Width = 245 '330
                Else
                    pnlType.Width = 325 '410
                End If
            End If
        Next
        picTopTrimOption.Visible = taking

    End Sub

    ''' <summary>
    ''' Returns False only when the placed tiles are shorter than the panel. Tiles that add up to
    ''' more still count as complete. CInt throws if lblTotalHeight does not hold a number.
    ''' </summary>
    Private Function CheckIfPanelComplete() As Boolean
        Dim Index As Integer
        Dim tilesHgt, Pheight As Integer
        Dim pHgt As Integer
        '*******************************
        'calculate panel height
        Pheight = CInt(lblTotalHeight.Text) 'Panel height
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            ' A door panel with Outsidepanel(1) hidden gets pHgt = 0. The tile sum is then skipped
            ' and the method always returns True.
            If Outsidepanel(1).Visible = False Then
                pHgt = 0
            Else
                ' For example, a door panel with height 100 needs (100 - 81) * 2 = 38.
                pHgt = (Pheight - 81) * 2
            End If
        Else
            ' For example, any other type with height 100 needs (100 - 6) * 2 = 188.
            pHgt = (Pheight - 6) * 2
        End If
        '******************************
        'add all heights of tiles
        If pHgt <> 0 Then
            ' Assumes cTile has at least 15 entries.
            For Index = 0 To 14
                If cTile(Index).Placed Then
                    tilesHgt += CInt(mTileInfo.ConvertTileHeight_TH_STR(CType(cTile(Index).Height, TSTPAD.TileHeights)))
                End If
            Next
        End If
        '******************************
        'if tiles height and panel height is not match then return false
        If tilesHgt < pHgt Then Return False
        '******************************

        Return True
    End Function

    ''' <summary>
    ''' Entries are added in a fixed order: the top trim first, then visible panels 0..4, then
    ''' placed tiles 0..14. K is the last index used.
    ''' </summary>
    Private Sub SetupPanelOptionStructure(ByVal m As Integer) 'this M is an index in the Panel Option Structure (PanelOptionPreview) for holding all possible panel options in the panel type
        'm is an index of a panel (type) in the project panel list which is showing in the Preview printout
        Dim Index, JJ As Integer
        Dim K As Integer = -1 'the index of the option partnumber of a tile/modesty panel... in the panel option preview
        Dim I As Integer
        '************************
        'this routine findout the top trim and temporarily add it into the PICKED_PN.
        'the top trim partnumbers also will be listed in the panel options.
        '************************

        'cPanel(0).TopTrim_Gtable_Counter > 0 This information will say ;Does panel have any top trim or not.
        'cPanel(0).TopTrim does panel have a top trim opton or not

        If cPanel(0).TopTrim_Gtable_Counter > 0 And cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then
            K = K + 1
            ' Each new entry grows PanelOptionPreview to index m and all six parallel arrays to
            ' index K. Every array must be resized together so they stay the same length.
            ReDim Preserve PanelOptionPreview(m)
            ReDim Preserve PanelOptionPreview(m).PN(K)
            ReDim Preserve PanelOptionPreview(m).OC(K)
            ReDim Preserve PanelOptionPreview(m).OD(K)
            ReDim Preserve PanelOptionPreview(m).UL(K)
            ReDim Preserve PanelOptionPreview(m).Side(K)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(K)
            With PanelOptionPreview(m)
                .PN(K) = cPanel(0).TopTrimPartnumber ' temporarily adding top trim partnumber into the Option Structure
                .Side(K) = " "
                ' The top trim uses level 10. Panels use I + 6 (6..10), so panel 4 shares level 10
                ' with the top trim.
                .IndexLevel(K) = 10
                For Index = 1 To cPanel(0).TopTrim_Gtable_Counter
                    For JJ = 1 To cPanel(0).TopTrimON_Level(Index)
                        ' Values within one entry are joined with NewLine. The first value goes in
                        ' without a leading line break.
                        If .OC(K) = "" Then
                            .OC(K) = cPanel(0).TopTrimOption.ONs(Index, JJ)
                        Else
                            .OC(K) += Environment.NewLine & cPanel(0).TopTrimOption.ONs(Index, JJ) 'points to the panel option comment... (GTABEL)
                        End If
                        If .OD(K) = "" Then
                            .OD(K) = cPanel(0).TopTrimOption.ODs(Index, JJ)
                        Else
                            .OD(K) += Environment.NewLine & cPanel(0).TopTrimOption.ODs(Index, JJ) 'points to the panel option Part Description... (GTABEL)
                        End If
                        If .UL(K) = "" Then
                            .UL(K) = cPanel(0).TopTrimOption.OLs(Index, JJ)
                        Else
                            .UL(K) += Environment.NewLine & cPanel(0).TopTrimOption.OLs(Index, JJ) 'points to the panel option Unique Field... (GTABLE)
                        End If
                    Next JJ
                Next Index
            End With
        End If
        For I = 0 To 4
            If cPanel(I).Visible Then
                If cPanel(I).GTable_Counter > 0 Then 'Panel height will not go down to zero. zero is just like unavailable value!!!!!
                    K = K + 1
                    ReDim Preserve PanelOptionPreview(m) 'this M is an index in the Panel Option Structure (PanelOptionPreview) for holding all possible panel options in the panel type
                    ReDim Preserve PanelOptionPreview(m).PN(K) 'this M is an index in the Panel Option Structure (PanelOptionPreview) for holding all possible panel options in the panel type
                    ReDim Preserve PanelOptionPreview(m).OC(K)
                    ReDim Preserve PanelOptionPreview(m).OD(K)
                    ReDim Preserve PanelOptionPreview(m).UL(K)
                    ReDim Preserve PanelOptionPreview(m).Side(K)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(K)
                    With PanelOptionPreview(m)
                        .PN(K) = cPanel(I).PartNumber ' temporarily adding the panel partnumber into the Option Structure
                        .Side(K) = " "
                        .IndexLevel(K) = I + 6
                        For Index = 1 To cPanel(I).GTable_Counter
                            For JJ = 1 To cPanel(I).FrameON_Level(Index)
                                ' Blank option numbers are skipped for panels only. Top trim and
                                ' tile options are copied even when blank.
                                If cPanel(I).sifdata.ONs(Index, JJ) <> "" Then
                                    If .OC(K) = "" Then
                                        .OC(K) = cPanel(I).sifdata.ONs(Index, JJ)
                                    Else
                                        .OC(K) += Environment.NewLine & cPanel(I).sifdata.ONs(Index, JJ) 'points to the panel option comment... (GTABEL)
                                    End If
                                    If .OD(K) = "" Then
                                        .OD(K) = cPanel(I).sifdata.ODs(Index, JJ)
                                    Else
                                        .OD(K) += Environment.NewLine & cPanel(I).sifdata.ODs(Index, JJ) 'points to the panel option Part Description... (GTABEL)
                                    End If
                                    If .UL(K) = "" Then
                                        .UL(K) = cPanel(I).sifdata.OLs(Index, JJ)
                                    Else
                                        .UL(K) += Environment.NewLine & cPanel(I).sifdata.OLs(Index, JJ) 'points to the panel option Unique Field... (GTABLE)
                                    End If
                                End If
                            Next JJ
                        Next Index
                    End With
                End If
            End If
        Next I
        '*********************
        For I = 0 To 14
            With cTile(I)
                ' Open_Back, Glazed_Back and Architectural_Glazed_Back tiles get no entry in the
                ' option list.
                If .Placed AndAlso (Not .Type = TSTPAD.TileTypes.Open_Back And Not .Type = TSTPAD.TileTypes.Glazed_Back _
                        And Not .Type = TSTPAD.TileTypes.Architectural_Glazed_Back) Then
                    If .GTable_Counter > 0 Then
                        K = K + 1
                        ReDim Preserve PanelOptionPreview(m)
                        ReDim Preserve PanelOptionPreview(m).PN(K)
                        ReDim Preserve PanelOptionPreview(m).OC(K)
                        ReDim Preserve PanelOptionPreview(m).OD(K)
                        ReDim Preserve PanelOptionPreview(m).UL(K)
                        ReDim Preserve PanelOptionPreview(m).Side(K)
                        ReDim Preserve PanelOptionPreview(m).IndexLevel(K)
                        With PanelOptionPreview(m)
                            .PN(K) = cTile(I).PartNumber
                            .Side(K) = mTileInfo.ConvertTileLocation_Str(cTile(I).PanelLocation)
                            .IndexLevel(K) = cTile(I).VeritcalPosition
                            For Index = 1 To cTile(I).GTable_Counter
                                For JJ = 1 To cTile(I).TileON_Level(Index)
                                    If .OC(K) = "" Then
                                        .OC(K) = cTile(I).sifData.ONs(Index, JJ)
                                    Else
                                        .OC(K) += Environment.NewLine & cTile(I).sifData.ONs(Index, JJ) 'points to the panel option comment... (GTABEL)
                                    End If
                                    If .OD(K) = "" Then
                                        .OD(K) = cTile(I).sifData.ODs(Index, JJ)
                                    Else
                                        .OD(K) += Environment.NewLine & cTile(I).sifData.ODs(Index, JJ) 'points to the panel option Part Description... (GTABEL)
                                    End If
                                    If .UL(K) = "" Then
                                        .UL(K) = cTile(I).sifData.OLs(Index, JJ)
                                    Else
                                        .UL(K) += Environment.NewLine & cTile(I).sifData.OLs(Index, JJ) 'points to the panel option Unique Field... (GTABLE)
                                    End If
                                Next JJ
                            Next Index
                        End With
                    End If
                End If
            End With
        Next I
        ' ItemCount holds the last index, not the count. It is -1 when nothing was added. In that
        ' case PanelOptionPreview(m) is resized here so that the slot exists.
        ReDim Preserve PanelOptionPreview(m)
        PanelOptionPreview(m).ItemCount = K
    End Sub

#Region "DoPrint"
    Private Sub DoPrint()
        Dim Done As Boolean
        ' Printing reads saved .pty files, so an unsaved new type is refused.
        If Not newType Then
            Done = cPrint.DoPrint()
            ' SelectedListIndex is updated even when DoPrint returns False.
            SelectedListIndex = cPB.SelectedListIndexToPrint
            If Done Then
                SetPrintVariables(cPB.TotalPanelTypeToPrint, cPB.SelectedTypesToPrint)
            End If
        Else
            MsgBox("To print, You must save this panel type.", MsgBoxStyle.Information)
        End If
    End Sub
#End Region

#Region "Print Preview outside panels only"
    Private Sub DoPrintPreview()
        'here for just outside panels print out only.
        Dim Index As Integer
        Dim PnlName As String

        ' Preview is only offered when panel 0 or panel 1 is visible.
        If cPanel(0).Visible = True Or cPanel(1).Visible = True Then
            If newType Then
                MsgBox("To print preview, You must save this panel type.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
                Exit Sub
            Else
                ' Only the current type's slot is filled. Slots left as Nothing compare equal to
                ' "" in SetPrintVariables and are skipped.
                ReDim SelectedTypes(lstTypesList.Items.Count - 1)
                PnlName = strPanelTypeName & ".pty"
                For Index = 0 To lstTypesList.Items.Count - 1
                    If PnlName = CStr(lstTypesList.Items(Index)) Then
                        SelectedTypes(Index) = PnlName
                        Exit For
                    End If
                Next
                ' Sizes the preview arrays for exactly one panel type.
                SelectedListIndex = 1
                Application.DoEvents()
                SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Builds "outside|inside" lists of tile tops, offset by -40, in tile index order. For example,
    ''' outside tops 60 and 100 with an inside top of 80 give "20,60|40". With no placed tiles, the
    ''' result is "|".
    ''' </summary>
    Private Function ColorTextLabelTop() As String
        'For storing the distance of each tile from the top.
        Dim Index As Integer
        Dim pnlINTile As Integer
        Dim pnlOUTile As Integer
        Dim Tile_distance_top_panel(14) As Integer
        Dim Tile_distance_top_pnlin(14) As Integer
        Dim PnlInName As String = ""
        Dim PnlOutName As String = ""
        Dim ctStr As String

        '*************************************************************
        'for storing the top position of each tile separated by commas. The outside and inside panels are separated with "|".
        For Index = 0 To 14
            If cTile(Index).Placed Then
                If cTile(Index).PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                    Tile_distance_top_pnlin(pnlINTile) = cTile(Index).Top - 40
                    If PnlInName = "" Then
                        PnlInName = CStr(Tile_distance_top_pnlin(pnlINTile))
                    Else
                        PnlInName += "," & CStr(Tile_distance_top_pnlin(pnlINTile))
                    End If
                    pnlINTile += 1
                Else
                    ' Every tile that is not inside lands here. ColorTextLabel, by contrast, only
                    ' takes tiles located exactly PanelOutside.
                    Tile_distance_top_panel(pnlOUTile) = cTile(Index).Top - 40
                    If PnlOutName = "" Then
                        PnlOutName = CStr(Tile_distance_top_panel(pnlOUTile))
                    Else
                        PnlOutName += "," & CStr(Tile_distance_top_panel(pnlOUTile))
                    End If
                    pnlOUTile += 1
                End If
            End If
        Next
        ctStr = PnlOutName & "|" & PnlInName
        Return ctStr

    End Function

    ''' <summary>
    ''' Same "outside|inside" layout as ColorTextLabelTop, holding colour or product codes in tile
    ''' index order.
    ''' </summary>
    Private Function ColorTextLabel() As String
        'For storing tile color name.
        Dim Index As Integer
        Dim pnlINTile As Integer
        Dim pnlOUTile As Integer
        Dim strTileNameOutSide(14) As String
        Dim strTileNameInside(14) As String
        Dim PnlInName As String = ""
        Dim PnlOutName As String = ""
        Dim Str_Part As String

        '*************************************************************
        'for storing color of tile string separated by commas. The outside and inside panels are separated with "|".
        For Index = 0 To 14
            If cTile(Index).Placed Then
                If cTile(Index).PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                    strTileNameInside(pnlINTile) = FindTileColorLabel(cTile(Index).ButtonColor, Index)
                    If PnlInName = "" Then
                        PnlInName = CStr(strTileNameInside(pnlINTile))
                    Else
                        PnlInName += "," & CStr(strTileNameInside(pnlINTile))
                    End If
                    pnlINTile += 1
                End If
                If cTile(Index).PanelLocation = TSTPAD.PanelLocations.PanelOutside Then
                    strTileNameOutSide(pnlOUTile) = FindTileColorLabel(cTile(Index).ButtonColor, Index)
                    If PnlOutName = "" Then
                        PnlOutName = CStr(strTileNameOutSide(pnlOUTile))
                    Else
                        PnlOutName += "," & CStr(strTileNameOutSide(pnlOUTile))
                    End If
                    pnlOUTile += 1
                End If
            End If
        Next
        Str_Part = PnlOutName & "|" & PnlInName
        Return Str_Part
    End Function

    ''' <summary>
    ''' pnlIndex is the inclusive upper bound of pnlTypeName. Array sizes come from
    ''' SelectedListIndex, not pnlIndex.
    ''' </summary>
    Public Sub SetPrintVariables(ByVal pnlIndex As Integer, ByVal pnlTypeName() As String)
        Dim Index As Integer
        Dim Fabrics As Integer
        ReDim str_Prj_Pnl_Name(SelectedListIndex - 1) 'should be same as pnlIndex. But I'm going to pass this sub 0.. the numbers of types of panel
        ' TileColorTextLabel and TileColorTextLabelTop are filled from index 1 (PanelCount). The
        ' other arrays are filled from index 0 (PanelCount - 1).
        ReDim TileColorTextLabel(SelectedListIndex)
        ReDim TileColorTextLabelTop(SelectedListIndex)
        ReDim PanelTypeBitmap(SelectedListIndex - 1)
        ReDim strFabricLegend(SelectedListIndex - 1, 1)
        ReDim Text_Notes(SelectedListIndex - 1, 2)
        ReDim TypeDescription(SelectedListIndex - 1)
        ReDim PanelOptionPreview(0)
        Preview = True
        ' PanelCount only advances for non-empty names, so the output arrays have no gaps.
        Dim PanelCount As Integer = 1
        For Index = 0 To pnlIndex
            If pnlTypeName(Index) <> "" Then
                ' A failed load jumps to label 1. This skips the remaining types and the preview.
                If Load_PTY(strTheProjectPath & "\" & pnlTypeName(Index)) = False Then GoTo 1
                ' Load_PTY replaces the form's panel and tile state. Everything below reads the
                ' type just loaded, so these steps must stay inside the loop after the load.
                Application.DoEvents()
                str_Prj_Pnl_Name(PanelCount - 1) = strTheProjectPath & "\" & strPanelTypeName & ".bmp"
                TypeDescription(PanelCount - 1) = cPanel(0).TypeDescription
                TileColorTextLabel(PanelCount) = ColorTextLabel()
                TileColorTextLabelTop(PanelCount) = ColorTextLabelTop()
                PanelTypeBitmap(PanelCount - 1) = cCopy.GetFormImage(pnlDesign)
                SetupPanelOptionStructure(PanelCount - 1)
                For Fabrics = 0 To 1
                    strFabricLegend(PanelCount - 1, Fabrics) = FabricColorLegend()
                Next
                For Fabrics = 0 To 2
                    Text_Notes(PanelCount - 1, Fabrics) = Text_Note(Fabrics)
                Next
                PanelCount += 1
                ' Refreshes bmpPanelType for the loaded type after the design capture.
                PicturePanelType()
            End If
        Next
        ' The form stays hidden while the preview is shown.
        Visible = False
        ShowPrintPreview(SelectedListIndex)
        Visible = True
1:
        Preview = False
    End Sub

    ''' <summary>
    ''' Tiles tagged "Fabric" return a colour name, and all others return a product code.
    ''' Tag.ToString throws if the tile's Tag is Nothing.
    ''' </summary>
    Private Function FindTileColorLabel(ByVal TilesColor As Color,
                                    ByVal Index As Integer) As String
        Dim position As Short
        Dim tCol As Color
        Dim TmpColorName As String
        Dim tileType As TSTPAD.TileTypes
        Dim strColorText As String

        tCol = TilesColor
        tileType = cTile(Index).Type
        TmpColorName = cTile(Index).Tag.ToString

        If TmpColorName = "Fabric" Then
            strColorText = ""
            For position = 1 To 10
                ' Colours are matched by their ToString text. A named colour and an ARGB colour
                ' with the same value give different text, so they do not match. No match among
                ' positions 1..10 returns "".
                If tCol.ToString = ColorColor(position).ToString Then
                    strColorText = ColorText(position)
                    Exit For
                End If
            Next position
            Return strColorText
        End If

        'Product Code short is starting here
        Select Case tileType
            ' Power has no code and falls through to the final Return "".
            Case TSTPAD.TileTypes.Power
            Case TSTPAD.TileTypes.Glazed
                Return ("GLZD")
            Case TSTPAD.TileTypes.Open
                Return ("OPEN")
            Case TSTPAD.TileTypes.Glazed_Back
                Return ("GLZD-BK")
            Case TSTPAD.TileTypes.Open_Back
                Return ("OPEN-BK")
            Case TSTPAD.TileTypes.Accessory 'Hutch seperator
                Return ("ACSRY")
            Case TSTPAD.TileTypes.Perforated
                Return ("PERFRD")
            Case TSTPAD.TileTypes.Architectural
                Return ("ARCHTC")
            Case TSTPAD.TileTypes.Wood '" WOOD Insert"
                Return ("WOOD")
            Case TSTPAD.TileTypes.Laminate
                Return ("LAMNT")
            Case TSTPAD.TileTypes.BaseBoard
                Return ("BSBRD") 'baseBoard
            Case TSTPAD.TileTypes.Whiteboard
                Return ("WHTBRD")
            Case TSTPAD.TileTypes.Architectural_Glazed
                Return ("ARCH-GLZ")
            ' Shares the Glazed_Back code.
            Case TSTPAD.TileTypes.Architectural_Glazed_Back
                Return ("GLZD-BK")
            Case TSTPAD.TileTypes.Painted
                Return ("PNT")
            Case Else
                Return ("")
        End Select
        Return ""
    End Function

    Private Sub btnSaveType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveType.Click
        SaveFiles(False)
    End Sub

    Private Sub ShowPanelOption()
        ' TopMost is dropped while the dialog is open, then restored from boolAlwaysOnTop.
        TopMost = False
        Dim FrmOP As New frmOptionsPanel
        FrmOP.ShowDialog()
        If boolAlwaysOnTop Then
            TopMost = True
        Else
            TopMost = False
        End If
        ' The list is emptied first, so the part numbers below are added without duplicate checks.
        ClearPartnumberList() 'This will empty the parts structure in the PANELASSYPARTS array and make the array empty and once I have cleared it, I can put only the parts I need instead of checking for duplicates

        ' Panel 0 is always recalculated. Panels 1..4 are only recalculated when their outside
        ' panel is visible.
        cPanel(0).TFR = mPanelInfo.TFR_Value(cPanel(0).Type)
        cPanel(0).PartNumber = mPanelInfo.FindPartNumber_Panel(cPanel(0).Type, cPanel(0).pHeightSTR, "xx") 'gets and applies the part number to the correct field for the pnais
        SetListPanelPartnumber(0, CStr(cPanel(0).PartNumber)) 'This will list the complete partnumber in the proper array location based on the panels number .. i.e. 3rd panel = 2

        If Outsidepanel(1).Visible = True Then
            cPanel(1).TFR = mPanelInfo.TFR_Value(cPanel(1).Type)
            cPanel(1).PartNumber = mPanelInfo.FindPartNumber_Panel(cPanel(1).Type, cPanel(1).pHeightSTR, "xx") 'Has to find the part number for the modesty panels too but it does not apply it to the window text or assign it to the variable  here because there is no need to do so
            SetListPanelPartnumber(1, CStr(cPanel(1).PartNumber))
        End If
        If Outsidepanel(2).Visible = True Then
            cPanel(2).TFR = mPanelInfo.TFR_Value(cPanel(2).Type)
            cPanel(2).PartNumber = mPanelInfo.FindPartNumber_Panel(cPanel(2).Type, cPanel(2).pHeightSTR, "xx") 'Has to find the part number for the modesty panels too but it does not apply it to the window text or assign it to the variable  here because there is no need to do so
            SetListPanelPartnumber(2, CStr(cPanel(2).PartNumber))
        End If
        If Outsidepanel(3).Visible = True Then
            cPanel(3).TFR = mPanelInfo.TFR_Value(cPanel(3).Type)
            cPanel(3).PartNumber = mPanelInfo.FindPartNumber_Panel(cPanel(3).Type, cPanel(3).pHeightSTR, "xx") 'Has to find the part number for the modesty panels too but it does not apply it to the window text or assign it to the variable  here because there is no need to do so
            SetListPanelPartnumber(3, CStr(cPanel(3).PartNumber))
        End If
        If Outsidepanel(4).Visible = True Then
            cPanel(4).TFR = mPanelInfo.TFR_Value(cPanel(4).Type)
            cPanel(4).PartNumber = mPanelInfo.FindPartNumber_Panel(cPanel(4).Type, cPanel(4).pHeightSTR, "xx") 'Has to find the part number for the modesty panels too but it does not apply it to the window text or assign it to the variable  here because there is no need to do so
            SetListPanelPartnumber(4, CStr(cPanel(4).PartNumber))
        End If
        SetPanelOptionLabel()

        'added Top trim option.  Display top trim option for selection in the popup menu.

        If cPanel(0).TopTrim = cTALNEDORPanel.TopTrims.N Then
            With cPanel(0)
                .TopTrimOption = Nothing
                .TopTrimON_Counter = 0
                .TopTrim_Gtable_Counter = 0
                .TopTrimON_Level = Nothing
            End With
            picTopTrimOption.Image = Nothing
        Else
            ' TopTrimOption is True only while the catalog view runs for the top trim.
            TopTrimOption = True
            If mDeclare.Cancel = False Then
                mDeclare.Cancel = False
                CatalogView_Panel(0, boolCatalogView, False)
            End If

            ' Cancel is checked again after the catalog view. If it is set, it is reset and the
            ' options are marked incomplete.
            If mDeclare.Cancel = True Then
                mDeclare.Cancel = False
                IncompleteOptions(False, 0)
            End If
            TopTrimOption = False
        End If
    End Sub

    Private Sub PanelOptions_Click(sender As Object, e As EventArgs) Handles paneloptions0.Click, PanelOptions1.Click, PanelOptions2.Click
        ShowPanelOption()
    End Sub

    Private Sub PanelOptions_MouseLeave(sender As Object, e As EventArgs) Handles paneloptions0.MouseLeave, PanelOptions1.MouseLeave, PanelOptions2.MouseLeave
        Dim index As Integer
        ' Each PictureBox's Tag holds its index into PanelOptions. CInt throws if a Tag is not
        ' numeric.
        index = CInt(CType(sender, PictureBox).Tag)
        CType(sender, Control).Cursor = Cursors.Default

        With PanelOptions(index)
            .Image = My.Resources.Page_Corner1
            .Height = 16
            ' Collapsed state: 16 high at Left 265. MouseMove expands it to 31 high at Left 190,
            ' 75 pixels further left.
            .Left = 265
        End With
        Status_Text_Icon("", Nothing)

    End Sub

    Private Sub PanelOptions_MouseMove(sender As Object, e As MouseEventArgs) Handles paneloptions0.MouseMove, PanelOptions1.MouseMove, PanelOptions2.MouseMove
        Dim index As Integer
        index = CInt(CType(sender, PictureBox).Tag)

        With PanelOptions(index)
            .Image = My.Resources.Page_Corner2
            .Height = 31
            .Left = 190
        End With
        Status_Text_Icon("Click to select panel options", Nothing)

        CType(sender, Control).Cursor = Cursors.Hand
    End Sub
End Class
