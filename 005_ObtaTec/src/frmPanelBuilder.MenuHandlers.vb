' Routes menu, toolbar, context-menu and picture-box clicks of the panel builder form to shared
' helpers, and keeps each option's Boolean field, its checked menu item, its toolbar button and
' the INI file in step. Several menu items call Menu_Click with a string key, and the toolbar
' handler maps each button's Tag to one of those keys or to a direct call. Each view option
' follows one pattern: flip a Boolean field, then call a helper that pushes it to the menu, the
' toolbar and the INI file, so GetPanelSettings can restore everything at start by reading the INI
' and calling the same helpers. Base-frame and add-on pictures read an index from the control's
' Tag, set height and type on cPanel(0) and hand off to SetBaseFrameInfo or the add-on routines.
' Dialogs turn TopMost off while open and restore it from boolAlwaysOnTop afterwards.
Option Strict Off
Option Explicit On

Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Central dispatcher keyed by a short string from the menu wrappers and the toolbar handler. A
	''' key with no matching case falls into Case Else and does nothing.
	''' </summary>
	Private Sub Menu_Click(ByVal mnuName As String)
		Select Case mnuName
			Case "Open" ' Open a panel type file.
				' intPos1 receives the position of the extension text and intPos2 the position of
				' the last path separator.
				Dim intPos1, intPos2 As Integer
				Dim myStream As System.IO.Stream
				Dim OpenFileDialog As New System.Windows.Forms.OpenFileDialog()
				With OpenFileDialog
					.DefaultExt = "pty" 'pty type: basic part list for GaldaLinPanel compatible only.
					.Title = "Open PTY File"
					.FileName = ""
					.Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
					.InitialDirectory = strTheProjectPath
					If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
						' InStrRev returns 0 when ".pty", in any letter case, is not in the path. A
						' file picked through "All files" without that text then exits here before
						' any stream is opened.
						intPos1 = InStrRev(.FileName, ".pty", -1, CompareMethod.Text) 'Check the file extension.
                        If intPos1 <= 0 Then Exit Sub
						'Load the file.
						myStream = .OpenFile()
						If Not (myStream Is Nothing) Then
							' On success the panel type is named from the file and pictured. On
							' failure the list selection index is reset to 0 and the name is left
							' unchanged.
							If Load_PTY(.FileName) Then 'Get all the informatin from the file.
								intPos2 = InStrRev(.FileName, IO.Path.DirectorySeparatorChar)
								' The file name is taken from the character after the last
								' path separator, and the last four characters are dropped as the
								' extension. For example, with "C:\a\Box.pty" the separator is at
								' position 5, so the copy starts at index 5 and takes 12 - 5 - 4 =
								' 3 characters, giving "Box".
								If intPos2 > 0 Then mDeclare.strPanelTypeName = New String(.FileName.ToCharArray(intPos2, .FileName.Length - intPos2 - 4))
								' This runs after strPanelTypeName is set, so the picture is built
								' with the name of the newly loaded file.
								PicturePanelType() 'turn a selected list item into a Picture box.
							Else
								SelectedListIndex = 0
							End If
							myStream.Close()
						End If
					End If
				End With
			' Toggle pattern: invert the flag, then ViewPN checks the toolbar button and menu
			' item, saves the flag to the INI file and reassigns every tile's part number.
			Case "PN" ' View PN
				If boolViewPartNumber Then
					boolViewPartNumber = False
				Else
					boolViewPartNumber = True
				End If
				ViewPN()
			' Same toggle pattern for tile images; ViewImg saves the flag and reapplies the images
			' to all tiles.
			Case "Graph" 'Graphic'
				If boolViewImgOnTile Then
					boolViewImgOnTile = False
				Else
					boolViewImgOnTile = True
				End If
				ViewImg()
			' typeChanged is set True elsewhere in this file after edits; clearing everything
			' resets it to False.
			Case "New" 'Clear all.   
				ClearAll()
				typeChanged = False
			' AllWaysOnTop applies the new flag to the form's TopMost property and persists it.
			Case "OnTop" 'Option - On Top
				If boolAlwaysOnTop Then
					boolAlwaysOnTop = False
				Else
					boolAlwaysOnTop = True
				End If
				AllWaysOnTop()
			' ViewStatusbar also resizes the form between two stored heights, depending on whether
			' the status bar is shown.
			Case "StatusBar" 'Option - Status Bar
				If boolViewStatusBar Then
					boolViewStatusBar = False
				Else
					boolViewStatusBar = True
				End If
				ViewStatusbar()
				
			' About and the toolbar Help button both reach this case and show the splash screen
			' with the Splash resource image.
			Case "Help"
				cPB.ShowSplash(True, My.Resources.Splash)
			Case Else
		End Select
	End Sub
	' The items under Option will call the Menu_click subroutine to handle their 
	'    actions
	Private Sub mnuPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPath.Click
		' TopMost is switched off while the project path is shown and is then restored from
		' boolAlwaysOnTop.
		TopMost = False
		cPB.ShowProjectPath()
		If boolAlwaysOnTop Then TopMost = True Else TopMost = False
	End Sub
	
	''' <summary>
	''' These wrappers only forward a key to Menu_Click, so the menu and the toolbar share one code
	''' path for each option.
	''' </summary>
	Private Sub mnuOnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
		Call Menu_Click("OnTop")
	End Sub
	
	Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Call Menu_Click("Help")
	End Sub
	
	Private Sub mnuStatusbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
		Call Menu_Click("StatusBar")
	End Sub
	
	''' <summary>
	''' Tips are toggled here directly rather than through Menu_Click; the toolbar "Tip" case does
	''' the same inversion with Not before calling ShowTips.
	''' </summary>
	Private Sub mnuShowTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
		If boolViewTips Then
			boolViewTips = False
		Else
			boolViewTips = True
		End If
		ShowTips()
	End Sub
	
	''' <summary>
	''' Wired to mnuSIFTag3SideLevel. Passing False makes tag 3 a side level rather than a color,
	''' and sifOption_Color updates both menu checks and the INI file.
	''' </summary>
	Private Sub mnuSIFTag1SideLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag3SideLevel.Click
		sifOption_Color(False)
	End Sub
	
	''' <summary>
	''' Wired to mnuSIFTag3Color. Passing True selects color mode for tag 3.
	''' </summary>
	Private Sub mnuSIFTag1Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag3Color.Click
		sifOption_Color(True)
	End Sub
	
	''' <summary>
	''' The current value is offered as the default text. An empty reply, which InputBox also
	''' returns on Cancel, keeps the old value and skips the frame property refresh.
	''' </summary>
	Private Sub mnuSIFTAG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTAG2.Click
		Dim strReturn As String
		' TopMost is switched off while the input box is open and is restored from boolAlwaysOnTop
		' after it closes.
		TopMost = False
		strReturn = InputBox("Enter the new SIF Tag 2 value below:", "SIF Tag 2 Value", strsifTag2)
		If strReturn <> "" Then
			strsifTag2 = strReturn
			UpdateFrameProperty(0)
		End If
		If boolAlwaysOnTop Then TopMost = True Else TopMost = False
	End Sub
	
    ''' <summary>
    ''' Decides whether the remove-add-on menu items are enabled. Any panel with stacked add-ons
    ''' counts. A Super_Panel also counts when its pHeight is over 97, even with a StackOnCount of
    ''' 0.
    ''' </summary>
    Private Function FoundAddOn() As Boolean
        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel Then
            If cPanel(0).pHeight > 97 Or cPanel(0).StackOnCount > 0 Then
                FoundAddOn = True
            Else
                FoundAddOn = False
            End If
        Else
            If cPanel(0).StackOnCount > 0 Then FoundAddOn = True Else FoundAddOn = False
        End If
    End Function
	
	''' <summary>
	''' Passes the current StackOnCount to AddOn_Remove as the add-on to remove. The context-menu
	''' handler below does exactly the same.
	''' </summary>
	Private Sub mnuRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
        AddOn_Remove(cPanel(0).StackOnCount)
	End Sub
	
	Private Sub mnuCRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
		AddOn_Remove(cPanel(0).StackOnCount)
	End Sub
	
	''' <summary>
	''' The main menu and the context menu share RemoveAllAddOns.
	''' </summary>
	Private Sub mnuRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
		RemoveAllAddOns()
	End Sub
	
	Private Sub mnuCRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
		RemoveAllAddOns()
	End Sub
	
    ''' <summary>
    ''' Tiles are cleared only when CheckIfTilesPlaced reports at least one; the context-menu copy
    ''' below uses the same guard.
    ''' </summary>
    Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        If CheckIfTilesPlaced() Then ClearAllTiles()
    End Sub
	
    Private Sub mnuCClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        If CheckIfTilesPlaced() Then ClearAllTiles()
    End Sub
	
	''' <summary>
	''' The enabled states are recomputed each time the menu opens, so they always reflect the
	''' current panel rather than the state when the form was loaded.
	''' </summary>
	Private Sub mnuOptions_DropDownOpened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptions.DropDownOpened
        If FoundAddOn() Then
            mnuRemoveTop.Enabled = True
            mnuRemoveAll.Enabled = True
        Else
            mnuRemoveTop.Enabled = False
            mnuRemoveAll.Enabled = False
        End If
        If CheckIfTilesPlaced() Then
            mnuClearAll.Enabled = True
        Else
            mnuClearAll.Enabled = False
        End If
	End Sub
	
	''' <summary>
	''' Mirrors mnuOptions_DropDownOpened for the context-menu copies of the same items, using the
	''' same two checks.
	''' </summary>
	Private Sub mnuPopupPanel_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupPanel.Opening
        If FoundAddOn() Then
            mnuCRemoveTop.Enabled = True
            mnuCRemoveAll.Enabled = True
        Else
            mnuCRemoveTop.Enabled = False
            mnuCRemoveAll.Enabled = False
        End If
        If CheckIfTilesPlaced() Then
            mnuCClearAll.Enabled = True
        Else
            mnuCClearAll.Enabled = False
        End If
	End Sub
	
	''' <summary>
	''' Both properties entries edit frame index 0, the same index the SIF Tag 2 handler refreshes.
	''' </summary>
	Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProperties.Click
		UpdateFrameProperty(0)
	End Sub
	
	Private Sub mnuCProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click
		UpdateFrameProperty(0)
	End Sub
	
	''' <summary>
	''' The current tile is cleared first, and CheckForStrays then runs on the layout that results.
	''' </summary>
	Private Sub mnuDeleteTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
		ClearTile(intcurrentTile)
		CheckForStrays()
	End Sub
	
	Private Sub mnuTileProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
		UpdateElementProperty(intcurrentTile)
	End Sub
	
	''' <summary>
	''' The special-input item appears only when the clicked tile is of the Special type; for every
	''' other type it is hidden.
	''' </summary>
	Private Sub mnuPopupTile_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupTile.Opening
		If cTile(intcurrentTile).Type = GaldaLinPAD.TileTypes.Special Then
			mnuInput.Visible = True
		Else
			mnuInput.Visible = False
		End If
	End Sub
	
    ''' <summary>
    ''' Order matters here: the flag must be set before the modal dialog opens, and the part number
    ''' is rebuilt only after ShowDialog returns.
    ''' </summary>
    Private Sub mnuInputSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInput.Click

        UseSpecialName = True 'Reset to False in frminput.
        frmInput.ShowDialog()

        ' The part number is rebuilt from the tile index, the tile height converted to its string
        ' form, and the fixed "xx" argument. AssignTilePartnumber then applies it to the tile.
        cTile(intcurrentTile).PartNumber = FindPartNumber_Tile(intcurrentTile, ConvertTileHeight_TH_STR(cTile(intcurrentTile).TileHeight), "xx")

        AssignTilePartnumber(intcurrentTile)

    End Sub
	
    ''' <summary>
    ''' The menu and context-menu Match items both call MatchInside2Outside.
    ''' </summary>
    Private Sub mnuMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
        MatchInside2Outside()
    End Sub
	
    Private Sub mnuCMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
        MatchInside2Outside()
    End Sub
	
    ''' <summary>
    ''' Copies the status-bar swatch color to the current tile, looks up the matching ACAD color,
    ''' and marks the type as changed.
    ''' </summary>
    Private Sub mnuTileToDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileToDefault.Click
        cTile(intcurrentTile).ButtonColor = picStatusBarColor.BackColor
        cTile(intcurrentTile).ACADColor = cColor.FindACAD_Color(picStatusBarColor.BackColor)
        typeChanged = True
    End Sub
	
    ''' <summary>
    ''' The reverse copy changes only the swatch, so typeChanged is left as it is.
    ''' </summary>
    Private Sub mnuDefaultToTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefaultToTile.Click
        picStatusBarColor.BackColor = cTile(intcurrentTile).ButtonColor
    End Sub
	
	''' <summary>
	''' On Error Resume Next makes any runtime error raised in these branches be ignored, and
	''' execution continues with the next statement.
	''' </summary>
	Private Sub MnuToolBar_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolBar.ItemClicked
		On Error Resume Next
		
		' The button's Tag text selects the action. Save, SaveAs, Print, Preview, Tip, Exit and
		' Catalog are handled here directly, and the "Status" tag maps to the "StatusBar" key.
		Select Case e.ClickedItem.Tag.ToString
			Case "New" : Menu_Click("New")
			Case "Open" : Menu_Click("Open")
			Case "Save" : SaveFiles(False)
			Case "SaveAs" : SaveAs()
			Case "Print" : DoPrint()
			Case "Preview" : DoPrintPreview()
			Case "PN" : Menu_Click("PN")
			Case "Graph" : Menu_Click("Graph")
			Case "OnTop" : Menu_Click("OnTop")
			Case "Status" : Menu_Click("StatusBar")
			Case "Help" : Menu_Click("Help")
			Case "Tip" : boolViewTips = Not boolViewTips : ShowTips()
			Case "Exit" : Me.Close()
			' The button's checked state is the source of truth: it is inverted, copied into
			' boolCatalogView and written to the INI file at once.
			Case "Catalog"
                btCatalogView.Checked = Not btCatalogView.Checked
                boolCatalogView = btCatalogView.Checked
                cPB.INI_Write("Options", "Catalog View", CStr(boolCatalogView), strPathINI)
		End Select
	End Sub
	
	Private Sub mnuPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPanelOptions.Click
		ShowPanelOption(False)
    End Sub
	
	''' <summary>
	''' The context-menu version also clears TopTrimOption after the options are shown.
	''' </summary>
	Private Sub mnuCPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click
		ShowPanelOption(False)
		If TopTrimOption Then TopTrimOption = False
	End Sub
	
	''' <summary>
	''' Shared by tile recoloring and the status-bar swatch. It passes the 10-entry palette to the
	''' color picker as two space-separated strings: OLE color numbers and uppercase labels. For
	''' example, with Red and Lime first the numbers string starts "255 65280". If the user
	''' confirms, the new color is applied, the edited palette is copied back, and typeChanged is
	''' set True.
	''' </summary>
	Private Sub EditTileColor(ByVal LoadColor As System.Drawing.Color, ByVal EditTile As Boolean)
		
        Dim i As Short
        Dim strColor As String = ""
        Dim strText As String = ""
		
		TopMost = False
        For i = 1 To 10
            ' Only the first entry is added without a leading space. The label loop below does the
            ' same by testing i = 1.
            If strColor = "" Then
                strColor = CStr(ColorTranslator.ToOle(ColorColor(i)))
            Else
                strColor = strColor & " " & CStr(ColorTranslator.ToOle(ColorColor(i)))
            End If
		Next 
        For i = 1 To 10
            If i = 1 Then strText = UCase(ColorText(i)) Else strText = strText & " " & UCase(ColorText(i))
        Next 
		
		cColor.LoadColorPicker(LoadColor, strColor, strText)
        If cColor.OkToChangeColor() Then
            If EditTile Then
                ' Every placed tile among indexes 0 to 14 that still had the old color takes the
                ' new one, so one edit recolors all matching tiles.
                For i = 0 To 14
                    If cTile(i).Placed Then
                        If cTile(i).ButtonColor = cColor.PreviouseColor Then
                            cTile(i).ButtonColor = cColor.ColorToChangeTo
                            cTile(i).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
                        End If
                    End If
                Next
                ' The current tile is recolored even when it is not placed or had a different
                ' color.
                cTile(intcurrentTile).ButtonColor = cColor.ColorToChangeTo
                cTile(intcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
            Else
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If

            ' The palette is copied back from the picker, so palette edits made in the dialog
            ' persist in ColorColor and ColorText.
            For i = 1 To 10
                ColorColor(i) = cColor.ColorPal_Color(i)
                ColorText(i) = cColor.ColorPal_Label(i)
            Next i
            ' typeChanged is also set when only the status-bar swatch changed.
            typeChanged = True
        End If
        If boolAlwaysOnTop Then TopMost = True Else TopMost = False
    End Sub
	
	Private Sub mnuEditColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
		EditTileColor(cTile(intcurrentTile).ButtonColor, True)
	End Sub
	
	Private Sub picStatusBarColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
		EditTileColor(picStatusBarColor.BackColor, False)
	End Sub
	
	Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
		SaveFiles(False)
	End Sub
	
	Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
		SaveAs()
	End Sub
	
    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        Menu_Click("Open")
    End Sub

    ''' <summary>
    ''' The Delete key passes the list and the project, 3D symbol and SIF directories to
    ''' cPB.DeletPanelTypeSelected. Enter opens the selected type only when SelectedListIndex is 0
    ''' or more.
    ''' </summary>
    Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete : cPB.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
            Case Keys.Enter : If SelectedListIndex >= 0 Then OpenPanelTypeSelected()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' A double-click opens the selected type without the index check that Enter uses.
    ''' </summary>
    Private Sub lstTypesList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.DoubleClick
        OpenPanelTypeSelected()
    End Sub
	
	Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
		DoPrintPreview()
	End Sub
	
	Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
		DoPrint()
	End Sub
	
    ''' <summary>
    ''' Reads each option from the INI "Options" section with a default and applies it through its
    ''' helper. Each helper also writes the value straight back to the INI, so missing keys are
    ''' filled in with their defaults.
    ''' </summary>
    Private Sub GetPanelSettings()
        boolAlwaysOnTop = ConvertStrToBool(cPB.INI_Read("Options", "Always On Top", strPathINI, "True"))
        AllWaysOnTop()


        boolViewStatusBar = ConvertStrToBool(cPB.INI_Read("Options", "Status Bar", strPathINI, "True"))
        ViewStatusbar()


        boolViewPartNumber = ConvertStrToBool(cPB.INI_Read("Options", "Part Number", strPathINI, "True"))
        ViewPN()


        boolViewImgOnTile = ConvertStrToBool(cPB.INI_Read("Options", "Tile Image", strPathINI, "False"))
        ViewImg()


        boolViewTips = ConvertStrToBool(cPB.INI_Read("Options", "Show Tip", strPathINI, "True"))
        ShowTips()


        ' This compares against the exact text "True" rather than using ConvertStrToBool, so any
        ' other stored text selects side-level mode.
        If cPB.INI_Read("Options", "Tag 3 is color", strPathINI, "True") = "True" Then
            sifOption_Color(True)
        Else
            sifOption_Color(False)
        End If


        ' The empty default means a missing key leaves TAG 1 off; only the exact text "True" turns
        ' it on.
        If cPB.INI_Read("Options", "TAG 1", strPathINI, "") = "True" Then
            mnuSIFTag1.Checked = True
            bool_TAG1 = True
        Else
            mnuSIFTag1.Checked = False
            bool_TAG1 = False
        End If

        ' Catalog view is applied to the button only; nothing is written back here.
        boolCatalogView = ConvertStrToBool(cPB.INI_Read("Options", "Catalog View", strPathINI, "True"))
        btCatalogView.Checked = boolCatalogView
    End Sub
	
	''' <summary>
	''' Pushes boolAlwaysOnTop to the form, the toolbar button and the menu check, then persists it.
	''' </summary>
	Private Sub AllWaysOnTop()
		TopMost = boolAlwaysOnTop
		btOnTop.Checked = boolAlwaysOnTop
		mnuOnTop.Checked = boolAlwaysOnTop
		TopMost = boolAlwaysOnTop
        cPB.INI_Write("Options", "Always On Top", CStr(boolAlwaysOnTop), strPathINI)
	End Sub
	
	''' <summary>
	''' The form height comes from HeightNoStatusbar or HeightStatusbar, so hiding the bar also
	''' shrinks the window.
	''' </summary>
	Private Sub ViewStatusbar()
		mnuStatusbar.Checked = boolViewStatusBar
		btStatus.Checked = boolViewStatusBar
		StatusBar.Visible = boolViewStatusBar
		If Not boolViewStatusBar Then
			Me.Height = CInt(HeightNoStatusbar)
		Else
			Me.Height = CInt(HeightStatusbar)
		End If
        cPB.INI_Write("Options", "Status Bar", CStr(boolViewStatusBar), strPathINI)
	End Sub
	
    ''' <summary>
    ''' After saving the flag, every tile's part number is reassigned so the labels match the new
    ''' setting.
    ''' </summary>
    Private Sub ViewPN()
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber
        cPB.INI_Write("Options", "Part Number", CStr(boolViewPartNumber), strPathINI)
        AssignAllPartNumber()
    End Sub
	
    Private Sub ViewImg()
        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile
        cPB.INI_Write("Options", "Tile Image", CStr(boolViewImgOnTile), strPathINI)
        AssignAllTileImage()
    End Sub
	
	Private Sub ShowTips()
		mnuShowTip.Checked = boolViewTips
		btToolTip.Checked = boolViewTips
		ToolTip.Active = boolViewTips
        cPB.INI_Write("Options", "Show Tip", CStr(boolViewTips), strPathINI)
	End Sub
	
    ''' <summary>
    ''' Keeps the two tag 3 menu items mutually exclusive and stores the mode in bool_TAG3_IsColor
    ''' and the INI file.
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        If optionColor = False Then
            mnuSIFTag3SideLevel.Checked = True
            mnuSIFTag3Color.Checked = False
            bool_TAG3_IsColor = False
            cPB.INI_Write("Options", "tag 3 is color", "False", strPathINI)
        Else
            mnuSIFTag3Color.Checked = True
            mnuSIFTag3SideLevel.Checked = False
            bool_TAG3_IsColor = True
            cPB.INI_Write("Options", "tag 3 is color", "True", strPathINI)
        End If
    End Sub
	
	''' <summary>
	''' Power panel base frames. The Tag of the clicked picture, from 0 to 6, picks the height.
	''' ClearFrame runs first, so a Tag outside 0 to 6 leaves pHeight as ClearFrame left it.
	''' SetBaseFrameInfo then runs with the new type.
	''' </summary>
	Private Sub Ex_BaseFrame_P_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_P_0.MouseDown, Ex_BaseFrame_P_1.MouseDown, Ex_BaseFrame_P_2.MouseDown, Ex_BaseFrame_P_3.MouseDown, Ex_BaseFrame_P_4.MouseDown, Ex_BaseFrame_P_5.MouseDown, Ex_BaseFrame_P_6.MouseDown
        Dim BaseFrameNo As Integer
		
        BaseFrameNo = ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString)
        Call ClearFrame()
        Select Case BaseFrameNo
            ' For example, Tag "3" converts to 3 and selects PH_152.
            Case Is = 0 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91
            Case Is = 1 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_107
            Case Is = 2 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130
            Case Is = 3 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_152
            Case Is = 4 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168
            Case Is = 5 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_183
            Case Is = 6 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206
        End Select
        cPanel(0).Type = cGaldaLinPanel.PanelTypes.Power_Panel
        Call SetBaseFrameInfo(cPanel(0).Type, True)
    End Sub
	
	''' <summary>
	''' Hover feedback shared by the power frame pictures: leaving restores the default cursor and
	''' clears the status text.
	''' </summary>
	Private Sub Ex_PBaseFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_P_0.MouseLeave, Ex_BaseFrame_P_1.MouseLeave, Ex_BaseFrame_P_2.MouseLeave, Ex_BaseFrame_P_3.MouseLeave, Ex_BaseFrame_P_4.MouseLeave, Ex_BaseFrame_P_5.MouseLeave, Ex_BaseFrame_P_6.MouseLeave
        CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        Call Status_Text_Icon("", Nothing)
	End Sub
	
	''' <summary>
	''' Moving over a picture shows the hand cursor and a hint in the status bar.
	''' </summary>
	Private Sub Ex_PBaseFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_P_0.MouseMove, Ex_BaseFrame_P_1.MouseMove, Ex_BaseFrame_P_2.MouseMove, Ex_BaseFrame_P_3.MouseMove, Ex_BaseFrame_P_4.MouseMove, Ex_BaseFrame_P_5.MouseMove, Ex_BaseFrame_P_6.MouseMove
        CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Hand
        Call Status_Text_Icon("Click to select a base frame.", Nothing)
	End Sub
	
	''' <summary>
	''' Same flow as the power frames, but the panel type is set to Standard_Panel.
	''' </summary>
	Private Sub Ex_BaseFrame_S_0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_S_0.MouseDown, Ex_BaseFrame_S_1.MouseDown, Ex_BaseFrame_S_2.MouseDown, Ex_BaseFrame_S_3.MouseDown, Ex_BaseFrame_S_4.MouseDown, Ex_BaseFrame_S_5.MouseDown, Ex_BaseFrame_S_6.MouseDown
        Dim BaseFrameNo As Integer
		
        BaseFrameNo = ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString)
        Call ClearFrame()
        ' Tags 0 to 6 map to heights 91 to 206.
        Select Case BaseFrameNo
            Case Is = 0 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91
            Case Is = 1 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_107
            Case Is = 2 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130
            Case Is = 3 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_152
            Case Is = 4 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168
            Case Is = 5 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_183
            Case Is = 6 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206
        End Select
        cPanel(0).Type = cGaldaLinPanel.PanelTypes.Standard_Panel
        Call SetBaseFrameInfo(cPanel(0).Type, True)
	End Sub
	
    Private Sub Ex_BaseFrame_S_0_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_S_0.MouseLeave, Ex_BaseFrame_S_1.MouseLeave, Ex_BaseFrame_S_2.MouseLeave, Ex_BaseFrame_S_3.MouseLeave, Ex_BaseFrame_S_4.MouseLeave, Ex_BaseFrame_S_5.MouseLeave, Ex_BaseFrame_S_6.MouseLeave
        CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        Call Status_Text_Icon("", Nothing)
    End Sub

	Private Sub Ex_BaseFrame_S_0_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_S_0.MouseMove, Ex_BaseFrame_S_1.MouseMove, Ex_BaseFrame_S_2.MouseMove, Ex_BaseFrame_S_3.MouseMove, Ex_BaseFrame_S_4.MouseMove, Ex_BaseFrame_S_5.MouseMove, Ex_BaseFrame_S_6.MouseMove
        CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Hand
        Call Status_Text_Icon("Click to select a base frame.", Nothing)
	End Sub
	
	''' <summary>
	''' Modular power panel frames. Only the 0, 2, 4 and 6 pictures are wired, so in practice PH_91,
	''' PH_130, PH_168 and PH_206 are reached.
	''' </summary>
	Private Sub Ex_BaseFrame_MP_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_MP_0.MouseDown, Ex_BaseFrame_MP_2.MouseDown, Ex_BaseFrame_MP_4.MouseDown, Ex_BaseFrame_MP_6.MouseDown
        Dim BaseFrameNo As Integer
		
        BaseFrameNo = ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString)
        Call ClearFrame()
        Select Case BaseFrameNo
            Case Is = 0 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91
            Case Is = 1 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_107
            Case Is = 2 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130
            Case Is = 4 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168
            Case Is = 6 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206
        End Select
        cPanel(0).Type = cGaldaLinPanel.PanelTypes.Modular_Power_Panel
        Call SetBaseFrameInfo(cPanel(0).Type, True)
	End Sub
	
	Private Sub Ex_BaseFrame_MP_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_MP_0.MouseLeave, Ex_BaseFrame_MP_2.MouseLeave, Ex_BaseFrame_MP_4.MouseLeave, Ex_BaseFrame_MP_6.MouseLeave
        CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        Call Status_Text_Icon("", Nothing)
    End Sub

	Private Sub Ex_BaseFrame_MP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_MP_0.MouseMove, Ex_BaseFrame_MP_2.MouseMove, Ex_BaseFrame_MP_4.MouseMove, Ex_BaseFrame_MP_6.MouseMove
        CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Hand
        Call Status_Text_Icon("Click to select a base frame.", Nothing)
	End Sub
	
	''' <summary>
	''' Super_Panel frames come from the X pictures, again wired only for Tags 0, 2, 4 and 6.
	''' </summary>
	Private Sub Ex_BaseFrame_S_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_X_0.MouseDown, Ex_BaseFrame_X_2.MouseDown, Ex_BaseFrame_X_4.MouseDown, Ex_BaseFrame_X_6.MouseDown
        Dim BaseFrameNo As Integer
		
        BaseFrameNo = ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString)
        Call ClearFrame()
        Select Case BaseFrameNo
            Case Is = 0 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_91
            Case Is = 2 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_130
            Case Is = 4 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_168
            Case Is = 6 : cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206
        End Select
        cPanel(0).Type = cGaldaLinPanel.PanelTypes.Super_Panel
        Call SetBaseFrameInfo(cPanel(0).Type, True)

    End Sub

    Private Sub Ex_BaseFrame_S_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_X_0.MouseLeave, Ex_BaseFrame_X_2.MouseLeave, Ex_BaseFrame_X_4.MouseLeave, Ex_BaseFrame_X_6.MouseLeave
        CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        Call Status_Text_Icon("", Nothing)
    End Sub

    Private Sub Ex_BaseFrame_S_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_X_0.MouseMove, Ex_BaseFrame_X_2.MouseMove, Ex_BaseFrame_X_4.MouseMove, Ex_BaseFrame_X_6.MouseMove
        CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Hand
        Call Status_Text_Icon("mouseMove to select a base frame.", Nothing)
	End Sub
	
	''' <summary>
	''' The door panel has a single picture, so no Tag is read and the height is always PH_206.
	''' </summary>
	Private Sub Ex_Door_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Door.MouseDown
		Call ClearFrame()
		cPanel(0).pHeight = cGaldaLinPanel.PanelHeights.PH_206
		cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel
		Call SetBaseFrameInfo(cPanel(0).Type, True)
	End Sub
	
	Private Sub Ex_Door_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Door.MouseLeave
        CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Default
        Call Status_Text_Icon("", Nothing)
    End Sub
	
	Private Sub Ex_Door_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Door.MouseMove
        CType(sender, System.Windows.Forms.Control).Cursor = System.Windows.Forms.Cursors.Hand
        Call Status_Text_Icon("Click to select a base frame.", Nothing)
	End Sub
	
	''' <summary>
	''' Adds an add-on only when Stack_Ok allows it. Tag 6 or 5 adds an over panel of PH_107 or
	''' PH_76, Tag 4 adds a PH_8 cable lay-in, and Tags 1 and 0 add PH_38 and PH_15 add-ons. Tags 0,
	''' 4, 5 and 6 also set their matching flags.
	''' </summary>
	Private Sub Ex_AddFrame_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame_0.MouseDown, Ex_AddFrame_1.MouseDown, Ex_AddFrame_4.MouseDown, Ex_AddFrame_5.MouseDown, Ex_AddFrame_6.MouseDown
        Dim PicNo As Integer
		
		If Stack_Ok Then
            PicNo = ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString)
            Select Case PicNo
                Case Is = 6
                    boolOverPanel = True
                    cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_107, cGaldaLinPanel.PanelTypes.Over_Panel)
                Case Is = 5
                    boolOverPanel = True
                    cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_76, cGaldaLinPanel.PanelTypes.Over_Panel)
                Case Is = 4
                    boolCableLayInAdded = True
                    cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_8, cGaldaLinPanel.PanelTypes.Cable_LayIn)
                Case Is = 1
                    cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_38, cGaldaLinPanel.PanelTypes.AddOn)
                Case Is = 0
                    bool15cmAdded = True
                    cPanel(0).AddOn_Add(cGaldaLinPanel.PanelHeights.PH_15, cGaldaLinPanel.PanelTypes.AddOn)
            End Select
            ' AddOn_Added runs after the Select, even when the Tag matched no case.
            Call AddOn_Added(PicNo)

            ' The type name is taken from the total-height label text and shown in cboTypes.
            strPanelTypeName = lblTotalHeight.Text
            cboTypes.Text = strPanelTypeName
            ' runcatalog is True only while CatalogView_Panel runs for the new stack count.
            runcatalog = True
            Call CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False)
            runcatalog = False
            ' If the catalog step set mDeclare.Cancel, the add-on just added is removed again by
            ' stack count, and the flag is reset so the next add starts clean.
            If mDeclare.Cancel Then
                AddOn_Remove(cPanel(0).StackOnCount)
                mDeclare.Cancel = False
            End If
        End If
	End Sub
	
	''' <summary>
	''' Leaving an add-on picture only clears the status text.
	''' </summary>
	Private Sub Ex_AddFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AddFrame_0.MouseLeave, Ex_AddFrame_1.MouseLeave, Ex_AddFrame_4.MouseLeave, Ex_AddFrame_5.MouseLeave, Ex_AddFrame_6.MouseLeave
        Call Status_Text_Icon("", Nothing)
	End Sub
	

End Class
