' Imports panel types from a chosen .mdb file into this form's panel and tile model, shows catalog
' and option views for panels and tiles, and lets the user insert copies of a tile by mouse.
' Import rebuilds the design once for each matching panel type, saves it, and then refreshes part
' numbers, tabs and completion icons. Where frames, top trims or tiles end up with no options,
' IncompleteOptions and IncompleteOptions_Tile give them a single placeholder option marked "??".
' Tile insertion relies on form state shared across handlers, set in this order: CaptureTile sets
' Captured and Captured_Index, holding Ctrl sets CtrL_Down, mouse moves set Insert_Level and
' Ctrl_Insert through BadInsertionPoint and InsertStatus, and a left click runs InsertTile only
' when all three flags are true.
Imports PanelBuilderLib
Imports DragButtonLib


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Lets the user pick an .mdb file, loads its panel types, and replays each selected type into
    ''' the design. Every early exit jumps to end_import_mDB, so the Finally block still resets the
    ''' status bar, cursor and Wait flag.
    ''' </summary>
    Private Sub mnuImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuImport.Click
        Try
            Dim dlgOpen As OpenFileDialog
            Dim mdbPos As Integer
            Dim addOnPanels As Integer
            Dim tileStart As Integer
            Dim typeToImport As Integer
            Dim addOnToImport As Integer
            Dim tileNumber As Integer
            Dim lastslash As Integer

            ' The dialog opens in the folder used last, because strTheMDBPath is updated further
            ' down whenever a valid file is chosen.
            dlgOpen = New System.Windows.Forms.OpenFileDialog
            With dlgOpen
                .DefaultExt = "mdb"
                .Title = "Open mdb file for importing panel types"
                .FileName = ""
                .Filter = "mdb files (*. mdb) |*.mdb|All files (*.*)|*.*"
                .InitialDirectory = strTheMDBPath

                If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    If .FileName <> "" Then
                        ' Only checks that ".mdb", in any letter case, occurs somewhere in the
                        ' path. Otherwise importFileName is cleared (see the Else below).
                        mdbPos = InStrRev(.FileName, ".mdb", -1, CompareMethod.Text)
                        If mdbPos > 0 Then
                            importFileName = .FileName.Replace(IO.Path.DirectorySeparatorChar, "\"c)
                            lastslash = InStrRev(importFileName, "\")
                            ' InStrRev is 1-based, so lastslash - 1 is the 0-based index of the
                            ' last backslash and the Substring ends just before it. Example:
                            ' "C:\data\x.mdb" gives lastslash = 8 and Substring(0, 7) = "C:\data".
                            strTheMDBPath = importFileName.Substring(0, lastslash - 1)

                            ' A new data module replaces the shared one, so the table row counts
                            ' below all come from the chosen file.
                            cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
                            dsPanelTypes = cXpressPanelTypeData.DataModule.GetPanelTypes()

                            ' The selection dialog opens only when the file holds at least one
                            ' panel type. An empty file shows the error and skips the import
                            ' entirely.
                            If mXPressPanelTypeData.tableRows("panelTypes") > 0 Then
                                frmImporting.ShowDialog()
                            Else
                                MsgBox("No panel type found in the file - '" & importFileName & "'", MsgBoxStyle.Critical, "Importing panel types")
                                GoTo end_import_mDB
                            End If

                            ' These values are read only after the selection dialog has closed.
                            ' Cancel is cleared before leaving so that the next import does not
                            ' begin already cancelled.
                            If ImportPanelTypeIndex < 0 Or Cancel = True Then
                                Cancel = False
                                GoTo end_import_mDB
                            End If

                            Status_Text_Icon("Importing panel type...", My.Resources.Button_Green)
                            Cursor = System.Windows.Forms.Cursors.WaitCursor
                            'set wait flag is true
                            Wait = True

                            ' Both row counts are read once, before the loop. They bound the
                            ' element and add-on scans that run for each imported type.
                            tileStart = mXPressPanelTypeData.tableRows("TypeElements")
                            addOnPanels = mXPressPanelTypeData.tableRows("AddOnPanels")

                            ' The upper bound is inclusive. A type is imported only when its
                            ' selected name matches column 0 of the frame row at the same index.
                            ' Each match clears the design and saves it before the next match, so
                            ' every matching type ends up in its own saved file.
                            For typeToImport = 0 To ImportPanelTypeIndex
                                If ImportPanelTypeName(typeToImport) = PanelFrameData(0, typeToImport) Then
                                    ClearAll()

                                    mXPressPanelTypeData.ImportingPanelFrame(typeToImport)

                                    mXPressPanelTypeData.ImportingPanelFrameOptions(typeToImport)

                                    ' With no frame options imported, the frame gets a placeholder
                                    ' option, which marks the panel incomplete and not blank.
                                    If cPanel(0).FrameON_Counter = 0 Then
                                        IncompleteOptions(True, 0)
                                    End If

                                    mXPressPanelTypeData.ImportingToptrimOptions(typeToImport)

                                    ' The top trim gets the same placeholder treatment when no
                                    ' top-trim options were imported.
                                    If cPanel(0).TopTrimON_Counter = 0 Then
                                        IncompleteOptions(False, 0)
                                    End If

                                    ' Tiles are cleared only after the frame and trim are set up,
                                    ' and before the elements that belong to this type are loaded.
                                    ClearAllTiles()

                                    ' Scans every element row in the file and loads only those
                                    ' whose column 0 names the current type. Rows from other types
                                    ' are skipped.
                                    For tileNumber = 0 To tileStart - 1
                                        If ImportPanelTypeName(typeToImport) = PanelElementData(0, tileNumber) Then
                                            mXPressPanelTypeData.ImportingElementType(tileNumber)
                                        End If
                                    Next

                                    'add Frame If needed
                                    SetBaseFrameInfo(cPanel(0).Type, False)

                                    'set correct panel type label, if incomplete options, says so 
                                    SetPanelOptionLabel()

                                    ' Add-on rows are matched by type name in the same way. Both
                                    ' indexes are passed so the options can be read for this type
                                    ' and this add-on.
                                    If addOnPanels > 0 Then
                                        'send down both indexes (1st for importing type index, 2nd for add-on importing type index
                                        For addOnToImport = 0 To addOnPanels - 1
                                            If ImportPanelTypeName(typeToImport) = PanelAddOnData(0, addOnToImport) Then
                                                ImportingAddOnFrame(addOnToImport)
                                                mXPressPanelTypeData.ImportingAddOnPanelOptions(typeToImport, addOnToImport)
                                                ' The add-on's frame is found through
                                                ' cPanel(0).StackOnCount, which is read after
                                                ' ImportingAddOnFrame, so the check applies to the
                                                ' panel that was just stacked.
                                                If cPanel(cPanel(0).StackOnCount).FrameON_Counter = 0 Then
                                                    IncompleteOptions(True, cPanel(0).StackOnCount)
                                                End If
                                            End If
                                        Next
                                    End If

                                    ' Walks the 15 tile slots, 0 to 14. Only tiles flagged as
                                    ' imported are checked for options, snapped and given a glazed
                                    ' back.
                                    For tileNumber = 0 To 14
                                        With cTile(tileNumber)
                                            If .Imported Then

                                                If .TileON_Counter = 0 Then
                                                    IncompleteOptions_Tile(tileNumber)
                                                End If

                                                SnapTileIntoPlace(tileNumber, .PanelLocation)

                                                If .Type = GaldaLinPAD.TileTypes.Pass_Through Or _
                                                    .Type = GaldaLinPAD.TileTypes.Architectural_Glazed Or _
                                                    .Type = GaldaLinPAD.TileTypes.Glazed_Centered Or _
                                                    .Type = GaldaLinPAD.TileTypes.Glazed_Double Then

                                                    ' Pass-through and glazed tiles also need their
                                                    ' matching piece on the opposite side, which is
                                                    ' placed here after the tile snaps into place.
                                                    PlaceGlazeOpenBack(tileNumber)

                                                End If

                                            End If
                                            ' The flag is cleared for every slot, imported or not,
                                            ' so the next matching type starts its pass with no
                                            ' stale marks.
                                            .Imported = False
                                        End With
                                    Next tileNumber

                                    ' Saves each imported type before the loop can call ClearAll
                                    ' for the next match.
                                    SaveFiles(True)

                                    txtPanelTypeDescription.Text = cPanel(0).TypeDescription

                                    cboTypes.Text = strPanelTypeName

                                End If
                            Next
                            ' Part numbers are assigned once, after all types are imported. The
                            ' tab and icon updates below reflect the type imported last.
                            AssignAllPartNumber()

                            TabG_5.Checked = True
                            If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel Then
                                tbModular.Focus()
                                tbModular.BringToFront()
                            ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then
                                tbSuper.BringToFront()
                            ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel Then
                                tbPower.BringToFront()
                            ElseIf cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel Then
                                tbStandard.BringToFront()
                            End If


                            ' Panels 0 to 4 show Complete only when they are flagged complete and
                            ' have at least one frame option. A placeholder from IncompleteOptions
                            ' sets Complete to False, so it shows Incomplete.
                            For addOnToImport = 0 To 4
                                If cPanel(addOnToImport).Complete And cPanel(addOnToImport).FrameON_Counter > 0 Then
                                    outsidePic(addOnToImport).Image = My.Resources.Complete
                                Else
                                    outsidePic(addOnToImport).Image = My.Resources.Incomplete
                                End If
                            Next

                            If cPanel(0).TopTrimON_Counter > 0 And cPanel(0).TopTrimOptionComplete Then
                                picTopTrimOption.Image = My.Resources.Complete
                            Else
                                picTopTrimOption.Image = My.Resources.Incomplete
                            End If

                        Else
                            ' A chosen file whose path lacks ".mdb" clears importFileName and
                            ' imports nothing.
                            importFileName = Nothing
                        End If
                    End If
                End If

' Both GoTo statements land here, inside the Try, so the Finally block still runs.
end_import_mDB:
            End With

        Catch exception As System.Exception
            ' Errors are reported with their full stack text, and the Finally block still restores
            ' the UI state.
            MsgBox(exception.Message & vbCr & exception.ToString, MsgBoxStyle.Information, "ProjectPanel for Selrilia Euro T/O/S")
        Finally
            Status_Text_Icon("", Nothing)
            Cursor = System.Windows.Forms.Cursors.Default
            Wait = False
        End Try

    End Sub

    ''' <summary>
    ''' With CatalogView True, opens the catalog reader for either the top trim or the panel frame,
    ''' picked by the form-level TopTrimOption flag, and then refreshes the matching status icon.
    ''' With CatalogView False, the options are replaced with the incomplete placeholder for
    ''' editing.
    ''' </summary>
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal CatalogView As Boolean = True, Optional ByVal edition As Boolean = False)

        If CatalogView Then
            If TopTrimOption Then
                ' A top trim of N skips the catalog entirely and leaves the icon unchanged.
                If cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N Then

                    GetCatalogReader(index, lblTopTrim.Text, "90", True, True, edition)

                    If cPanel(0).TopTrimON_Counter > 0 Then
                        If cPanel(0).TopTrimOptionComplete Then
                            picTopTrimOption.Image = My.Resources.Complete
                        Else
                            picTopTrimOption.Image = My.Resources.Incomplete
                        End If
                    Else
                        ' If the reader leaves no options, the trim is forced incomplete so a
                        ' stale Complete flag cannot show a green icon.
                        cPanel(0).TopTrimOptionComplete = False
                        picTopTrimOption.Image = My.Resources.Incomplete
                    End If

                End If
            Else
                GetCatalogReader(index, cPanel(index).PartNumber, "90", True, False, edition)

                If cPanel(index).FrameON_Counter > 0 Then
                    If cPanel(index).Complete Then
                        outsidePic(index).Image = My.Resources.Complete
                    Else
                        outsidePic(index).Image = My.Resources.Incomplete
                    End If
                Else
                    ' The same rule applies to a panel frame: zero options always means
                    ' incomplete, whatever Complete held before.
                    cPanel(index).Complete = False
                    outsidePic(index).Image = My.Resources.Incomplete
                End If

            End If
        Else
            'editing options for catalog (panel)
            If TopTrimOption Then
                IncompleteOptions(False, 0)
                picTopTrimOption.Image = My.Resources.Incomplete
            Else
                IncompleteOptions(True, index)
                'edit options arrow
                cPanel(index).Complete = False
                outsidePic(index).Image = My.Resources.Incomplete
            End If
        End If

    End Sub

    ''' <summary>
    ''' Replaces a frame's or top trim's options with one placeholder row ("??", "INCOMPLETE
    ''' OPTIONS"). The arrays are sized (1) and (1,1) and only index 1 is filled, so index 0 is left
    ''' unused. Setting the counters to 1 means the placeholder counts as one option.
    ''' </summary>
    Private Sub IncompleteOptions(ByVal isFrame As Boolean, ByVal [Index] As Integer)
        Dim pp As cGaldaLinPanel = cPanel(Index)

        If Not isFrame Then
            With pp

                .TopTrimON_Counter = 1
                .TopTrim_Gtable_Counter = 1

                ' The tooltip text comes from panel 0's top trim, whichever Index is passed.
                .TopTrimOption.PD = TopTrimOptionToolTip(cPanel(0).TopTrim, "09")

                ReDim .TopTrimON_Level(1)
                ReDim .TopTrimOption.ONs(1, 1)
                ReDim .TopTrimOption.ODs(1, 1)
                ReDim .TopTrimOption.OGs(1, 1)
                ReDim .TopTrimOption.OLs(1, 1)

                .TopTrimON_Level(1) = 1
                .TopTrimOption.ONs(1, 1) = "??"
                .TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .TopTrimOption.OGs(1, 1) = ""
                .TopTrimOption.OLs(1, 1) = ""

                picTopTrimOption.Image = My.Resources.Incomplete


            End With
        Else
            With pp

                .FrameON_Counter = 1
                .GTable_Counter = 1

                ' The frame tooltip is built from panel 0's type and height string, whichever
                ' Index is passed.
                .sifData.PD = PanelDescriptionToolTip(cPanel(0).Type, cPanel(0).pHeightSTR, "09")

                ReDim .FrameON_Level(1)
                ReDim .sifData.ONs(1, 1)
                ReDim .sifData.ODs(1, 1)
                ReDim .sifData.OGs(1, 1)
                ReDim .sifData.OLs(1, 1)

                .FrameON_Level(1) = 1
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                ' The frame branch sets Complete to False. The top-trim branch above leaves
                ' TopTrimOptionComplete unchanged.
                .Complete = False
                .sifData.OGs(1, 1) = ""
                .sifData.OLs(1, 1) = ""

                outsidePic(index).Image = My.Resources.Incomplete

            End With
        End If
    End Sub

    ''' <summary>
    ''' Opens the catalog for the selected panel in edition mode. If panel 0 is selected but hidden,
    ''' it falls back to panel 1, and it does nothing when neither panel is visible.
    ''' </summary>
    Private Sub mnuCatalogView_Panel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Panel.Click

        If selectedPanelIndex = 0 Then
            If Not cPanel(0).Visible Then
                If cPanel(1).Visible Then
                    selectedPanelIndex = 1
                Else
                    Exit Sub
                End If
            End If
        End If

        CatalogView_Panel(selectedPanelIndex, True, True)

        ' Reset after the call, so a later catalog request handles the panel frame unless
        ' TopTrimOption is set again first.
        TopTrimOption = False

        'catalgo view (true means cataog view / false means edit)
    End Sub

    ''' <summary>
    ''' Opens the catalog for the current tile. The last argument, edition, is True only when the
    ''' tile already has options.
    ''' </summary>
    Private Sub mnuCatalogView_Tile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Tile.Click

        If cTile(IntcurrentTile).TileON_Counter > 0 Then
            GetCatalogReader(IntcurrentTile, cTile(IntcurrentTile).PartNumber, "90", False, False, True)
        Else
            GetCatalogReader(IntcurrentTile, cTile(IntcurrentTile).PartNumber, "90", False, False, False)
        End If

        ' The counter is checked again because the catalog reader may have changed the tile's
        ' options.
        If cTile(IntcurrentTile).TileON_Counter > 0 Then

            If cTile(IntcurrentTile).Type = GaldaLinPAD.TileTypes.Access_Door Or _
                cTile(IntcurrentTile).Type = GaldaLinPAD.TileTypes.Split_Access_Door Then

                'be sure u overwrite value in individual class
                'taken care in this line since this method is called from class cTile
                cTile(IntcurrentTile).FinishStyle = TileFinishStyle(IntcurrentTile)

                ' Access doors redraw their image after FinishStyle is refreshed, since the finish
                ' may have changed in the catalog.
                AssignTileImage(IntcurrentTile)
            End If

        Else
            ' A tile left with no options is marked incomplete.
            cTile(IntcurrentTile).Complete = False
        End If

    End Sub

#Region " MouseMove "

    ''' <summary>
    ''' Sets Ctrl_Insert, which InsertTile requires, and returns the matching cursor: custom cursor
    ''' 5 when the point is rejected and 7 when it is accepted.
    ''' </summary>
    Private Function InsertStatus(ByVal goodPoint As Boolean) As Cursor

        If Not goodPoint Then
            Ctrl_Insert = False
            Status_Text_Icon("Cannot insert tile.", My.Resources.Button_Red)
            Return cCursors.customCursors(5)
        Else
            Ctrl_Insert = True
            Status_Text_Icon("Click to insert tile.", My.Resources.Button_Green)
            Return cCursors.customCursors(7)
        End If

    End Function

    ''' <summary>
    ''' First step of insertion. After this call the mouse-move handlers validate positions for the
    ''' tile at Index, and clicks can insert copies of it.
    ''' </summary>
    Public Sub CaptureTile(ByVal Index As Integer)
        Captured_Index = Index
        Captured = True
    End Sub

    ''' <summary>
    ''' Validates the captured tile's position over inside panel index while Ctrl is held. The mouse
    ''' point is turned into design coordinates by adding the panel's own offset and
    ''' panelLeft/panelTop. Example: ex = 10, Left = 30, panelLeft = 100 gives X1 = 140, and a
    ''' 50-wide tile gives X2 = 190.
    ''' </summary>
    Private Sub InsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)
        Dim InsideP_X1, InsideP_X2, InsideP_Y1, InsideP_Y2 As Integer
        Dim InsideP_Top, InsideP_Bottom, InsideP_Left, InsideP_Right As Integer

        Insidepanel(index).Cursor = Cursors.Default

        If Not Captured Then
            Status_Text_Icon("Right click for options.", Nothing)
        Else
            Status_Text_Icon("Inserting element...", Nothing)

            Insidepanel(index).Focus()

            InsideP_X1 = ex + Insidepanel(index).Left + panelLeft
            InsideP_X2 = InsideP_X1 + cTile(Captured_Index).Width
            InsideP_Y1 = ey + Insidepanel(index).Top + panelTop
            InsideP_Y2 = InsideP_Y1 + cTile(Captured_Index).Height

            InsideP_Top = Insidepanel(index).Top + panelTop
            InsideP_Bottom = InsideP_Top + Insidepanel(index).Height
            InsideP_Left = Insidepanel(index).Left + panelLeft
            InsideP_Right = InsideP_Left + Insidepanel(index).Width

            If CtrL_Down Then
                Insert_Level = CheckTileLevel(InsideP_Y1)
                Status_Text_Icon(CInt(Insert_Level), Nothing)

                ' The tile must fit vertically: its top must be strictly below the panel top, and
                ' its bottom no lower than the panel bottom.
                If InsideP_Y1 > InsideP_Top And InsideP_Y2 <= InsideP_Bottom Then
                    StatusBar.Items(2).Text = CInt(Insert_Level)
                    StatusBar.Items(1).Text = "Inside"
                    ' Pass-through and glazed tiles are always refused on the inside, even at a
                    ' valid point.
                    If cTile(Captured_Index).Type = GaldaLinPAD.TileTypes.Pass_Through Or _
                        cTile(Captured_Index).Type = GaldaLinPAD.TileTypes.Architectural_Glazed Or _
                        cTile(Captured_Index).Type = GaldaLinPAD.TileTypes.Glazed_Centered Or _
                        cTile(Captured_Index).Type = GaldaLinPAD.TileTypes.Glazed_Double Then

                        Insidepanel(index).Cursor = InsertStatus(False)

                    ElseIf BadInsertionPoint(InsideP_X1, InsideP_Y1, InsideP_Y2) Then
                        Insidepanel(index).Cursor = InsertStatus(False)
                    Else
                        Insidepanel(index).Cursor = InsertStatus(True)
                    End If
                Else
                    ' Out of bounds, the form cursor is changed, not the panel's, and Ctrl_Insert
                    ' is cleared, so a click will not insert.
                    Cursor = InsertStatus(False)
                End If
            Else
                Cursor = Cursors.Arrow
            End If
        End If

        ' Runs on every move, whether or not a tile is captured.
        UpdateFrameProperty(index)

    End Sub

    Private Sub InsidePanel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_0.MouseMove, InsidePanel_4.MouseMove, InsidePanel_1.MouseMove, InsidePanel_3.MouseMove, InsidePanel_2.MouseMove
        ' Each inside panel's Tag holds its panel index as text.
        InsidePanelMouseMove(ConvertStrToInt(DirectCast(sender, Control).Tag.ToString), e.X, e.Y)
    End Sub

    Private Sub InsideR_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsideR.MouseMove
        ' InsideR points are shifted by InsideR's own offset and then handled as points on inside
        ' panel 0.
        InsidePanelMouseMove(0, e.X + InsideR.Left, e.Y + InsideR.Top)
    End Sub

#End Region

#Region "Insert_Click"
    ''' <summary>
    ''' Any mouse press selects the panel from its Tag. Only the left button tries to insert.
    ''' </summary>
    Private Sub InsidePanel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_0.MouseDown, InsidePanel_4.MouseDown, InsidePanel_1.MouseDown, InsidePanel_3.MouseDown, InsidePanel_2.MouseDown, InsideR.MouseDown
        selectedPanelIndex = ConvertStrToInt(DirectCast(sender, Control).Tag.ToString)

        If e.Button = Windows.Forms.MouseButtons.Left Then
            InsertTile(GaldaLinPAD.PanelLocations.PanelInside)
        End If
    End Sub

    ''' <summary>
    ''' Places a copy of the captured tile at the level found during the last mouse move. Nothing
    ''' happens unless a tile is captured, Ctrl is held, and the last move accepted the point.
    ''' Captured stays set, so repeated clicks can insert more copies.
    ''' </summary>
    Private Sub InsertTile(ByVal TheLocation As GaldaLinPAD.PanelLocations)
        Dim index As Short
        'Inserting element
        If Captured And CtrL_Down And Ctrl_Insert Then
            index = mTileInfo.FindAvailableTileIndex()
            ' FindAvailableTileIndex returns 100 when no free slot remains.
            If index = 100 Then
                MsgBox("Ran out of tiles to insert.", MsgBoxStyle.Critical, "  Could Not Find Available Tile")
                GoTo Not_tile
            End If
            With cTile(index)
                ' Type, height, images, styles and option data are all copied from the captured
                ' tile, so the new tile starts with the same options and completion state.
                .Index = index

                .Enabled = True
                .Type = cTile(Captured_Index).Type
                .TileHeight = cTile(Captured_Index).TileHeight
                .ButtonColor = cTile(Captured_Index).ButtonColor

                .Level = Insert_Level
                .PanelLocation = TheLocation

                .Picture = cTile(Captured_Index).Picture
                .Patterns = cTile(Captured_Index).Patterns
                .GlazingStyles = cTile(Captured_Index).GlazingStyles
                .ArchitecturalStyles = cTile(Captured_Index).ArchitecturalStyles
                .FinishStyle = cTile(Captured_Index).FinishStyle

                .TileON_Counter = cTile(Captured_Index).TileON_Counter
                .sifData = cTile(Captured_Index).sifData
                .GTable_Counter = cTile(Captured_Index).GTable_Counter
                .TileON_Level = cTile(Captured_Index).TileON_Level
                .TileOptions = cTile(Captured_Index).TileOptions
                .TileOptionDescriptions = cTile(Captured_Index).TileOptionDescriptions

                ' Location and level must already be set here, because the snap uses the new
                ' tile's PanelLocation and Level.
                SnapTileIntoPlace(index, TheLocation)
                .Complete = cTile(Captured_Index).Complete

                .BringToFront()
                .Visible = True
            End With

            If cTile(Captured_Index).Type = GaldaLinPAD.TileTypes.Pass_Through Or _
                cTile(Captured_Index).Type = GaldaLinPAD.TileTypes.Architectural_Glazed Or _
                cTile(Captured_Index).Type = GaldaLinPAD.TileTypes.Glazed_Centered Or _
                cTile(Captured_Index).Type = GaldaLinPAD.TileTypes.Glazed_Double Then

                ' A glazed or pass-through insert replaces any tile on the opposite side (100
                ' means none) with its own open back.
                GlazedBackIndex = FindTile_OppositeSide_Index(index)

                If GlazedBackIndex <> 100 Then
                    mTileInfo.ClearTile(GlazedBackIndex)
                End If

                PlaceGlazeOpenBack(index)
                ' GlazedBackIndex is shared form state and is reset once the back has been placed.
                GlazedBackIndex = 0
            End If

        End If
Not_tile:

    End Sub
#End Region

    ''' <summary>
    ''' Same as the inside handler, but it inserts at the outside location and also handles
    ''' OutsideR.
    ''' </summary>
    Private Sub OutPanel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_1.MouseDown, OutsidePanel_2.MouseDown, OutsidePanel_3.MouseDown, OutsidePanel_4.MouseDown, OutsidePanel_0.MouseDown, OutsideR.MouseDown
        selectedPanelIndex = ConvertStrToInt(DirectCast(sender, Control).Tag.ToString)

        If e.Button = Windows.Forms.MouseButtons.Left Then
            InsertTile(GaldaLinPAD.PanelLocations.PanelOutside)
        End If
    End Sub

#Region " MouseMove "

    Private Sub lblPanelOut_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPanelOut1.MouseMove, lblPanelOut2.MouseMove, lblPanelOut3.MouseMove, lblPanelOut4.MouseMove, lblPanelOut0.MouseMove
        Dim panelIndex As Integer = ConvertStrToInt(DirectCast(sender, Control).Tag.ToString)
        Dim OutsideP_X1, OutsideP_Y1 As Integer

        ' The label's point is shifted by the label's position and then handled as a point on the
        ' outside panel with the same index.
        OutsideP_X1 = e.X + lblpanelout(panelIndex).Left
        OutsideP_Y1 = e.Y + lblpanelout(panelIndex).Top

        OutsidePanelMouseMove(panelIndex, OutsideP_X1, OutsideP_Y1)

        UpdateFrameProperty(panelIndex)

    End Sub


    ''' <summary>
    ''' Same validation as InsidePanelMouseMove for the outside face, except that glazed and
    ''' pass-through tiles are not refused here.
    ''' </summary>
    Private Sub OutsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)
        Dim OutsideP_X1, OutsideP_X2, OutsideP_Y1, OutsideP_Y2 As Integer
        Dim OutsideP_Top, OutsideP_Bottom, OutsideP_Left, OutsideP_Right As Integer

        Outsidepanel(index).Cursor = Cursors.Default
        If Not Captured Then
            Status_Text_Icon("Right click for options.", Nothing)
        Else
            Outsidepanel(index).Focus()
            OutsideP_X1 = ex + Outsidepanel(index).Left + panelLeft
            OutsideP_X2 = OutsideP_X1 + cTile(Captured_Index).Width
            OutsideP_Y1 = ey + Outsidepanel(index).Top + panelTop
            OutsideP_Y2 = OutsideP_Y1 + cTile(Captured_Index).Height

            OutsideP_Top = Outsidepanel(index).Top + panelTop
            OutsideP_Bottom = OutsideP_Top + Outsidepanel(index).Height
            OutsideP_Left = Outsidepanel(index).Left + panelLeft
            OutsideP_Right = OutsideP_Left + Outsidepanel(index).Width

            If CtrL_Down Then
                Insert_Level = CheckTileLevel(OutsideP_Y1)
                If OutsideP_Y1 > OutsideP_Top And OutsideP_Y2 <= OutsideP_Bottom Then
                    StatusBar.Items(2).Text = CInt(Insert_Level)
                    StatusBar.Items(1).Text = "Outside"
                    ' Only overlap and level rules apply here. An accepted point sets Ctrl_Insert
                    ' for the next click.
                    If BadInsertionPoint(OutsideP_X1, OutsideP_Y1, OutsideP_Y2) Then
                        Outsidepanel(index).Cursor = InsertStatus(False)
                    Else
                        Outsidepanel(index).Cursor = InsertStatus(True)
                    End If
                Else
                    Cursor = InsertStatus(False)
                End If
            Else
                Cursor = Cursors.Arrow
            End If
        End If

        UpdateFrameProperty(index)

    End Sub

    ''' <summary>
    ''' Hovering an outside icon also changes selectedPanelIndex, which later menu actions use. The
    ''' color option is shown only when the frame has options.
    ''' </summary>
    Private Sub outsidePic_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_0.MouseMove, outsidePic_1.MouseMove, outsidePic_2.MouseMove, outsidePic_4.MouseMove, outsidePic_3.MouseMove
        selectedPanelIndex = ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString)
        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
            ShowPanelColorOption(selectedPanelIndex, sender, cPanel(selectedPanelIndex).PartNumber, False)
        End If

        If cPanel(selectedPanelIndex).Complete Then
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete.Right click for Options.", Nothing)
        End If

    End Sub

    Private Sub OutsideR_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsideR.MouseMove
        ' OutsideR points are shifted by OutsideR's own offset and then handled as points on
        ' outside panel 0.
        OutsidePanelMouseMove(0, e.X + OutsideR.Left, e.Y + OutsideR.Top)
    End Sub

    Private Sub OutsidePanel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_1.MouseMove, OutsidePanel_2.MouseMove, OutsidePanel_3.MouseMove, OutsidePanel_4.MouseMove, OutsidePanel_0.MouseMove
        OutsidePanelMouseMove(ConvertStrToInt(DirectCast(sender, Control).Tag.ToString), e.X, e.Y)
    End Sub

#End Region

    ''' <summary>
    ''' Ctrl counts as held only while a tile is captured, and pressing it stops any drag. Any other
    ''' key press clears the flag.
    ''' </summary>
    Private Sub frmBuilder_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.ControlKey And Captured = True Then
            CtrL_Down = True
            Dragging = False

        Else
            CtrL_Down = False
        End If

    End Sub

    ''' <summary>
    ''' Releasing any key ends insert mode and clears the position and level fields in the status
    ''' bar.
    ''' </summary>
    Private Sub frmBuilder_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        CtrL_Down = False
        StatusBar.Items(2).Text = ""
        StatusBar.Items(1).Text = ""

    End Sub

    ''' <summary>
    ''' Returns True when the captured tile may not go at this point. The point is refused if it
    ''' overlaps a placed tile or if Insert_Level does not suit the tile's type and height. When no
    ''' rule fires, the function's own implicit variable, False by default, is returned.
    ''' </summary>
    Private Function BadInsertionPoint(ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Y2 As Integer) As Boolean
        Dim tileNumber As Integer = 0
        Dim T1_Top, T1_Bottom As Integer
        Dim T1_Left, T1_Right As Integer

        'Clearing tile overlap...
        For tileNumber = 0 To 14
            If cTile(tileNumber).Placed Then
                T1_Top = cTile(tileNumber).Top
                T1_Bottom = T1_Top + cTile(tileNumber).Height
                T1_Left = cTile(tileNumber).Left
                T1_Right = cTile(tileNumber).Left + cTile(tileNumber).Width

                ' Overlap test: the candidate's left edge lies between 20 pixels left of a placed
                ' tile and that tile's right edge, its top is at or above the tile's top, and its
                ' bottom reaches more than 20 pixels below the tile's top. Example: a tile at Left
                ' 100, Width 50, Top 200 with X1 = 90, Y1 = 180, Y2 = 230 is refused, while Y2 =
                ' 215 passes.
                If X1 <= T1_Right And X1 >= T1_Left - 20 Then
                    If Y1 <= T1_Top And Y2 > T1_Top + 20 Then
                        Return True
                    End If
                End If

            End If
        Next

        ' Access doors and covers need level 2. Otherwise TH_66 needs level 1, TH_79 needs level
        ' 2, TH_76 whiteboards and specials need level 4 or above, other TH_76 tiles have no level
        ' limit, and all remaining heights need level 3 or above.
        Select Case cTile(Captured_Index).Type

            Case GaldaLinPAD.TileTypes.Access_Door, _
                    GaldaLinPAD.TileTypes.Split_Access_Door, _
                    GaldaLinPAD.TileTypes.Architectural_Access_Door, _
                    GaldaLinPAD.TileTypes.Access_Cover

                If Insert_Level <> 2 Then Return True

            Case Else
                If cTile(Captured_Index).TileHeight = GaldaLinPAD.TileHeights.TH_66 Then
                    If Insert_Level <> 1 Then Return True
                ElseIf cTile(Captured_Index).TileHeight = GaldaLinPAD.TileHeights.TH_79 Then
                    If Insert_Level <> 2 Then Return True
                ElseIf cTile(Captured_Index).TileHeight = GaldaLinPAD.TileHeights.TH_76 Then
                    If (cTile(Captured_Index).Type = GaldaLinPAD.TileTypes.Whiteboard Or _
                        cTile(Captured_Index).Type = GaldaLinPAD.TileTypes.Special) _
                        Then
                        If Insert_Level < 4 Then Return True
                    End If
                Else
                    If Insert_Level < 3 Then Return True
                End If
        End Select

        Return BadInsertionPoint
    End Function

    ''' <summary>
    ''' While Ctrl is held over the type panel, it shows the same cursor as a refused insert point.
    ''' </summary>
    Private Sub pnlType_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseMove

        If CtrL_Down Then
            Cursor = cCursors.customCursors(5)
        Else
            Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Starts insertion with the tile that is currently selected.
    ''' </summary>
    Private Sub mnuInsertTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertTile.Click
        CaptureTile(IntcurrentTile)
    End Sub

    ''' <summary>
    ''' The popup menu is attached to the design panel only on a right click, and only when outside
    ''' panel 0 or 1 is visible.
    ''' </summary>
    Private Sub pnlType_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseDown

        If Outsidepanel(0).Visible Or Outsidepanel(1).Visible Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                pnlDesign.ContextMenuStrip = mnuPopupPanel
            End If
        End If

    End Sub

    ''' <summary>
    ''' Leaving any panel, label or icon clears the status text and that control's tooltip.
    ''' </summary>
    Private Sub Panel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutsidePanel_0.MouseLeave, OutsidePanel_1.MouseLeave, OutsidePanel_2.MouseLeave, OutsidePanel_3.MouseLeave, OutsidePanel_4.MouseLeave, lblPanelOut0.MouseLeave, lblPanelOut1.MouseLeave, lblPanelOut2.MouseLeave, lblPanelOut3.MouseLeave, lblPanelOut4.MouseLeave, outsidePic_0.MouseLeave, outsidePic_1.MouseLeave, outsidePic_2.MouseLeave, outsidePic_3.MouseLeave, outsidePic_4.MouseLeave, InsidePanel_0.MouseLeave, InsidePanel_1.MouseLeave, InsidePanel_2.MouseLeave, InsidePanel_3.MouseLeave, InsidePanel_4.MouseLeave, InsideR.MouseLeave, OutsideR.MouseLeave

        Status_Text_Icon("", Nothing)
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)

    End Sub

End Class
