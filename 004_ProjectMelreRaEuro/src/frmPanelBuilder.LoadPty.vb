' Loads a saved panel-type file back into the form, reading each value as a section/key pair
' through cPB.INI_Read, and rebuilds the panel, add-on, tile, colour and note state from it.
' Load_PTY clears the form and checks the path and the file's Name entry against STITLE, then
' fills cPanel(0)'s top trim, then up to four visible panels, then up to fifteen placed tiles,
' then ten colours and three notes. Each option list is stored by group and level, and the
' counters that size its arrays are read before the arrays are filled. It returns True after
' resetting the file-opened and change flags, or False after a message when a check fails or the
' tile array runs out of free slots.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Returns True when the whole file has been read into the form and False on an empty path, a
    ''' missing file, a Name entry that is not STITLE, or no free tile slot; the early exits leave
    ''' whatever was loaded up to that point.
    ''' </summary>
    Private Function Load_PTY(ByVal FilePath As String) As Boolean

		Dim i, j As Integer
		' Declared but never read or assigned further in this function.
		Dim eventArgs As System.Windows.Forms.MouseEventArgs = Nothing
		' Used both as the panel index in the panel loop and, later, as the note index; before the
		' panel loop it is still zero, so the top-trim keys all start with "0_".
		Dim Panel As Short
		Dim nextIndex As Short
		Dim tmpStr As String
		Dim k As Short
		' Keeps ShowOptionWindow's value so the option window can be suppressed while loading and
		' put back afterwards.
		Dim OWSstate As Boolean

		OWSstate = False
		Cursor = Cursors.WaitCursor

		' From here on, any statement that raises an error is skipped and execution goes on with
		' the next one. For example, CBool("") on a missing key throws, so that assignment is
		' skipped and the field keeps the value it had.
		On Error Resume Next


		' Runs before any field is read, so the values loaded below replace a cleared form rather
		' than mixing with the previous design.
		ClearAll()

		If ShowOptionWindow = True Then
			'save the window state
			OWSstate = ShowOptionWindow
			' Turned off while loading; the same saved value is written back on each early exit
			' below and after the panel loop.
			ShowOptionWindow = False
		End If
		'if no name was entered then notify the user and exit to the calling function
		If FilePath = "" Then
			MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "  No Load Path Specified")
			Cursor = Cursors.Default
			ShowOptionWindow = OWSstate
			Load_PTY = False
			Exit Function
		End If

		'Make sure the file exists
		If Not System.IO.File.Exists(FilePath) Then
			'The file does not exist.
			MsgBox(FilePath & Chr(13) & "This file could not be located to load.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "  File Not Found")
			Cursor = Cursors.Default
			ShowOptionWindow = OWSstate
			Load_PTY = False
			Exit Function

			'verify this is a valid file
		ElseIf cPB.INI_Read("PanelBuilder Info", "Name", FilePath, "") <> STITLE Then
			'this is the wrong type of file
			MsgBox(FilePath & Chr(13) & "The selected file is not a valid file of ProjectPanel for Selrilia European Leverage.", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "  Invalid File")
			Cursor = Cursors.Default
			ShowOptionWindow = OWSstate
			Load_PTY = False
			Exit Function
		End If

		' The panel type name is kept in strPanelTypeName because the list highlight at the end of
		' the function also uses it.
		strPanelTypeName = cPB.INI_Read("PanelBuilder Info", "Panel Type", FilePath, "")
		Me.cboTypes.Text = strPanelTypeName
		txtPanelTypeDescription.Text = cPB.INI_Read("PanelBuilder Info", "Panel Type Discription", FilePath, "")

		lblBaseHeight.Text = cPB.INI_Read("Panels", "Base Height", FilePath, "")
		lblTotalHeight.Text = cPB.INI_Read("Panels", "Total Height", FilePath, "")
		lblAddOnHeight.Text = cPB.INI_Read("Panels", "Total Stack Height", FilePath, "")
		CatalogCode = cPB.INI_Read("Panels", "CatalogCode", FilePath, "")
		' A file without a CatalogCode entry falls back to "ELE"; any non-empty stored code is
		' kept as it is.
		CatalogCode = IIf(CatalogCode = "", "ELE", CatalogCode)
		strsifTag2 = cPB.INI_Read("Panels", "strSifTag2", FilePath, "")
		lblTopTrim.Text = cPB.INI_Read("Panels", "Top Trim", FilePath, "")
		With cPanel(0)
			' The top trim is read twice, once into the label above and once into cPanel(0), so
			' the label and the panel show the same stored text.
			.TopTrim = cPB.INI_Read("Panels", "Top Trim", FilePath, "")

			.TopTrimOptionComplete = CBool(cPB.INI_Read("Panels", Panel & "_trON_Complete", FilePath, ""))

			' j has not been assigned yet at this point, so the key is built with j equal to zero.
			.TopTrimON_Counter = ConvertStrToInt(cPB.INI_Read("Panels", Panel & "_" & j & "_trON_Counter", FilePath, ""))

			.TopTrim_Gtable_Counter = ConvertStrToInt(cPB.INI_Read("Panels", Panel & "_trGtable_Counter", FilePath, ""))

			' The per-group level counts are stored from index 1; with a zero counter the level
			' array is not resized and the nested loop below does nothing.
			If .TopTrim_Gtable_Counter > 0 Then
				ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
				For j = 1 To .TopTrim_Gtable_Counter
					.TopTrimON_Level(j) = ConvertStrToInt(cPB.INI_Read("Panels", Panel & "_" & j & "_trON_G_Counter", FilePath, ""))
				Next j
			End If

			' j here is whatever the group loop above left it at: one past TopTrim_Gtable_Counter
			' when that loop ran, otherwise still zero.
			.TopTrimOption.PD = cPB.INI_Read("Panels", Panel & "_" & j & "_trPD", FilePath, "")
			.TopTrimOption.PL = cPB.INI_Read("Panels", Panel & "_" & j & "_trPL", FilePath, "")
			.TopTrimOption.WT = cPB.INI_Read("Panels", Panel & "_" & j & "_trWT", FilePath, "")
			.TopTrimOption.PZ = cPB.INI_Read("Panels", Panel & "_" & j & "_trPZ", FilePath, "")
			.TopTrimOption.IM = cPB.INI_Read("Panels", Panel & "_" & j & "_trIM", FilePath, "")
			.TopTrimOption.CG = cPB.INI_Read("Panels", Panel & "_" & j & "_trCG", FilePath, "")
			.TopTrimOption.VO = cPB.INI_Read("Panels", Panel & "_" & j & "_trVO", FilePath, "")

			' A top trim of N clears the status picture and reads no option lists; options are
			' read only when the ON counter is positive.
			If .TopTrim = cTLE_EuroPanel.PanelTopTrim.N Then
				picTopTrimOption.Image = Nothing
			ElseIf .TopTrimON_Counter > 0 Then
				'ReDim the Top Trim options to the correct sizes
				ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
				ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
				ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
				ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)	'31 Jan 2015 German table levels track

				For i = 1 To .TopTrim_Gtable_Counter
					For j = 1 To .TopTrimON_Level(i)
						' Keys follow "<panel>_<group>_<level>_trON"; for group 2, level 1 of
						' panel 0 the key is "0_2_1_trON".
						.TopTrimOption.ONs(i, j) = cPB.INI_Read("Panels", Panel & "_" & i & "_" & j & "_trON", FilePath, "")
						.TopTrimOption.ODs(i, j) = cPB.INI_Read("Panels", Panel & "_" & i & "_" & j & "_trOD", FilePath, "")
						.TopTrimOption.OGs(i, j) = cPB.INI_Read("Panels", Panel & "_" & i & "_" & j & "_trOG", FilePath, "")
						.TopTrimOption.OLs(i, j) = cPB.INI_Read("Panels", Panel & "_" & i & "_" & j & "_trOL", FilePath, "")	'31 Jan 2015 German table levels track
						' Appends each option and a trailing space to the existing text, so
						' options "A" and "B" add "A B " to TopTrimOptions.
						.TopTrimOptions = .TopTrimOptions & .TopTrimOption.ONs(i, j) & " "
						.TopTrimOptiondescriptions = .TopTrimOptiondescriptions & .TopTrimOption.ODs(i, j) & " "
					Next j
				Next i

				' The picture shows the stored completeness flag only when options exist;
				' otherwise it is cleared in the Else branch below.
				If .TopTrimOptionComplete = True Then
					picTopTrimOption.Image = My.Resources.Complete
				Else
					picTopTrimOption.Image = My.Resources.Incomplete
				End If
			Else
				picTopTrimOption.Image = Nothing
			End If
		End With

		'loop through the array of panels loading into the array the values of each panel
		For Panel = 0 To 3

			' Only panels saved with _Visible exactly "True" are loaded; any other value,
			' including a missing key, skips that index completely.
			If cPB.INI_Read("Panels", Panel & "_Visible", FilePath, "") = "True" Then

				With cPanel(Panel)
					.Type = ConvertPanelType_STR_PT(ConvertStrToInt(cPB.INI_Read("Panels", Panel & "_pType", FilePath, "")))

					.pHeight = ConvertPanelHeight_STR_PH(cPB.INI_Read("Panels", Panel & "_pHeightSTR", FilePath, ""), 0)

					' On the stacked panels 1 to 3, a 76 height is stored as the add-on variant,
					' so a saved PH_76 on panel 2 becomes PHA_76 before the height flags are set.
					If Panel > 0 And .pHeight = cTLE_EuroPanel.PanelHeights.PH_76 Then .pHeight = cTLE_EuroPanel.PanelHeights.PHA_76

					If .pHeight = cTLE_EuroPanel.PanelHeights.PHA_61 Then
						bool61inchadded = True
					' The same PHA_76 height sets a different flag on the base panel (index 0)
					' than on a stacked panel.
					ElseIf .pHeight = cTLE_EuroPanel.PanelHeights.PHA_76 Then
						If Panel > 0 Then
							bool80Binchadded = True
						Else
							bool76inchadded = True
						End If
					ElseIf .pHeight = cTLE_EuroPanel.PanelHeights.PHA_23 Then
						bool23inchadded = True
					ElseIf .pHeight = cTLE_EuroPanel.PanelHeights.PHA_30 Then
						bool30inchadded = True
					ElseIf .pHeight = cTLE_EuroPanel.PanelHeights.PHA_53 Then
						bool53inchadded = True
					ElseIf .pHeight = cTLE_EuroPanel.PanelHeights.PHA_45 Then
						bool45inchadded = True
					End If

					' The part number is looked up with "xx" as the third argument and needs Type
					' and the height already set above.
					.PartNumber = FindPartNumber_Panel(cPanel(Panel).Type, cPanel(Panel).pHeightSTR, "xx", Panel)

					tmpStr = cPB.INI_Read("Panels", Panel & "_pFlattened", FilePath, "")
					' An empty _pFlattened entry means not flattened; any other text goes through
					' CBool.
					If tmpStr = "" Then
						.Flattened = False
					Else
						.Flattened = CBool(tmpStr)
					End If

					.FrameON_Counter = ConvertStrToInt(cPB.INI_Read("Panels", Panel & "_pONCounter", FilePath, ""))
					.GTable_Counter = ConvertStrToInt(cPB.INI_Read("Panels", Panel & "_pGtableCounter", FilePath, ""))

					' Frame option levels are stored from index 1, one count per group, and the
					' nested loop below reads that many levels for each group.
					If .GTable_Counter > 0 Then
						ReDim .FrameON_Level(.GTable_Counter)
						For j = 1 To .GTable_Counter
							.FrameON_Level(j) = ConvertStrToInt(cPB.INI_Read("Panels", Panel & "_" & j & "_pONGtableCounter", FilePath, ""))
						Next j
					End If


					.Complete = CBool(cPB.INI_Read("Panels", Panel & "_pComplete", FilePath, ""))

					.sifData.PD = cPB.INI_Read("Panels", Panel & "_pPD", FilePath, "")
					.sifData.PL = cPB.INI_Read("Panels", Panel & "_pPL", FilePath, "")
					.sifData.WT = cPB.INI_Read("Panels", Panel & "_pWT", FilePath, "")
					.sifData.PZ = cPB.INI_Read("Panels", Panel & "_pPZ", FilePath, "")
					.sifData.IM = cPB.INI_Read("Panels", Panel & "_pIM", FilePath, "")
					.sifData.CG = cPB.INI_Read("Panels", Panel & "_pCG", FilePath, "")
					.sifData.VO = cPB.INI_Read("Panels", Panel & "_pVO", FilePath, "")

					If .FrameON_Counter > 0 Then
						' OriginalON is resized and filled alongside ONs for panels only; the
						' top-trim and tile blocks keep no such array.
						ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
						ReDim .sifData.OriginalON(.GTable_Counter, .FrameON_Counter)
						ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
						ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
						ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)

						For i = 1 To .GTable_Counter
							For j = 1 To .FrameON_Level(i)
								' Panel keys follow "<panel>_<group>_<level>_pON"; panel 1, group
								' 2, level 3 gives "1_2_3_pON".
								.sifData.ONs(i, j) = cPB.INI_Read("Panels", Panel & "_" & i & "_" & j & "_pON", FilePath, "")
								.sifData.OriginalON(i, j) = cPB.INI_Read("Panels", Panel & "_" & i & "_" & j & "_pOriginalOn", FilePath, "")
								.sifData.ODs(i, j) = cPB.INI_Read("Panels", Panel & "_" & i & "_" & j & "_pOD", FilePath, "")
								.FrameOptions = .FrameOptions & cPanel(Panel).sifData.ONs(i, j) & " "
								.FrameOptionDescriptions = .FrameOptionDescriptions & cPanel(Panel).sifData.ODs(i, j) & " "
								.sifData.OGs(i, j) = cPB.INI_Read("Panels", Panel & "_" & i & "_" & j & "_pOG", FilePath, "")
								.sifData.OLs(i, j) = cPB.INI_Read("Panels", Panel & "_" & i & "_" & j & "_pOL", FilePath, "")
							Next j
						Next i

						If .Complete = True Then
							outsidePic(Panel).Image = My.Resources.Complete
						Else
							outsidePic(Panel).Image = My.Resources.Incomplete
						End If
					Else
						' A panel with no options always shows the incomplete picture, whatever
						' its stored completeness flag says.
						outsidePic(Panel).Image = My.Resources.Incomplete
					End If

					'Update pnlLayoutOptions with appropriate updates to look like panel loaded
					SetFormatSwitch(.Flattened)

				End With

				'need to update the tab selected to the correct panel type for display
				If Panel = 0 Then
					' The base panel's type decides which tab is shown; the four listed frame
					' types select a tab page, and any other type uses TabG_7 and also reads the
					' door swing and handle.
					If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
						TabG_5.Checked = True
						Tab_Page5.SelectedTab = tbstandard
					ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
						TabG_5.Checked = True
						Tab_Page5.SelectedTab = tbSegmented
					ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
						TabG_5.Checked = True
						Tab_Page5.SelectedTab = tbSegmentedrail
					ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
						TabG_5.Checked = True
						Tab_Page5.SelectedTab = tbSemi_Seg
					Else
						TabG_7.Checked = True
						cPanel(0).DoorSwingRight = CBool(cPB.INI_Read("Panels", Panel & "_pDoorSwingRight", FilePath, ""))
						cPanel(0).DoorHandle = ConvertStrToInt(cPB.INI_Read("Panels", Panel & "_pDoorHandle", FilePath, ""))
					End If
					cPanel(0).panelFrameStyle = ConvertStrToInt(cPB.INI_Read("Panels", Panel & "_pFrameStyle", FilePath, ""))

					' SetBaseFrameInfo and SetPanelOptionLabel run only for panel 0, after its
					' type, door and frame style have been read.
					SetBaseFrameInfo(cPanel(0).Type, False)
					SetPanelOptionLabel()
				Else
					' A stacked panel is registered as an add-on of cPanel(0) with its own height
					' and type, and the index from SetAddonIndex is then passed to AddOn_Added.
					cPanel(0).AddOn_Add(cPanel(Panel).pHeight, cPanel(Panel).Type, False)
					nextIndex = SetAddonIndex(Panel)
					AddOn_Added(nextIndex)
				End If

				' Runs for every visible panel, base and add-on alike, after that panel's data is
				' loaded.
				UpdateFrameProperty(Panel)

			End If
		Next Panel

		'restore the window state
		ShowOptionWindow = OWSstate

		' The total height comes from the label text loaded earlier, not from a sum of the panels
		' just read.
		cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text, 0)

		' Saved tiles are indexed 0 to 14 in the file, but each one goes into whatever free cTile
		' slot FindAvailableTileIndex returns, so file index and array index can differ.
		For k = 0 To 14

			'used to check if a tile is present in the file
			If cPB.INI_Read("Tiles", "Tile_" & k & "_tPlaced", FilePath, "") = "True" Then

				'used to find a place in the array cTile to load the file into
				nextIndex = FindAvailableTileIndex()
				' A returned index of 100 means no free slot; loading stops here and returns
				' False, keeping the tiles already placed.
				If nextIndex = 100 Then
					MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly, "  No More Tiles To Place")
					Cursor = Cursors.Default
					Load_PTY = False
					Exit Function
				End If

				'the array has room for this tile, so load it
				With cTile(nextIndex)
					.Index = nextIndex

					' A missing special width is set to "xx", and any other value marks the tile
					' as special and colours it red.
					.Specials.sWidth = cPB.INI_Read("Tiles", "Tile_" & k & "_tSpecialWidth", FilePath, "")
					'used if pasted from a version prior to 2x5.xxx
					If .Specials.sWidth = "" Then .Specials.sWidth = "xx"
					'if this is a special tile, change the text color to red ON the screen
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

					' The colour is stored as an OLE colour integer and converted back with
					' ColorTranslator.FromOle.
					.ButtonColor = ColorTranslator.FromOle(ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tColor", FilePath, "")))

					.Placed = True
					.Patterns = ConvertPatterns_Num_TP(ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tPattern", FilePath, "")))
					.FinishStyle = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tFinish", FilePath, ""))
					.TileFrameStyle = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tFrameStyle", FilePath, ""))
					.InterationalPowerConfiguration = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tIntPowerCnfg", FilePath, ""))
					.PowerConfiguration = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tPowerCnfg", FilePath, ""))
					.GlazingFinish = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tGlazingFinish", FilePath, ""))
					' Uses CInt directly, so an empty entry throws; the error is skipped and
					' WhiteBoardOption keeps its previous value.
					.WhiteBoardOption = CInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tWhiteBoardOptions", FilePath, ""))

					.sifData.PD = cPB.INI_Read("Tiles", "Tile_" & k & "_tPD", FilePath, "")
					.sifData.PL = cPB.INI_Read("Tiles", "Tile_" & k & "_tPL", FilePath, "")
					.sifData.WT = cPB.INI_Read("Tiles", "Tile_" & k & "_tWT", FilePath, "")
					.sifData.PZ = cPB.INI_Read("Tiles", "Tile_" & k & "_tPZ", FilePath, "")
					.sifData.IM = cPB.INI_Read("Tiles", "Tile_" & k & "_tIM", FilePath, "")
					.sifData.CG = cPB.INI_Read("Tiles", "Tile_" & k & "_tCG", FilePath, "")
					.sifData.VO = cPB.INI_Read("Tiles", "Tile_" & k & "_tVO", FilePath, "")

					' The tile counters are read the same way as the panel counters and size the
					' tile's option arrays below.
					.TileON_Counter = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tONCounter", FilePath, ""))
					.GTable_Counter = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_tGtableCounter", FilePath, ""))

					If .GTable_Counter > 0 Then
						ReDim .TileON_Level(.GTable_Counter)
						For j = 1 To .GTable_Counter
							.TileON_Level(j) = ConvertStrToInt(cPB.INI_Read("Tiles", "Tile_" & k & "_" & j & "_tONGtableCounter", FilePath, ""))
						Next j
					End If

					If .TileON_Counter > 0 Then
						ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
						ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
						ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
						ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)

						For i = 1 To .GTable_Counter
							For j = 1 To .TileON_Level(i)
								' Tile keys follow "Tile_<k>_<group>_<level>_tON"; tile 3, group
								' 2, level 1 gives "Tile_3_2_1_tON".
								.sifData.ONs(i, j) = cPB.INI_Read("Tiles", "Tile_" & k & "_" & i & "_" & j & "_tON", FilePath, "")
								.sifData.ODs(i, j) = cPB.INI_Read("Tiles", "Tile_" & k & "_" & i & "_" & j & "_tOD", FilePath, "")
								.sifData.OGs(i, j) = cPB.INI_Read("Tiles", "Tile_" & k & "_" & i & "_" & j & "_tOG", FilePath, "")
								.sifData.OLs(i, j) = cPB.INI_Read("Tiles", "Tile_" & k & "_" & i & "_" & j & "_tOL", FilePath, "")
								.TileOptions = .TileOptions & .sifData.ONs(i, j) & " "
								.TileOptionDescriptions = .TileOptionDescriptions & .sifData.ODs(i, j) & " "
							Next j
						Next i
					End If


					'don't get completeness on glaze pads
					If .Type = TormeNex.TileTypes.Architectural_Glazed_Corridor_Back Or _
						.Type = TormeNex.TileTypes.Architectural_Glazed_Back Or _
						.Type = TormeNex.TileTypes.Double_Architectural_Glazed_Back Or _
						.Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back Or _
						.Type = TormeNex.TileTypes.Double_Glazed_Back Or _
						.Type = TormeNex.TileTypes.Double_Glaze_Corridor_Back Or _
						.Type = TormeNex.TileTypes.Glazed_Back Or _
						.Type = TormeNex.TileTypes.Glazed_Corridor_Back Then
						'NOP
					Else
						'get completeness for non glaze pads
						.Complete = CBool(cPB.INI_Read("Tiles", "Tile_" & k & "_tComplete", FilePath, ""))
					End If

					'Add a call here to handle auto placement
					SnapTileIntoPlace(nextIndex, .PanelLocation)
					' Tiles of the glazed front types then get an open back placed by
					' PlaceGlazeOpenBack; the matching back types listed above skip the
					' completeness read.
					If (.Type = TormeNex.TileTypes.Architectural_Glazed_Corridor Or .Type = TormeNex.TileTypes.Architectural_Glazed Or .Type = TormeNex.TileTypes.Double_Architectural_Glazed Or .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor Or .Type = TormeNex.TileTypes.Double_Glazed Or .Type = TormeNex.TileTypes.Double_Glazed_Corridor Or .Type = TormeNex.TileTypes.Glazed Or .Type = TormeNex.TileTypes.Glazed_Corridor) Then
						Call PlaceGlazeOpenBack(nextIndex)
					End If
				End With

			End If
		Next k

		For i = 1 To 10
			tmpStr = cPB.INI_Read("Color", "Color_" & i & "_Color", FilePath, "")
			If tmpStr <> "" Then
				' Slots 1 to 10 are all overwritten; an empty entry becomes an empty Color rather
				' than keeping the earlier colour.
				ColorColor(i) = ColorTranslator.FromOle(CInt(tmpStr))
			Else
				ColorColor(i) = New Color
			End If
			ColorText(i) = cPB.INI_Read("Color", "Color_" & i & "_Text", FilePath, "")
		Next i

		'loop through and load the three notes
		'read the text of the note
		For Panel = 0 To 2
			' The Panel variable is reused here as the note index 0 to 2.
			Text_Note(Panel) = cPB.INI_Read("Notes", "Notes_" & Panel, FilePath, "")
		Next Panel

		newType = False
		' Marks the form as holding a file that was opened rather than a new type; typeChanged is
		' cleared below so the loaded state counts as unmodified.
		FileOpened = True


		' Highlights the entry for strPanelTypeName among the ".pty" files shown in lstTypesList.
		cPB.HightlightPanelTypeList(lstTypesList, ".pty", strPanelTypeName)

		'rest the change made flag, since the file was loaded from disk
		typeChanged = False

		'loading is finished, so make the return True, so the program will continue
		Cursor = Cursors.Default
		' Reached only when every check passed and all tiles found a slot; individual read or
		' conversion errors skipped by Resume Next do not change this result.
		Load_PTY = True


	End Function
End Class
