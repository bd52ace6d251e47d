' Handles the panel builder form's tile matching between the inside and outside faces of a panel,
' tile and default colour editing, toolbar dispatch, and the persisted view options. Matching
' works in two passes over tile slots 0 to 14 of cTile: it clears the target face, then clones
' each source tile into a free slot on the target face. View options are read from the INI file in
' GetPanelSettings, and each is applied by a routine that syncs its menu and toolbar check marks
' and writes the value back. The toolbar handler reuses those same routines. Colour edits share
' the 1 to 10 palette in ColorColor and ColorText, the default colour held in picStatusBarColor,
' and the typeChanged flag.
Imports ZenneRex.mDeclare
Imports ZenneRex.mTileInfo
Imports ZenneRex.mComm
Imports ZenneRex.mPanelBuilder
Imports ZenneRex.mModify_Tiles
Imports ZenneRex.TormeNex
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region "ALL FORMS"
    ''' <summary>
    ''' Copies one face of the panel onto the other. PanelInside rebuilds the inside face from the
    ''' outside tiles, and any other value rebuilds the outside face from the inside tiles. Glazed
    ''' types are left alone on both faces: the "_Back" glazed types on the inside and the plain
    ''' glazed types on the outside.
    ''' </summary>
    Private Sub MatchTiles(ByVal matchSide As PanelLocations) 'Match Inside to Outside or Outside to Inside.
        Dim IndexInHD As Short, iRes As MsgBoxResult
        If iRes = MsgBoxResult.No Then Exit Sub

        Dim I As Integer
        ' Inside branch. Pass one empties the inside face. Pass two clones every non-glazed
        ' outside tile onto the inside.
        If matchSide = PanelLocations.PanelInside Then
            For I = 0 To 14
                If cTile(I).PanelLocation = PanelLocations.PanelInside Then 'all tiles on the inside (need to disable for single height).
                    If cTile(I).Placed Then
                        Select Case cTile(I).Type
                            Case TileTypes.Glazed_Back,
                            TileTypes.Glazed_Corridor_Back,
                            TileTypes.Double_Architectural_Glazed_Back,
                            TileTypes.Double_Architectural_Glazed_Corridor_Back,
                            TileTypes.Double_Glaze_Corridor_Back,
                            TileTypes.Double_Glazed_Back,
                            TileTypes.Architectural_Glazed_Back,
                            TileTypes.Architectural_Glazed_Corridor_Back         'DON'T DO ANYTHING

                            ' Every placed inside tile that is not a glazed back type is disabled
                            ' and cleared, so the copies made below do not sit on top of the old
                            ' tiles.
                            Case Else
                                cTile(I).Enabled = False   'Disable all inside tiles that are enabled!
                                Call ClearTile(I)          'Outside tiles will be dealt with at the end of this module.
                        End Select
                    End If
                End If
            Next I

            ' Copies made in this loop get PanelLocation set to PanelInside, so if one lands in a
            ' slot the loop has not reached yet, this outside-only test skips it and it is never
            ' copied twice.
            For I = 0 To 14
                If cTile(I).Placed And cTile(I).PanelLocation = PanelLocations.PanelOutside Then  'all tiles placed on the outside.
                    Select Case cTile(I).Type
                        Case TileTypes.Glazed,
TileTypes.Glazed_Corridor,
TileTypes.Double_Architectural_Glazed,
TileTypes.Double_Architectural_Glazed_Corridor,
TileTypes.Double_Glazed_Corridor,
TileTypes.Double_Glazed,
TileTypes.Architectural_Glazed,
TileTypes.Architectural_Glazed_Corridor            'DON'T ADD GLAZED TILES

                        ' Non-glazed outside tile: it gets a new slot, and every property is
                        ' copied from the source, except that the face and left edge are set to
                        ' the inside face.
                        Case Else
                            IndexInHD = FindAvailableTileIndex()
                            ' A return of 100 is how FindAvailableTileIndex signals that no free
                            ' slot is left.
                            If IndexInHD <> 100 Then
                                With cTile(IndexInHD)
                                    .Index = IndexInHD
                                    .Enabled = True
                                    .Placed = True
                                    .Placeable = PlacementConstants.Place_Default
                                    .Type = cTile(I).Type
                                    .Height = cTile(I).Height
                                    .TileHeight = cTile(I).TileHeight
                                    .Caption = cTile(I).Caption
                                    .ButtonColor = cTile(I).ButtonColor
                                    .ACADColor = cTile(I).ACADColor
                                    .StackOnLevel = cTile(I).StackOnLevel
                                    .Level = cTile(I).Level
                                    ' The Placed* fields are filled with the same values as the
                                    ' live position, so the recorded placement matches where the
                                    ' copy is drawn.
                                    .PanelLocation = PanelLocations.PanelInside
                                    .Top = cTile(I).Top
                                    ' Only the horizontal position changes to the inside face's
                                    ' column. Top and Level are kept, so the copy sits at the same
                                    ' height as its source.
                                    .Left = insidePanelLeft
                                    .PlacedLeft = .Left
                                    .PlacedLevel = cTile(I).Level
                                    .PlacedLocation = .PanelLocation
                                    .PlacedTop = cTile(I).Top
                                    .Place_Type = cTile(I).Type
                                    .PartNumber = cTile(I).PartNumber
                                    .Caption = cTile(I).Caption
                                    .Picture = cTile(I).Picture
                                    .Patterns = cTile(I).Patterns
                                    .PowerConfiguration = cTile(I).PowerConfiguration
                                    .InterationalPowerConfiguration = cTile(I).InterationalPowerConfiguration
                                    .TileFrameStyle = cTile(I).TileFrameStyle
                                    .FinishStyle = cTile(I).FinishStyle
                                    .TileON_Counter = cTile(I).TileON_Counter
                                    .sifData = cTile(I).sifData
                                    .GTable_Counter = cTile(I).GTable_Counter
                                    .TileON_Level = cTile(I).TileON_Level
                                    .TileOptions = cTile(I).TileOptions
                                    .TileOptionDescriptions = cTile(I).TileOptionDescriptions
                                    .VeritcalPosition = cTile(I).VeritcalPosition
                                    .GlazingFinish = cTile(I).GlazingFinish
                                    .Complete = cTile(I).Complete
                                    .ForeColor = cTile(I).ForeColor
                                    .Specials = cTile(I).Specials
                                    ' The copy is brought to the front and made visible so that it
                                    ' draws above anything already on the inside face.
                                    .BringToFront()
                                    .Visible = True
                                End With
                            Else
                                ' The method stops at the first tile that cannot get a slot.
                                ' Copies made before that point stay placed, so the face can end
                                ' up only partly matched.
                                MsgBox("Ran out of index", MsgBoxStyle.Critical, "ProjectPanel for Fabrikam - Summit")
                                Exit Sub
                            End If
                    End Select
                End If
            Next I
        Else 'match Outside to Inside.
            ' Outside branch. This mirrors the inside branch with the faces swapped. Unlike the
            ' inside branch, this clearing pass calls ClearTile without first setting Enabled to
            ' False.
            For I = 0 To 14
                If cTile(I).PanelLocation = PanelLocations.PanelOutside Then 'all tiles on the outside (need to disable for single height).
                    If cTile(I).Placed Then
                        Select Case cTile(I).Type
                            Case TileTypes.Glazed,
                                TileTypes.Glazed_Corridor,
                                TileTypes.Double_Architectural_Glazed,
                                TileTypes.Double_Architectural_Glazed_Corridor,
                                TileTypes.Double_Glazed_Corridor,
                                TileTypes.Double_Glazed,
                                TileTypes.Architectural_Glazed,
                                TileTypes.Architectural_Glazed_Corridor          'DON'T DO ANYTHING

                            ' Any placed outside tile that is not plain glazed is cleared before
                            ' the inside tiles are copied over.
                            Case Else
                                Call ClearTile(I)
                        End Select
                    End If
                End If
            Next I

            ' Copies made here are marked PanelOutside, so this inside-only test never picks them
            ' up again within the same loop.
            For I = 0 To 14
                If cTile(I).Placed And cTile(I).PanelLocation = PanelLocations.PanelInside Then  'all tiles placed on the inside.
                    Select Case cTile(I).Type
                        Case TileTypes.Glazed_Back,
                    TileTypes.Glazed_Corridor_Back,
                    TileTypes.Double_Architectural_Glazed_Back,
                    TileTypes.Double_Architectural_Glazed_Corridor_Back,
                    TileTypes.Double_Glaze_Corridor_Back,
                    TileTypes.Double_Glazed_Back,
                    TileTypes.Architectural_Glazed_Back,
                    TileTypes.Architectural_Glazed_Corridor_Back
                                'DON'T MATCH GLAZED TILES

                        Case Else
                            ' Each non-glazed inside tile is cloned into a free slot, and 100
                            ' again means no slot was found.
                            IndexInHD = FindAvailableTileIndex()
                            If IndexInHD <> 100 Then
                                With cTile(IndexInHD)
                                    .Index = IndexInHD
                                    .Enabled = True
                                    .Placed = True
                                    .Placeable = PlacementConstants.Place_Default
                                    .Type = cTile(I).Type
                                    .Height = cTile(I).Height
                                    .TileHeight = cTile(I).TileHeight
                                    .Caption = cTile(I).Caption
                                    .ButtonColor = cTile(I).ButtonColor
                                    .ACADColor = cTile(I).ACADColor
                                    .StackOnLevel = cTile(I).StackOnLevel
                                    .Level = cTile(I).Level
                                    ' The copy goes on the outside face at outsidePanelLeft,
                                    ' keeping the source's Top and Level.
                                    .PanelLocation = PanelLocations.PanelOutside
                                    .Top = cTile(I).Top
                                    .Left = outsidePanelLeft
                                    .PlacedLeft = .Left
                                    .PlacedLevel = cTile(I).Level
                                    .PlacedLocation = .PanelLocation
                                    .PlacedTop = cTile(I).Top
                                    .Place_Type = cTile(I).Type
                                    .PartNumber = cTile(I).PartNumber
                                    .Caption = cTile(I).Caption
                                    .Picture = cTile(I).Picture
                                    .Patterns = cTile(I).Patterns
                                    .PowerConfiguration = cTile(I).PowerConfiguration
                                    .InterationalPowerConfiguration = cTile(I).InterationalPowerConfiguration
                                    .TileFrameStyle = cTile(I).TileFrameStyle
                                    .FinishStyle = cTile(I).FinishStyle
                                    .TileON_Counter = cTile(I).TileON_Counter
                                    .sifData = cTile(I).sifData
                                    .GTable_Counter = cTile(I).GTable_Counter
                                    .TileON_Level = cTile(I).TileON_Level
                                    .TileOptions = cTile(I).TileOptions
                                    .TileOptionDescriptions = cTile(I).TileOptionDescriptions
                                    .VeritcalPosition = cTile(I).VeritcalPosition
                                    .GlazingFinish = cTile(I).GlazingFinish
                                    .Complete = cTile(I).Complete
                                    .ForeColor = cTile(I).ForeColor
                                    .Specials = cTile(I).Specials
                                    .BringToFront()
                                    .Visible = True
                                End With
                            Else
                                ' This stops at the first failed allocation, and tiles already
                                ' copied remain on the outside face.
                                MsgBox("Ran out of index", MsgBoxStyle.Critical, "ProjectPanel for Fabrikam - Summit")
                                Exit Sub
                            End If
                    End Select
                End If
            Next I
        End If
    End Sub

    ''' <summary>
    ''' Repeats the PanelInside branch of MatchTiles: it clears the non-glazed inside tiles and then
    ''' clones the non-glazed outside tiles onto the inside. The only difference is the wording of
    ''' the message box shown when no slot is free.
    ''' </summary>
    Private Sub MatchInside2Outside()
        Dim IndexInHD As Short, iRes As MsgBoxResult
        If iRes = MsgBoxResult.No Then Exit Sub

        Dim i As Integer
        ' Pass one disables and clears every placed inside tile except the glazed back types.
        For i = 0 To 14
            If cTile(i).PanelLocation = PanelLocations.PanelInside Then 'all tiles on the inside (need to disable for single height).
                If cTile(i).Placed Then
                    Select Case cTile(i).Type
                        Case TileTypes.Glazed_Back,
                        TileTypes.Glazed_Corridor_Back,
                        TileTypes.Double_Architectural_Glazed_Back,
                        TileTypes.Double_Architectural_Glazed_Corridor_Back,
                        TileTypes.Double_Glaze_Corridor_Back,
                        TileTypes.Double_Glazed_Back,
                        TileTypes.Architectural_Glazed_Back,
                        TileTypes.Architectural_Glazed_Corridor_Back        'DON'T DO ANYTHING

                        Case Else
                            cTile(i).Enabled = False   'Disable all inside tiles that are enabled!
                            Call ClearTile(i)          'Outside tiles will be dealt with at the end of this module.
                    End Select
                End If
            End If
        Next i

        ' Pass two copies outside tiles. Because each copy is marked PanelInside, it fails this
        ' test and is never re-copied.
        For i = 0 To 14
            If cTile(i).Placed And cTile(i).PanelLocation = PanelLocations.PanelOutside Then  'all tiles placed on the outside.
                Select Case cTile(i).Type
                    Case TileTypes.Glazed,
                        TileTypes.Glazed_Corridor,
                        TileTypes.Double_Architectural_Glazed,
                        TileTypes.Double_Architectural_Glazed_Corridor,
                        TileTypes.Double_Glazed_Corridor,
                        TileTypes.Double_Glazed,
                        TileTypes.Architectural_Glazed,
                        TileTypes.Architectural_Glazed_Corridor            'DON'T ADD GLAZED TILES

                    Case Else
                        ' FindAvailableTileIndex returning 100 means there is no free slot, and
                        ' the method then stops.
                        IndexInHD = FindAvailableTileIndex()
                        If IndexInHD <> 100 Then
                            With cTile(IndexInHD)
                                .Index = IndexInHD
                                .Enabled = True
                                .Placed = True
                                .Placeable = PlacementConstants.Place_Default
                                .Type = cTile(i).Type
                                .Height = cTile(i).Height
                                .TileHeight = cTile(i).TileHeight
                                .Caption = cTile(i).Caption
                                .ButtonColor = cTile(i).ButtonColor
                                .ACADColor = cTile(i).ACADColor
                                .StackOnLevel = cTile(i).StackOnLevel
                                .Level = cTile(i).Level
                                .PanelLocation = PanelLocations.PanelInside
                                .Top = cTile(i).Top
                                .Left = insidePanelLeft
                                .PlacedLeft = .Left
                                .PlacedLevel = cTile(i).Level
                                .PlacedLocation = .PanelLocation
                                .PlacedTop = cTile(i).Top
                                .Place_Type = cTile(i).Type
                                .PartNumber = cTile(i).PartNumber
                                .Caption = cTile(i).Caption
                                .Picture = cTile(i).Picture
                                .Patterns = cTile(i).Patterns
                                .PowerConfiguration = cTile(i).PowerConfiguration
                                .InterationalPowerConfiguration = cTile(i).InterationalPowerConfiguration
                                .TileFrameStyle = cTile(i).TileFrameStyle
                                .FinishStyle = cTile(i).FinishStyle
                                .TileON_Counter = cTile(i).TileON_Counter
                                .sifData = cTile(i).sifData
                                .GTable_Counter = cTile(i).GTable_Counter
                                .TileON_Level = cTile(i).TileON_Level
                                .TileOptions = cTile(i).TileOptions
                                .TileOptionDescriptions = cTile(i).TileOptionDescriptions
                                .VeritcalPosition = cTile(i).VeritcalPosition
                                .GlazingFinish = cTile(i).GlazingFinish
                                .Complete = cTile(i).Complete
                                .ForeColor = cTile(i).ForeColor
                                .Specials = cTile(i).Specials
                                .BringToFront()
                                .Visible = True
                            End With
                        Else
                            ' Copies already made before this point are kept.
                            MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles Available")
                            Exit Sub
                        End If
                End Select
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Passes PanelOutside, which takes the Else branch of MatchTiles: the outside face is cleared
    ''' and rebuilt from the inside tiles.
    ''' </summary>
    Private Sub mnuCMatchIn2Out_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCMatchIn2Out.Click
        MatchTiles(PanelLocations.PanelOutside)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Passes the same PanelOutside argument as the handler above, so both menu items run the Else
    ''' branch of MatchTiles.
    ''' </summary>
    Private Sub mnuCMatchOutside2Inside_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCMatchOutside2Inside.Click
        'Match Outside tiles to Inside tiles
        MatchTiles(PanelLocations.PanelOutside)
    End Sub

    ''' <summary>
    ''' Applies the default colour shown in the status bar swatch to the currently selected tile.
    ''' </summary>
    Private Sub mnuTileToDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileToDefault.Click
        cTile(intcurrentTile).ButtonColor = picStatusBarColor.BackColor
        ' The CAD colour is derived from the button colour through cColor, so the two stay in
        ' step.
        cTile(intcurrentTile).ACADColor = cColor.FindACAD_Color(picStatusBarColor.BackColor)
        ' Marks the project as changed and then redraws the tile's properties.
        typeChanged = True
        UpdateElementProperty(intcurrentTile)
    End Sub

    ''' <summary>
    ''' The reverse copy: the current tile's colour becomes the default swatch colour. It does not
    ''' set typeChanged, because no tile is modified.
    ''' </summary>
    Private Sub mnuDefaultToTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefaultToTile.Click
        picStatusBarColor.BackColor = cTile(intcurrentTile).ButtonColor
    End Sub

    ''' <summary>
    ''' Dispatches toolbar clicks by each item's Tag text. Most branches forward to the same
    ''' routines used by the matching menu commands.
    ''' </summary>
    Private Sub MnuToolBar_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MnuToolBar.ItemClicked
        ' With On Error Resume Next, an item without a Tag makes the ToString call fail and leaves
        ' MT as Nothing. VB compares Nothing as an empty string, so no branch matches and the
        ' click does nothing.
        On Error Resume Next

        Dim MT As String
        MT = e.ClickedItem.Tag.ToString
        If MT = "New" Then
            'Open a new Project.
            Menu_Click("New")
        ElseIf MT = "Open" Then
            'Open a project
            Menu_Click("Open")
        ElseIf MT = "Save" Then
            'Save a project
            SaveFiles(False)
        ElseIf MT = "SaveAs" Then
            'Save as project
            SaveAs()
        ElseIf MT = "Print" Then
            'Print Tiles for now
            DoPrint()
        ElseIf MT = "Preview" Then
            DoPrintPreview()
        ElseIf MT = "PN" Then
            'Turn on/off Part Numbers.
            Menu_Click("PN")
        ElseIf MT = "Graph" Then
            'Turn on/off Graphics.
            Menu_Click("Graph")
        ElseIf MT = "OnTop" Then
            'Turn on/off Always on Top.
            Menu_Click("OnTop")
        ElseIf MT = "Status" Then
            'turn on/off status bar.
            Menu_Click("StatusBar")
        ElseIf MT = "Help" Then
            'Get help.
            Menu_Click("Help")
        ElseIf MT = "Tip" Then
            'Turn on/off tool tips.
            boolViewTips = Not boolViewTips
            ' The flag is flipped first, so that ShowTips applies and saves the new value.
            ShowTips()
        ElseIf MT = "Exit" Then
            'Calls the form's unload event.
            Me.Close()
        ElseIf MT = "Catalog" Then
            ' The toolbar button's checked state is the source of truth. The flag copies it, and
            ' the value is saved straight to the INI file.
            btCatalogView.Checked = Not btCatalogView.Checked
            boolCatalogView = btCatalogView.Checked
            cPB.INI_Write("Options", "Catalog View", boolCatalogView, strPathINI)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Shows the colour picker primed with LoadColor and the current 10-entry palette. When
    ''' EditTile is True, the chosen colour is applied to the current tile and to every placed tile
    ''' that had the old colour. Otherwise only the default swatch changes.
    ''' </summary>
    Private Sub EditTileColor(ByVal LoadColor As System.Drawing.Color, ByVal EditTile As Boolean)
        'Call the edit color picker.
        'Get current color pallet.
        Dim I As Short, StrColors As String, StrColorText As String
        StrColors = ""
        StrColorText = ""
        ' TopMost is dropped while the picker is open. The check of boolAlwaysOnTop at the end
        ' restores it whether or not a colour was chosen.
        TopMost = False
        ' Builds a space-separated list of palette entries 1 to 10 as OLE colour integers. For
        ' example, red then white gives "255 16777215", because ToOle stores the value as
        ' blue-green-red.
        For I = 1 To 10
            If StrColors = "" Then
                StrColors = System.Drawing.ColorTranslator.ToOle(ColorColor(I))
            Else
                StrColors = StrColors & " " & System.Drawing.ColorTranslator.ToOle(ColorColor(I))
            End If
        Next
        ' Labels are joined the same way, in upper case, in the same 1 to 10 order, so the
        ' position of each word matches the position of its colour.
        For I = 1 To 10
            If I = 1 Then
                StrColorText = UCase(ColorText(I))
            Else
                StrColorText = StrColorText & " " & UCase(ColorText(I))
            End If
        Next
        cColor.LoadColorPicker(LoadColor, StrColors, StrColorText)
        ' Nothing changes, including the palette, unless the picker reports that the change was
        ' accepted.
        If cColor.OkToChangeColor Then
            If EditTile Then
                ' Recolours every placed tile whose button colour exactly equals the picker's
                ' previous colour, which changes the whole colour group at once.
                For I = 0 To 14
                    If cTile(I).Placed Then
                        If cTile(I).ButtonColor = cColor.PreviouseColor Then
                            cTile(I).ButtonColor = cColor.ColorToChangeTo
                            cTile(I).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
                        End If
                    End If
                Next
                ' The current tile is set explicitly as well, so it takes the new colour even if
                ' it did not match the previous colour or is not placed.
                cTile(intcurrentTile).ButtonColor = cColor.ColorToChangeTo
                cTile(intcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
                UpdateElementProperty(intcurrentTile)
            Else
                'Update the tile editor.
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If 'If EditTile Then
            'Update the parts list.
            For I = 1 To 10
                ' The picker's possibly edited palette is copied back into the form's 1 to 10
                ' slots and is used to prime the next call.
                ColorColor(I) = cColor.ColorPal_Color(I)
                ColorText(I) = cColor.ColorPal_Label(I)
            Next
            typeChanged = True
        End If
        If boolAlwaysOnTop Then
            TopMost = True
        Else
            TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' The power type item is hidden every time the tile pop-up opens, whatever state it was left
    ''' in.
    ''' </summary>
    Private Sub mnuPopupTile_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupTile.Opening
        mnuPowerType.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the picker on the current tile's colour in tile mode, so tiles sharing that colour are
    ''' recoloured together.
    ''' </summary>
    Private Sub mnuEditColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
        'Give the tile editor it's own color.
        EditTileColor(cTile(intcurrentTile).ButtonColor, True)
    End Sub

    ''' <summary>
    ''' Opens the picker on the default swatch in swatch mode, so only the default colour changes.
    ''' </summary>
    Private Sub picStatusBarColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
        EditTileColor(picStatusBarColor.BackColor, False)
    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        'Save the current file.
        SaveFiles(False)
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        SaveAs()
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        Menu_Click("Open")
    End Sub

    ''' <summary>
    ''' Delete removes the selected panel type through cPB, which is given the list and the project,
    ''' 3D symbol and SIF directories.
    ''' </summary>
    Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown
        Select Case e.KeyCode
            Case Windows.Forms.Keys.Delete
                'Delete.
                cPB.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
            Case Windows.Forms.Keys.Enter
                ' Enter opens the selected type only when SelectedListIndex shows a selection. A
                ' double-click opens it without that check.
                If SelectedListIndex >= 0 Then OpenPanelTypeSelected()
        End Select
    End Sub

    Private Sub lstTypesList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.DoubleClick
        OpenPanelTypeSelected()
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPreviewPanelType.Click
        DoPrintPreview()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        'Print the selected panel.
        DoPrint()
    End Sub

    ''' <summary>
    ''' Loads each view option from the INI file and applies it at once. Each apply routine also
    ''' writes the value back, so after loading, every key exists in the file.
    ''' </summary>
    Private Sub GetPanelSettings()
        'Retrieving initialization parameters
        'Get all the settings you are nedded to make the program work.
        boolAlwaysOnTop = cPB.INI_Read("Options", "Always On Top", strPathINI, "True")
        ' Each read is followed by its apply routine, which sets the form state and check marks
        ' from the flag that was just read.
        Call AllWaysOnTop()
        boolViewStatusBar = cPB.INI_Read("Options", "Status Bar", strPathINI, "True")
        Call ViewStatusbar()
        boolViewPartNumber = cPB.INI_Read("Options", "Part Number", strPathINI, "True")
        Call ViewPN()
        boolViewImgOnTile = cPB.INI_Read("Options", "Tile Image", strPathINI, "False")
        Call ViewImg()
        boolViewTips = cPB.INI_Read("Options", "Show Tip", strPathINI, "True")
        Call ShowTips()

        'Determind if TAG 5 is color or number side.
        '0 = side number; 1 = tile color.
        If cPB.INI_Read("Options", "TAG 5 Is Color", strPathINI, "True") = "True" Then
            ' The setting counts as colour only when the stored text is exactly "True". Any other
            ' text selects the side and level option.
            sifOption_Color(True)
        Else
            sifOption_Color(False)
        End If

        ' The default here is an empty string, so a missing key leaves TAG 4 off. Only the exact
        ' text "True" turns it on.
        If cPB.INI_Read("Options", "TAG 4", strPathINI, "") = "True" Then
            mnuSIFTag4.Checked = True
            bool_TAG4 = True
        Else
            mnuSIFTag4.Checked = False
            bool_TAG4 = False
        End If


        ' A missing key falls back to "True", so the flattened format is on by default.
        If cPB.INI_Read("Options", "Flattened", strPathINI, "True") = "True" Then
            Call SetFormatSwitch(True)
        Else
            Call SetFormatSwitch(False)
        End If
        ' Unlike the other options, catalog view is only read and shown here. It is written back
        ' only when the toolbar button is toggled.
        boolCatalogView = cPB.INI_Read("Options", "Catalog View", strPathINI, "True")
        btCatalogView.Checked = boolCatalogView
    End Sub

    ''' <summary>
    ''' Applies boolAlwaysOnTop to the window, the toolbar button and the menu item, then saves it.
    ''' </summary>
    Private Sub AllWaysOnTop()
        Dim strValue As String
        Me.TopMost = boolAlwaysOnTop
        btOnTop.Checked = boolAlwaysOnTop
        mnuOnTop.Checked = boolAlwaysOnTop
        TopMost = boolAlwaysOnTop
        ' VB converts a Boolean to the text "True" or "False", which is the same text the INI
        ' reads compare against.
        strValue = boolAlwaysOnTop
        cPB.INI_Write("Options", "Always On Top", strValue, strPathINI)
    End Sub

    ''' <summary>
    ''' Shows or hides the status bar and switches the form between its two stored heights, so the
    ''' bar's space is added or removed, then saves the flag.
    ''' </summary>
    Private Sub ViewStatusbar()
        Dim strValue As String
        mnuStatusbar.Checked = boolViewStatusBar
        btStatus.Checked = boolViewStatusBar
        ' The visibility is set here, and the form height is then resized to match it.
        StatusBar.Visible = boolViewStatusBar
        If boolViewStatusBar = False Then
            'Readjust the potential screen size to take out the status bar.
            Me.Height = HeightNoStatusbar
        Else
            Me.Height = HeightStatusbar
        End If
        strValue = boolViewStatusBar
        cPB.INI_Write("Options", "Status Bar", strValue, strPathINI)
    End Sub

    ''' <summary>
    ''' Syncs the part number check marks, saves the flag, and then reapplies part numbers to all
    ''' tiles.
    ''' </summary>
    Private Sub ViewPN()
        Dim strValue As String
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber
        strValue = boolViewPartNumber
        cPB.INI_Write("Options", "Part Number", strValue, strPathINI)
        ' This runs after the flag is updated, so every tile is redrawn under the new setting.
        AssignAllPartNumber()
    End Sub

    ''' <summary>
    ''' Syncs the tile image check marks, saves the flag, then reapplies images to all tiles.
    ''' </summary>
    Private Sub ViewImg()
        Dim strValue As String
        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile
        strValue = boolViewImgOnTile
        cPB.INI_Write("Options", "Tile Image", strValue, strPathINI)
        AssignAllTileImage()
    End Sub

    ''' <summary>
    ''' Syncs the tip check marks and turns the form's ToolTip component on or off to match, then
    ''' saves the flag.
    ''' </summary>
    Private Sub ShowTips()
        Dim strValue As String
        mnuShowTip.Checked = boolViewTips
        btToolTip.Checked = boolViewTips
        ToolTip.Active = boolViewTips
        strValue = boolViewTips
        cPB.INI_Write("Options", "Show Tip", strValue, strPathINI)
    End Sub

    ''' <summary>
    ''' Sets TAG 5 to either tile colour or side and level. The two menu items are kept mutually
    ''' exclusive, and the choice is saved as "True" or "False".
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        'Set the option to have TAG 5 be tile color or number.
        If optionColor = False Then
            ' When colour is off, side and level is checked and colour is unchecked. The else
            ' branch does the reverse.
            mnuSIFTag5SideLevel.Checked = True
            mnuSIFTag5Color.Checked = False
            bool_TAG5_IsColor = False
            cPB.INI_Write("Options", "TAG 5 Is Color", "False", strPathINI)
        Else
            mnuSIFTag5Color.Checked = True
            mnuSIFTag5SideLevel.Checked = False
            bool_TAG5_IsColor = True
            cPB.INI_Write("Options", "TAG 5 Is Color", "True", strPathINI)
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Shared MouseDown handler for the six standard-panel pictures. Each picture's Tag, "0" to
    ''' "5", selects a height, and the panel is then reset to the standard type with that height.
    ''' </summary>
    Private Sub Ex_Standard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Standard5.MouseDown, Ex_Standard4.MouseDown, Ex_Standard3.MouseDown, Ex_Standard0.MouseDown, Ex_Standard1.MouseDown, Ex_Standard2.MouseDown
        Dim HeightSelector As String
        ' The mapping from Tag to height is not in ascending order: "4" gives PH_76, "0" PH_91,
        ' "1" PH_106, "2" PH_130, "5" PH_152 and "3" PH_167.
        HeightSelector = CType(sender, PictureBox).Tag.ToString
        ' The panel's current type is saved into origType before ClearAll runs.
        origType = cPanel(0).Type
        Call ClearAll()
        ' A Tag outside "0" to "5" matches no case and leaves pHeight as it was after ClearAll.
        Select Case HeightSelector
            Case "0"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_91
            Case "1"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_106
            Case "2"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_130
            Case "3"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_167
            Case "4"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_76
            Case "5"
                cPanel(0).pHeight = cTLE_EuroPanel.PanelHeights.PH_152
        End Select
        ' The type is set before SetBaseFrameInfo, which is given the same Standard type.
        cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard
        Call SetBaseFrameInfo(cTLE_EuroPanel.PanelTypes.Standard, True)
        ' The panel type name and the combo box text are both taken from lblTotalHeight, as it
        ' reads after the frame info is rebuilt.
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub

End Class
