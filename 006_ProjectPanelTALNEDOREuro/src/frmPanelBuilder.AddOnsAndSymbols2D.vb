' Handles panel types, add-on panels, tile occupancy and symbol export for the panel builder form.
' Panel types are opened from the project folder and tracked in the types list box. Add-ons are
' removed one stack level at a time, after which heights, part numbers and layout are rebuilt.
' Outside tiles are copied to the inside face, and each tile is mapped to the level slots it
' fills. The export methods count components and write one bracketed section per component to file
' number 1. All of these share cPanel, where index 0 is the base and 1..StackOnCount are add-ons,
' and the 15 cTile slots.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports LoadXML
Imports cPanelClass
Imports TSTPCL
Imports cTileClass
Imports System.math
Imports System.IO

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region "Panel Type"
    ''' <summary>
    ''' Returns True and warns only when a file is open and the requested name equals the current
    ''' type name plus ".pty". In every other case the function ends without a Return, so VB gives
    ''' back its default of False and the caller goes on to load the file.
    ''' </summary>
    Private Function FileAlreadOpen(ByVal fileName As String) As Boolean
        Dim strMessage As String = Nothing
        If FileOpened = True Then
            If fileName = strPanelTypeName & ".pty" Then
                strMessage = "File already opened"
                MsgBox(strMessage, MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Opens the panel type picked in lstTypesList. The entry text already ends in ".pty" and is
    ''' joined to the project path. Nothing is loaded when no entry is selected or when
    ''' FileAlreadOpen reports the same type is already open.
    ''' </summary>
    Private Sub OpenPanelTypeSelected()
        Dim intTypesSelected As Integer = lstTypesList.SelectedIndex
        Dim str As String
        Dim filename As String = Nothing
        Dim fileName_Path As String = Nothing
        Dim extension_Type As String = Nothing

        If intTypesSelected < 0 Then
            str = "Please select a panel type to open."
            MsgBox(str, MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
        Else  'If intTypesSelected >= 0 Then
            ' The list index and the item share one position, so the entry text is the bare file
            ' name that FileAlreadOpen compares against.
            filename = CType(lstTypesList.Items(intTypesSelected), String)   'contains the .pty extension
            fileName_Path = strTheProjectPath & "\" & filename
            If FileAlreadOpen(filename) = True Then Exit Sub
            If Load_PTY(fileName_Path) = True Then
                ' Switches to single selection so that setting the index selects only the opened
                ' type, then restores the multi-select mode that MultiselectedIndex reads.
                lstTypesList.SelectionMode = SelectionMode.One
                lstTypesList.SelectedIndex = intTypesSelected
                lstTypesList.SelectionMode = SelectionMode.MultiExtended
                Application.DoEvents()    'must make the list actually highlight or show that it is selected
                Call PicturePanelType()
            Else  'If Load_PTY(..) = False
                ' A failed load clears the combo box so it doesn't show a type that was never
                ' loaded.
                cboTypes.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds SelectedTypes with one slot per list entry and returns how many entries are
    ''' highlighted. Each selected name is stored at its own list index and unselected slots stay
    ''' Nothing. For example, with 5 entries and 1 and 3 selected, the array has 5 slots, slots 1
    ''' and 3 hold names, and the result is 2. With an empty list the bound is -1, giving a
    ''' zero-length array and a result of 0.
    ''' </summary>
    Private Function MultiselectedIndex() As Integer
        Dim maxNumOfTypes As Integer = (lstTypesList.Items.Count - 1)    'actual number of panel types when opening the .PPL file
        ' ReDim without Preserve discards the previous selection, so the array reflects only the
        ' current highlight state.
        ReDim SelectedTypes(maxNumOfTypes)
        Dim intSelectedTypesCount As Integer
        Dim I As Integer
        For I = 0 To maxNumOfTypes
            If lstTypesList.GetSelected(I) = True Then   ' this gets whether the panel is selected or highlighted within the list box of panel types
                intSelectedTypesCount += 1
                SelectedTypes(I) = CType(lstTypesList.Items(I), String)     '.PPL file saves the selected items and stores it into the SelectedTypes string
            End If
        Next
        Return (intSelectedTypesCount)
    End Function

#End Region

#Region "Add_On Handling"
    ''' <summary>
    ''' Bumps the counter label for one add-on kind by one and refreshes the total add-on count
    ''' shown in parentheses. The label text must parse as a Short, and StackOnCount must already
    ''' include the new add-on, because it is read as is.
    ''' </summary>
    Private Sub SetAddOnInfo(ByVal index As Integer)
        lblAddOnNumber(index).Text = CType(CType(lblAddOnNumber(index).Text, Short) + 1, String)
        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
    End Sub

    ''' <summary>
    ''' The loop bound is fixed at entry, so AddOn_Remove runs once per existing add-on. That method
    ''' always removes the current top level and ignores its argument, so a stack of 3 is emptied
    ''' top down as levels 3, 2, 1.
    ''' </summary>
    Private Sub RemoveAllAddOns()
        If cPanel(0).StackOnCount = 0 Then Exit Sub
        Dim I As Integer
        For I = 1 To cPanel(0).StackOnCount
            Call AddOn_Remove(I)
        Next
    End Sub

    ''' <summary>
    ''' Removes the topmost add-on, the one at level StackOnCount, whatever Index is passed. It
    ''' clears that level's tiles, decrements the matching kind counter, hides and resets that
    ''' panel, and then recomputes heights, part numbers and the type name. Nothing happens when no
    ''' add-on is stacked.
    ''' </summary>
    Public Sub AddOn_Remove(ByVal Index As Integer)
        Dim intStackonLevel As Integer = cPanel(0).StackOnCount
        If cPanel(0).StackOnCount = 0 Then Exit Sub
        Dim I As Integer

        ' Only tiles whose StackOnLevel equals the removed level are cleared. Tiles on the base or
        ' on lower add-ons stay placed.
        For I = 0 To 14
            If cTile(I).Placed = True Then
                If cTile(I).StackOnLevel = intStackonLevel Then
                    Call ClearTile(I)
                    Call ShowTileProperties(False, 0)
                End If
            End If
        Next

        ' The counter label, frame picture and flag to reset are chosen by type and height. For
        ' AddOn, PH_15, PH_38 and PH_76 map to slots 0, 1 and 2. AddOn_LayIn uses slot 3. For
        ' AddOn_TPM42 the same three heights map to slots 4, 5 and 6. PH_15 also clears
        ' bool6InchAdded, and PH_76 clears bool30InchAdded.
        Select Case cPanel(intStackonLevel).Type
            Case cTALNEDORPanel.PanelTypes.AddOn
                Select Case cPanel(intStackonLevel).pHeight
                    Case cTALNEDORPanel.PanelHeights.PH_15
                        lblAddOnNumber(0).Text = CType(CType(lblAddOnNumber(0).Text, Integer) - 1, String)
                        Ex_AddFrame(0).Image = My.Resources.Add_On_6
                        bool6InchAdded = False
                    Case cTALNEDORPanel.PanelHeights.PH_38
                        lblAddOnNumber(1).Text = CType(CType(lblAddOnNumber(1).Text, Integer) - 1, String)
                        Ex_AddFrame(1).Image = My.Resources.Add_On_15
                    Case cTALNEDORPanel.PanelHeights.PH_76
                        lblAddOnNumber(2).Text = CType(CType(lblAddOnNumber(2).Text, Integer) - 1, String)
                        Ex_AddFrame(2).Image = My.Resources.Add_On_30
                        bool30InchAdded = False
                End Select
            Case cTALNEDORPanel.PanelTypes.AddOn_LayIn
                lblAddOnNumber(3).Text = CType(CType(lblAddOnNumber(3).Text, Integer) - 1, String)
                Ex_AddFrame(3).Image = My.Resources.Add_On_15
            Case cTALNEDORPanel.PanelTypes.AddOn_TPM42
                Select Case cPanel(intStackonLevel).pHeight
                    Case cTALNEDORPanel.PanelHeights.PH_15
                        lblAddOnNumber(4).Text = CType(CType(lblAddOnNumber(4).Text, Integer) - 1, String)
                        Ex_AddFrame(4).Image = My.Resources.Add_On_6
                        bool6InchAdded = False
                    Case cTALNEDORPanel.PanelHeights.PH_38
                        lblAddOnNumber(5).Text = CType(CType(lblAddOnNumber(5).Text, Integer) - 1, String)
                        Ex_AddFrame(5).Image = My.Resources.Add_On_15
                    Case cTALNEDORPanel.PanelHeights.PH_76
                        lblAddOnNumber(6).Text = CType(CType(lblAddOnNumber(6).Text, Integer) - 1, String)
                        Ex_AddFrame(6).Image = My.Resources.Add_On_30
                        bool30InchAdded = False
                End Select
        End Select
        ' pnlLabel takes the panel's visibility after it is hidden, so the level's label
        ' disappears with it.
        Outsidepanel(intStackonLevel).Visible = False
        Insidepanel(intStackonLevel).Visible = False
        cPanel(intStackonLevel).Visible = False
        pnlLabel(intStackonLevel).Visible = Outsidepanel(intStackonLevel).Visible
        ' Shrinking pnlType and moving its top down by the same amount keeps the bottom edge
        ' fixed, so the base stays put while the stack loses its top.
        pnlType.Height = pnlType.Height - Insidepanel(intStackonLevel).Height
        pnlType.Top = pnlType.Top + Insidepanel(intStackonLevel).Height
        ' The Insidepanel height was read above before this reset, so the layout shrink used the
        ' real size of the removed level.
        cPanel(intStackonLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_0
        cPanel(intStackonLevel).PartNumber = ""
        cPanel(intStackonLevel).Type = cTALNEDORPanel.PanelTypes.PT_None
        ' The count drops only after the removed level's data is cleared. The loops below rely on
        ' the new count.
        cPanel(0).StackOnCount = intStackonLevel - 1
        Dim stackON_Height As Integer

        ' Rebuilds the add-on height as a running sum of converted heights for levels 1 to the old
        ' top. When no add-ons remain it becomes "0", and an empty label is left untouched.
        For I = 1 To intStackonLevel
            If lblAddOnHeight.Text <> "" Then   'this is to handle an addon being in the list but big mess up if this is being used
                If cPanel(0).StackOnCount > 0 Then
                    lblAddOnHeight.Text = CType(stackON_Height + CType(ConvertPanelHeight_PH_STR(cPanel(I).pHeight, I), Integer), String)
                    ' Stores the sum back through the label text, which VB converts implicitly to
                    ' Integer, so each pass adds onto the previous total.
                    stackON_Height = lblAddOnHeight.Text
                Else
                    lblAddOnHeight.Text = "0"
                End If
            End If
        Next

        lblBaseHeight.Text = ConvertPanelHeight_PH_STR(cPanel(0).pHeight, 0)
        ' A blank, non-numeric or zero add-on height makes the total equal the base height.
        ' Otherwise the total is the sum, for example an add-on sum of 15 with a base of 38 gives
        ' 53.
        If IsNumeric(lblAddOnHeight.Text) = False Or lblAddOnHeight.Text = "0" Then
            lblTotalHeight.Text = lblBaseHeight.Text
        Else
            lblTotalHeight.Text = CType(CType(lblAddOnHeight.Text, Integer) + CType(lblBaseHeight.Text, Integer), String)
        End If
        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
        ' pHeightTotal is set from the label text, so the label and the panel data always agree
        ' after a removal.
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        ' The part number list is cleared and refilled from level 0 up to the new count, so the
        ' removed level drops out of it.
        Call ClearPartnumberList()
        For I = 0 To cPanel(0).StackOnCount
            Call SetListPanelPartnumber(I, cPanel(I).PartNumber)
        Next
        ' The panel type name becomes the new total height text. FileAlreadOpen later compares
        ' this name plus ".pty" against files being opened.
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
        ' panelTop sums the offsets of the three nested containers to get pnlType's top relative
        ' to the form. SetupPanelLevel runs after it, once pnlType has moved.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        Call SetupPanelLevel()
        pnlDesign.Refresh()
    End Sub
#End Region

#Region "Property Window"
    ''' <summary>
    ''' Places the info frame and sizes the save frame as a pair. True gives the compact layout (top
    ''' 210, height 206) and False the taller one (top 373, height 374).
    ''' </summary>
    Private Sub ShowPropertyWindow(ByVal propertyON As Boolean)
        If propertyON = True Then
            fraPanelInfo.Top = 210    'these numbers are the size at onlly a single panel is selected
            fraSave.Height = 206
        Else
            fraPanelInfo.Top = 373
            fraSave.Height = 374
        End If
    End Sub
#End Region

#Region "Matching Inside to Outside tiles"
    ''' <summary>
    ''' Copies each placed outside tile onto the inside face after clearing the inside tiles.
    ''' Glazed, Open and Architectural_Glazed outside tiles, and the matching Back tiles already
    ''' inside, are left as they are.
    ''' </summary>
    Private Sub MatchInside2Outside()
        Dim I As Integer
        Dim ini As Short
        Dim MsgToShow As String
        Dim Result As MsgBoxResult

        If Result = MsgBoxResult.No Then Exit Sub   'transfering the inside tiles to the outside

        ' Only inside tiles that are not back tiles are cleared, so the see-through back pieces
        ' paired with glazed or open fronts survive the copy.
        For I = 0 To 14
            If cTile(I).PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                If cTile(I).Placed = True Then
                    If cTile(I).Type <> TSTPAD.TileTypes.Glazed_Back And _
                        cTile(I).Type <> TSTPAD.TileTypes.Open_Back And _
                        cTile(I).Type <> TSTPAD.TileTypes.Architectural_Glazed_Back Then
                        Call ClearTile(I)   'clears all the tiles from inside constituting the Back Tile
                        Call ShowTileProperties(False, 0)
                    End If
                End If
            End If
        Next

        ' Each qualifying outside tile gets a new slot, and every property is copied except
        ' location and left position, which are set for the inside face.
        For I = 0 To 14
            If cTile(I).Placed = True And cTile(I).PanelLocation = TSTPAD.PanelLocations.PanelOutside Then
                If cTile(I).Type <> TSTPAD.TileTypes.Glazed And _
                    cTile(I).Type <> TSTPAD.TileTypes.Open And _
                    cTile(I).Type <> TSTPAD.TileTypes.Architectural_Glazed Then

                    ini = FindAvailableTileIndex()
                    ' FindAvailableTileIndex returns 100 when no free slot exists. The copy stops
                    ' at that point, so tiles copied before it stay placed.
                    If ini <> 100 Then
                        With cTile(ini)
                            .Index = ini
                            .Enabled = True
                            .Placed = True
                            .Placeable = 0
                            .Type = cTile(I).Type

                            .Height = cTile(I).Height
                            .TileHeight = cTile(I).TileHeight

                            .ButtonColor = cTile(I).ButtonColor

                            .ACADColor = cTile(I).ACADColor
                            .StackOnLevel = cTile(I).StackOnLevel
                            .Level = cTile(I).Level

                            .PanelLocation = TSTPAD.PanelLocations.PanelInside
                            .Top = cTile(I).Top
                            ' The vertical position is kept while the left edge moves to the
                            ' inside panel column, so the copy sits opposite its outside tile.
                            .Left = insidePanelLeft
                            .PlacedLeft = .Left
                            .PlacedLevel = cTile(I).Level

                            .AccessDoorFinish = cTile(I).AccessDoorFinish
                            .AccessDoorStyle = cTile(I).AccessDoorStyle
                            .WhiteBoardOption = cTile(I).WhiteBoardOption
                            .PowerApplication = cTile(I).PowerApplication

                            .PlacedLocation = .PanelLocation
                            .PlacedTop = cTile(I).Top
                            .Place_Type = cTile(I).Type
                            .PartNumber = cTile(I).PartNumber
                            .Caption = cTile(I).Caption

                            .Picture = cTile(I).Picture
                            .Patterns = cTile(I).Patterns
                            .GlazingStyles = cTile(I).GlazingStyles
                            .ArchitecturalStyles = cTile(I).ArchitecturalStyles
                            .FinishStyle = cTile(I).FinishStyle


                            .TileON_Counter = cTile(I).TileON_Counter
                            .sifData = cTile(I).sifData
                            .TileOptions = cTile(I).TileOptions
                            .TileOptionDescriptions = cTile(I).TileOptionDescriptions
                            .Complete = cTile(I).Complete
                            .VeritcalPosition = cTile(I).VeritcalPosition
                            .PowerCutOut = cTile(I).PowerCutOut

                            .GTable_Counter = cTile(I).GTable_Counter
                            .TileON_Level = cTile(I).TileON_Level
                            .BringToFront()
                            .Visible = True

                        End With
                    Else
                        MsgToShow = "Ran out of index"
                        MsgBox(MsgToShow, MsgBoxStyle.Critical, "ProjectPanel for Selrilia - Transit")
                        Exit Sub
                    End If
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Rebuilds per-level occupancy for both faces, using slots 0 to 7 where 0 catches levels
    ''' outside 1 to 7. Each placed tile records its index and sets its level's flags, and the last
    ''' tile at a level wins. A TH_76 tile also marks the level below it as occupied.
    ''' </summary>
    Private Sub FindInsideOutsideTiles()
        Dim I As Short

        ' Only the flags are reset here, not intTileInside or intTileOutside, so an index is
        ' meaningful only where the matching boolFound flag is True.
        For I = 0 To 7
            boolFoundInside(I) = False
            boolFoundOutside(I) = False
            TileOn_OutsideLevel(I) = False
            TileOn_InsideLevel(I) = False
        Next

        For I = 0 To 14
            With cTile(I)
                If .Placed Then
                    ' The visible-base branch handles levels 1 to 7. When the base is hidden, only
                    ' levels 1 to 3 are recorded, and a TH_76 tile marks the level below only if
                    ' its add-on panel is PH_38.
                    If cPanel(0).Visible Then
                        If .PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                            If .Level = 1 Then
                                intTileInside(1) = I
                                boolFoundInside(1) = True
                                TileOn_InsideLevel(1) = True
                            ElseIf .Level = 2 Then
                                intTileInside(2) = I
                                boolFoundInside(2) = True
                                TileOn_InsideLevel(2) = True
                                ' At levels 2 and 6 a TH_76 tile always marks the level below.
                                If .TileHeight = TSTPAD.TileHeights.TH_76 Then TileOn_InsideLevel(1) = True
                            ElseIf .Level = 3 Then
                                intTileInside(3) = I
                                boolFoundInside(3) = True
                                TileOn_InsideLevel(3) = True
                                ' At levels 3 to 5 a TH_76 tile on the base marks the level below.
                                ' On an add-on it does so only if that add-on is PH_38. For
                                ' example, a TH_76 inside tile at level 4 on the base sets levels
                                ' 4 and 3.
                                If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then TileOn_InsideLevel(2) = True
                                    Else
                                        TileOn_InsideLevel(2) = True
                                    End If
                                End If
                            ElseIf .Level = 4 Then
                                intTileInside(4) = I
                                boolFoundInside(4) = True
                                TileOn_InsideLevel(4) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then TileOn_InsideLevel(3) = True
                                    Else
                                        TileOn_InsideLevel(3) = True
                                    End If
                                End If
                            ElseIf .Level = 5 Then
                                intTileInside(5) = I
                                boolFoundInside(5) = True
                                TileOn_InsideLevel(5) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then TileOn_InsideLevel(4) = True
                                    Else
                                        TileOn_InsideLevel(4) = True
                                    End If
                                End If
                            ElseIf .Level = 6 Then
                                intTileInside(6) = I
                                boolFoundInside(6) = True
                                TileOn_InsideLevel(6) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_76 Then TileOn_InsideLevel(5) = True
                            ElseIf .Level = 7 Then
                                intTileInside(7) = I
                                boolFoundInside(7) = True
                                TileOn_InsideLevel(7) = True
                            Else
                                intTileInside(0) = I
                                boolFoundInside(0) = True
                                TileOn_InsideLevel(0) = True
                            End If
                        ElseIf .PanelLocation = TSTPAD.PanelLocations.PanelOutside Then
                            If .Level = 1 Then
                                intTileOutside(1) = I
                                boolFoundOutside(1) = True
                                TileOn_OutsideLevel(1) = True
                            ElseIf .Level = 2 Then
                                intTileOutside(2) = I
                                boolFoundOutside(2) = True
                                TileOn_OutsideLevel(2) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_76 Then TileOn_OutsideLevel(1) = True
                            ElseIf .Level = 3 Then
                                intTileOutside(3) = I
                                boolFoundOutside(3) = True
                                TileOn_OutsideLevel(3) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then TileOn_OutsideLevel(2) = True
                                    Else
                                        TileOn_OutsideLevel(2) = True
                                    End If
                                End If
                            ElseIf .Level = 4 Then
                                intTileOutside(4) = I
                                boolFoundOutside(4) = True
                                TileOn_OutsideLevel(4) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then TileOn_OutsideLevel(3) = True
                                    Else
                                        TileOn_OutsideLevel(3) = True
                                    End If
                                End If
                            ElseIf .Level = 5 Then
                                intTileOutside(5) = I
                                boolFoundOutside(5) = True
                                TileOn_OutsideLevel(5) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then TileOn_OutsideLevel(4) = True
                                    Else
                                        TileOn_OutsideLevel(4) = True
                                    End If
                                End If
                            ElseIf .Level = 6 Then
                                intTileOutside(6) = I
                                boolFoundOutside(6) = True
                                TileOn_OutsideLevel(6) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_76 Then TileOn_OutsideLevel(5) = True
                            ElseIf .Level = 7 Then
                                intTileOutside(7) = I
                                boolFoundOutside(7) = True
                                TileOn_OutsideLevel(7) = True
                            Else
                                intTileOutside(0) = I
                                boolFoundOutside(0) = True
                                TileOn_OutsideLevel(0) = True
                            End If
                        End If
                    Else
                        If .PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                            Select Case .Level
                                Case 1
                                    intTileInside(1) = I
                                    boolFoundInside(1) = True
                                    TileOn_InsideLevel(1) = True
                                Case 2
                                    intTileInside(2) = I
                                    boolFoundInside(2) = True
                                    TileOn_InsideLevel(2) = True
                                    If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then TileOn_InsideLevel(1) = True
                                    End If
                                Case 3
                                    intTileInside(3) = I
                                    boolFoundInside(3) = True
                                    TileOn_InsideLevel(3) = True
                                    If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then TileOn_InsideLevel(2) = True
                                    End If
                            End Select
                        ElseIf .PanelLocation = TSTPAD.PanelLocations.PanelOutside Then
                            Select Case .Level
                                Case 1
                                    intTileOutside(1) = I
                                    boolFoundOutside(1) = True
                                    TileOn_OutsideLevel(1) = True
                                Case 2
                                    intTileOutside(2) = I
                                    boolFoundOutside(2) = True
                                    TileOn_OutsideLevel(2) = True
                                    If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then TileOn_OutsideLevel(1) = True
                                    End If
                                Case 3
                                    intTileOutside(3) = I
                                    boolFoundOutside(3) = True
                                    TileOn_OutsideLevel(3) = True
                                    If .TileHeight = TSTPAD.TileHeights.TH_76 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_38 Then TileOn_OutsideLevel(2) = True
                                    End If
                            End Select
                        End If
                    End If
                End If
            End With
        Next
    End Sub
#End Region

#Region "Component2D/Component3D"
    ''' <summary>
    ''' Counts 2D components as each visible panel among slots 0 to 4, plus one when a top trim is
    ''' chosen. For example, a base, two add-ons and a trim give 4.
    ''' </summary>
    Private Function Component2D() As Short
        Dim I As Integer
        Dim iComp As Short
        For I = 0 To 4
            If cPanel(I).Visible = True Then iComp += 1
        Next
        If cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then iComp += 1
        Return iComp
    End Function

    ''' <summary>
    ''' Counts 3D components as one for a visible base, plus each stacked add-on, plus one for a top
    ''' trim, plus each placed tile that is not a back tile. For example, a base, one add-on, a trim
    ''' and three fronts with no back tiles give 6.
    ''' </summary>
    Private Function Component3D() As Short
        Dim I As Short
        Dim iComp As Short
        With cPanel(0)
            If .Visible = True Then iComp = 1
            ' Add-ons are counted from StackOnCount rather than their Visible flag, unlike
            ' Component2D.
            If .StackOnCount > 0 Then iComp += .StackOnCount
            If .TopTrim <> cTALNEDORPanel.TopTrims.N Then iComp += 1
        End With

        For I = 0 To 14
            With cTile(I)
                ' Back tiles are left out because they are excluded from the 3D count, as this
                ' condition shows.
                If .Placed = True And .Type <> TSTPAD.TileTypes.Glazed_Back And .Type <> TSTPAD.TileTypes.Open_Back And .Type <> TSTPAD.TileTypes.Architectural_Glazed_Back Then
                    iComp = iComp + 1
                End If
            End With
        Next
        Component3D = iComp
    End Function

    ''' <summary>
    ''' Writes one 3D component section to file number 1, which the caller must already have open.
    ''' It sets the type, layer, symbol name, insertion point, rotation and EX=0.
    ''' </summary>
    Private Sub WriteSymbol_3D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, _
        ByVal SymType As String, ByVal RT As Short, ByVal iP As String, ByVal SymName As String, ByVal LayerColor As String)
        PrintLine(1, "")
        ' The header joins the symbol number and component number, for example iSym 1 and MyComp 2
        ' give "[Comp_1_2]". Each pair must be unique so sections don't collide.
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=3D" & SymType)
        ' The 3D layer name is always prefixed with "GARDAVAN3".
        PrintLine(1, "LC=GARDAVAN3" & LayerColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=" & iP)
        PrintLine(1, "RT=" & RT)
        PrintLine(1, "EX=0")
    End Sub

    ''' <summary>
    ''' Writes one 2D component section to file number 1. Unlike the 3D form it always inserts at
    ''' the origin with zero rotation and sets EX=1, and its layer name is written as given.
    ''' </summary>
    Private Sub WriteSymbol_2D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, _
        ByVal SymType As String, ByVal SymName As String, ByVal LColor As String)
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=2D" & SymType)
        PrintLine(1, "LC=" & LColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=0,0,0")
        PrintLine(1, "RT=0")
        PrintLine(1, "EX=1")
    End Sub

    ''' <summary>
    ''' Builds a 2D symbol name from "-TT", the width and a type suffix. Modular and super panels,
    ''' with or without raceway, get "F_". Add-ons get "FA". Door panels get "DR" or "DL" from the
    ''' base panel's swing flag. For example, width 30 and a modular panel give "-TT30F_". Any other
    ''' type yields an empty string.
    ''' </summary>
    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PT As cTALNEDORPanel.PanelTypes) As String
        Dim TheSymbolName As String = ""
        With cPanel(0)
            Select Case PT
                Case cTALNEDORPanel.PanelTypes.Modular_Panel, cTALNEDORPanel.PanelTypes.Super_Panel, cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway, cTALNEDORPanel.PanelTypes.Super_Panel_Raceway
                    TheSymbolName = "-TT" & PWidth & "F_"
                Case cTALNEDORPanel.PanelTypes.Door_Panel
                    ' The swing is read from cPanel(0) even though the type comes from the
                    ' argument, so the result follows the base door setting.
                    If cPanel(0).DoorSwingRight = True Then
                        TheSymbolName = "-TT" & PWidth & "DR"
                    Else
                        TheSymbolName = "-TT" & PWidth & "DL"
                    End If
                Case cTALNEDORPanel.PanelTypes.AddOn, cTALNEDORPanel.PanelTypes.AddOn_LayIn, cTALNEDORPanel.PanelTypes.AddOn_TPM42
                    TheSymbolName = "-TT" & PWidth & "FA"
            End Select
        End With
        Return TheSymbolName
    End Function

    ''' <summary>
    ''' Overload for ported tiles that picks the "PI" or "PO" suffix by face. For example, width 24
    ''' inside gives "-TT24PI".
    ''' </summary>
    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PortedTile_Inside As Boolean) As String
        If PortedTile_Inside = True Then
            Return "-TT" & PWidth & "PI"
        Else
            Return "-TT" & PWidth & "PO"
        End If
    End Function
#End Region
End Class
