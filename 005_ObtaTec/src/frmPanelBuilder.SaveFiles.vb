' Writes every output of a saved panel design. SaveFiles checks the panel type name and project
' path and totals list prices. It then writes the .pty file, and only if that succeeds does it
' write the SIF, MSB, TYP and bitmap outputs and select the type in the list. SaveAs takes a new
' name from a file dialog, stores it in strPanelTypeName and hands off to SaveFiles. Save_MSB
' writes an INI-style symbol file through file number 1, with paired 2D and 3D symbol sections for
' each accepted panel width.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Builds the file as a [Global] section followed by one [Sym_n] section per symbol. Each 2D
	''' symbol also gets thirteen [Attr_n_k] sections. Panel, stack, tile and trim data are read
	''' from the form's cPanel, Outsidepanel and cTile collections.
	''' </summary>
	Private Sub Save_MSB(ByVal FilePath As String)
		'Purpose: To create the path and msb file used by the ACAD for the 3D circuit board symbol.
		
		Try
			'***** Add Extended Modules to inside and outside tile
			FindInsideOutsideTiles()
			Dim i As Integer
			Dim csHeight As String
			Dim csLabel As String
			Dim csAttributeName As String
			Dim csAttributeValue As String
			Dim csPosition As String
			Dim intHeight As Integer
			Dim dblPointDepth As Double
			Dim intNumComp As Short
			Dim intNumAttr As Short
			Dim intModCount As Integer
			Dim intCurrentModule As Integer
			Dim intSymCount As Integer
			Dim intXYZIndex As Short
			Dim sText As String
			Dim intSymIndex As Integer
			Dim sCircuitType As String
			Dim sX As String
			Dim sY As String
			Dim sZ As String
			Dim intSCount As Integer
			
			
			' An empty path shows a warning and returns before any file is deleted or opened.
			If FilePath = "" Then
				MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
				Exit Sub
			End If
			
			' Dir returns an empty string when nothing matches, so only an existing file is
			' deleted. FileClose(1) releases file number 1 in case it is still open, so FileOpen
			' can reuse that number.
			If Dir(FilePath) <> "" Then
				Kill(FilePath)
			End If
			FileClose(1)
			FileOpen(1, FilePath, OpenMode.Output)
			
			' Counts the candidate widths 40 to 150 in steps of 10 (twelve values) that WidthOK
			' accepts.
			intModCount = 0
			For i = 40 To 150 Step 10
				'MSB makes no reference to total height of panel. Therefore it should include even modules in MSB file
				If WidthOK(i) Then
					intModCount = intModCount + 1
				End If
			Next 
			
			' Each accepted width yields a 2D and a 3D symbol. For example, if only 40 and 60
			' pass, NumSym is 4: symbols 1 and 3 are 2D, and symbols 2 and 4 are 3D.
			intModCount = intModCount * 2 'Two circuit boards
			intSymCount = intModCount
			' Starts intHeight at the smallest accepted width. If none pass, intSymCount is 0 and
			' no symbol section is written.
			For i = 40 To 150 Step 10
				If WidthOK(i) Then
					intHeight = i
					Exit For
				End If
			Next 
			dblPointDepth = 3
			
			PrintLine(1, "[Global]")
			PrintLine(1, "NumSym=" & intModCount)
			PrintLine(1, "IF=" & mDeclare.CatalogCode)
			PrintLine(1, "TY=" & mDeclare.strPanelTypeName)
			PrintLine(1, "MF=TEK")
			PrintLine(1, "SS= ")
			PrintLine(1, "SL=-ESSMT.SYL")
			
			For intSymIndex = 1 To intSymCount
				'marked points on x axis show ends of panel; (220 is hard coded by using circuit symbol as a specifier)
				' These paint tile points are questionable...is it 180 degrees out of axis?
				'assumed to be so (5/13/08)
				
				sCircuitType = ""
				' Odd indexes up to 15 are written as 2D symbols with 13 attributes. Every other
				' index is written as 3D with none.
				If intSymIndex = 1 Or intSymIndex = 3 Or intSymIndex = 5 Or intSymIndex = 7 Or intSymIndex = 9 Or intSymIndex = 11 Or intSymIndex = 13 Or intSymIndex = 15 Then
					sCircuitType = "2D"
					intNumComp = Component2D()
					intNumAttr = 13
				Else
					sCircuitType = "3D"
					intNumComp = Component3D()
					intNumAttr = 0
				End If
				
				' intHeight only advances after a 3D symbol, so each 2D/3D pair shares one width.
				' A section is written only when WidthOK accepts the current width.
				If WidthOK(intHeight) Then
					PrintLine(1, "")
					PrintLine(1, "[Sym_" & intSymIndex & "]")
					PrintLine(1, "NumComp=" & intNumComp)
					PrintLine(1, "NumAttr=" & intNumAttr)
					PrintLine(1, "ST=" & sCircuitType.Substring(0))
					PrintLine(1, "PW=" & intHeight)
					PrintLine(1, "PD=" & dblPointDepth)
					
					PrintLine(1, "W1=-220,-220")
					' The second extent point grows with width. For example, width 60 gives
					' W2=760,220.
					PrintLine(1, "W2=" & ((intHeight * 10) + 160) & ",220")
					
					If sCircuitType = "2D" Then
						' The block name is the width followed by the panel type name, for example
						' 60 and ABC give 60ABC. The 3D block adds the suffix -3.
						PrintLine(1, "BL=" & intHeight.ToString & mDeclare.strPanelTypeName)
					Else
						PrintLine(1, "BL=" & intHeight.ToString & mDeclare.strPanelTypeName & "-3")
					End If
					PrintLine(1, "IP=0,0,0")
					
					If sCircuitType = "2D" Then
						If cPanel(0).Visible Then
							' intCurrentModule numbers the components inside this symbol. The main
							' panel takes 1 when visible; otherwise counting starts at 0, so the
							' first extra module becomes 1.
							intCurrentModule = 1
							Select Case cPanel(0).Type
								Case cGaldaLinPanel.PanelTypes.Power_Panel
									WriteSymbol_2D(intCurrentModule, intSymIndex, intHeight, "Power Panel", Symbol2DName(intHeight, cGaldaLinPanel.PanelTypes.Power_Panel), "Panel_201-001")
								Case cGaldaLinPanel.PanelTypes.Standard_Panel
									WriteSymbol_2D(intCurrentModule, intSymIndex, intHeight, "Power Panel", Symbol2DName(intHeight, cGaldaLinPanel.PanelTypes.Standard_Panel), "Panel_201-001")
								Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel
									WriteSymbol_2D(intCurrentModule, intSymIndex, intHeight, "Modular Power Panel", Symbol2DName(intHeight, cGaldaLinPanel.PanelTypes.Modular_Power_Panel), "Panel_201-001")
								Case cGaldaLinPanel.PanelTypes.Super_Panel
									WriteSymbol_2D(intCurrentModule, intSymIndex, intHeight, "Super Panel", Symbol2DName(intHeight, cGaldaLinPanel.PanelTypes.Super_Panel), "Panel_201-001")
								Case cGaldaLinPanel.PanelTypes.Door_Panel
									WriteSymbol_2D(intCurrentModule, intSymIndex, intHeight, "Door Panel", Symbol2DName(intHeight, cGaldaLinPanel.PanelTypes.Door_Panel), "Panel_201-001")
							End Select
						Else
							intCurrentModule = 0
						End If
						
						' Visibility is read from Outsidepanel(i) while the type comes from
						' cPanel(i). A visible module of an unlisted type still advances the
						' counter.
						For i = 1 To 4
							If Outsidepanel(i).Visible Then
								intCurrentModule = intCurrentModule + 1
								Select Case cPanel(i).Type
									Case cGaldaLinPanel.PanelTypes.AddOn
										WriteSymbol_2D(intCurrentModule, intSymIndex, intHeight, "Addon Module", Symbol2DName(intHeight, cGaldaLinPanel.PanelTypes.AddOn), "Panel_201-001")
									Case cGaldaLinPanel.PanelTypes.Over_Panel
										WriteSymbol_2D(intCurrentModule, intSymIndex, intHeight, "Over Panel", Symbol2DName(intHeight, cGaldaLinPanel.PanelTypes.Over_Panel), "Panel_201-001")
									Case cGaldaLinPanel.PanelTypes.Cable_LayIn
										WriteSymbol_2D(intCurrentModule, intSymIndex, intHeight, "Cable Lay-In Module", Symbol2DName(intHeight, cGaldaLinPanel.PanelTypes.Cable_LayIn), "Panel_201-001")
								End Select
							End If
						Next 
						
						' The top trim is always the last 2D component. Its symbol name is built
						' from the width, for example -TS60TS.
						If cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N Then
							intCurrentModule = intCurrentModule + 1
							WriteSymbol_2D(intCurrentModule, intSymIndex, intHeight, "Top Trim", "-TS" & intHeight & "TS", "Panel_201-001")
						End If
						
					Else   '3D File
						' Every main panel type is written with the label Power Panel, no rotation
						' and the origin as insertion point. Only the symbol name differs.
						If cPanel(0).Visible Then
							intCurrentModule = 1
							Select Case cPanel(0).Type
								Case cGaldaLinPanel.PanelTypes.Power_Panel
									WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Power Panel", 0, "0,0,0", Symbol3DName(intHeight, cGaldaLinPanel.PanelTypes.Power_Panel), "Panel_201-001")
								Case cGaldaLinPanel.PanelTypes.Standard_Panel
									WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Power Panel", 0, "0,0,0", Symbol3DName(intHeight, cGaldaLinPanel.PanelTypes.Standard_Panel), "Panel_201-001")
								Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel
									WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Power Panel", 0, "0,0,0", Symbol3DName(intHeight, cGaldaLinPanel.PanelTypes.Modular_Power_Panel), "Panel_201-001")
								Case cGaldaLinPanel.PanelTypes.Super_Panel
									WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Power Panel", 0, "0,0,0", Symbol3DName(intHeight, cGaldaLinPanel.PanelTypes.Super_Panel), "Panel_201-001")
								Case cGaldaLinPanel.PanelTypes.Door_Panel
									WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Power Panel", 0, "0,0,0", Symbol3DName(intHeight, cGaldaLinPanel.PanelTypes.Door_Panel), "Panel_201-001")
							End Select
						Else
							intCurrentModule = 0
						End If
						
						' Stacked modules occupy cPanel positions 1 to StackOnCount. AddOnIPZ
						' receives a flag set marking the stack position, and its result becomes
						' the Z of the insertion point. Positions past 4 advance the counter but
						' write no symbol.
						If cPanel(0).StackOnCount > 0 Then
							For intSCount = 1 To cPanel(0).StackOnCount
								If cPanel(intSCount).Visible Then
									intCurrentModule = intCurrentModule + 1
									Select Case cPanel(intSCount).Type
										Case cGaldaLinPanel.PanelTypes.AddOn
											If intSCount = 1 Then
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "AddOn", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											ElseIf intSCount = 2 Then 
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "AddOn", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											ElseIf intSCount = 3 Then 
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "AddOn", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											ElseIf intSCount = 4 Then 
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "AddOn", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											End If
										Case cGaldaLinPanel.PanelTypes.Cable_LayIn
											If intSCount = 1 Then
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Cable - LayIn", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											ElseIf intSCount = 2 Then 
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Cable - LayIn", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											ElseIf intSCount = 3 Then 
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Cable - LayIn", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											ElseIf intSCount = 4 Then 
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Cable - LayIn", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											End If
										Case cGaldaLinPanel.PanelTypes.Over_Panel
											If intSCount = 1 Then
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Over Panel", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											ElseIf intSCount = 2 Then 
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Over Panel", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											ElseIf intSCount = 3 Then 
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Over Panel", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											ElseIf intSCount = 4 Then 
												WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Over Panel", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(intHeight, intSCount), "Panel_201-001")
											End If
									End Select
								End If
							Next 
						End If
						
						' Checks seven inside and outside tile slots per symbol. An inside tile is
						' skipped when its type is none, pass-through back or one of the glazed
						' back types. An outside tile is always written, rotated 180.
						For i = 1 To 7
							If boolFoundInside(i) Then
								With cTile(intTileInside(i))
									If (.Type <> GaldaLinPAD.TileTypes.None_PT) And (.Type <> GaldaLinPAD.TileTypes.Pass_Through_Back) And (.Type <> GaldaLinPAD.TileTypes.Architectural_Glazed_Back) And (.Type <> GaldaLinPAD.TileTypes.Glazed_Centered_Back) And (.Type <> GaldaLinPAD.TileTypes.Glazed_Double_Back) Then
										intCurrentModule = intCurrentModule + 1
										WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "In_Tile_" & intCurrentModule, 0, TileInsertionPoint_3D(intHeight, "0", NewHeights(intTileInside(i))), Symbol3DName(intHeight, intTileInside(i), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileInside(i)) & "-" & .ACADColor)
									End If
								End With
							End If
							If boolFoundOutside(i) Then
								intCurrentModule = intCurrentModule + 1
								With cTile(intTileOutside(i))
									WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "Out_Tile_" & intCurrentModule, 180, TileInsertionPoint_3D(intHeight, "0", NewHeights(intTileOutside(i))), Symbol3DName(intHeight, intTileOutside(i), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(i)) & "-" & .ACADColor)
								End With
							End If
						Next 
						
						If cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N Then '3D
							intCurrentModule = intCurrentModule + 1
							' The 3D top trim is placed at one less than the total height shown in
							' lblTotalHeight.
							WriteSymbol_3D(intCurrentModule, intSymIndex, intHeight, "TopTrim", 0, TileInsertionPoint_3D(intHeight, "0", CStr(ConvertStrToInt(lblTotalHeight.Text) - 1)), Symbol3DName(intHeight), "TopTrim-254")
						End If
						
						' Advances to the next width after each 3D symbol, skipping 50, 70, 110
						' and 130. Starting at 40, the order is 40, 60, 80, 90, 100, 120, 140,
						' 150, and the width stops at 150.
						If intHeight < 150 Then
							intHeight = intHeight + 10
							If intHeight = 50 Or intHeight = 70 Or intHeight = 110 Or intHeight = 130 Then
								intHeight = intHeight + 10
							End If
						End If
					End If
					
					If sCircuitType = "2D" Then
						' Writes the thirteen attribute sections promised by NumAttr=13.
						' Attributes 3 and 11 are hidden, 12 and 13 are visible with large text,
						' and the rest use the Specattr layer.
						For intXYZIndex = 1 To 13
							PrintLine(1, "")
							PrintLine(1, "[Attr_" & intSymIndex & "_" & intXYZIndex & "]")
							
							If intXYZIndex = 3 Then
								PrintLine(1, "LC=Pnltext_221-007")
								PrintLine(1, "TH=6")
								PrintLine(1, "TW=0.5")
								PrintLine(1, "VI=0")
							ElseIf intXYZIndex = 11 Then 
								PrintLine(1, "LC=Pnltext_221-007")
								PrintLine(1, "TH=100")
								PrintLine(1, "TW=0.5")
								PrintLine(1, "VI=0")
							ElseIf intXYZIndex = 12 Or intXYZIndex = 13 Then 
								PrintLine(1, "LC=Pnltext_221-007")
								PrintLine(1, "TH=100")
								PrintLine(1, "TW=0.625")
								PrintLine(1, "VI=1")
							Else
								PrintLine(1, "LC=Specattr-003")
								PrintLine(1, "TH=0.7171")
								PrintLine(1, "TW=0.625")
								PrintLine(1, "VI=0")
							End If
							' The coordinates are reset to 0 before TextPlacementLocation sets
							' them. That call receives the width scaled by 10, the same scale used
							' for W2.
							sX = "0"
							sY = "0"
							sZ = "0"
							TextPlacementLocation(intXYZIndex, intHeight * 10, dblPointDepth, sX, sY, sZ)
							sText = Trim(sX) & "," & Trim(sY) & "," & Trim(sZ)
							PrintLine(1, "TP=" & sText)
							
							' All four outputs are cleared before FindAttribute fills them, so a
							' field it leaves unset is written empty rather than carrying over the
							' previous attribute's value.
							csAttributeName = ""
							csLabel = ""
							csHeight = ""
							csPosition = ""
							FindAttribute(intXYZIndex, csAttributeName, csLabel, csHeight, csPosition, intHeight)
							PrintLine(1, "AT=" & csAttributeName)
							PrintLine(1, "AP=" & csLabel)
							PrintLine(1, "AV=" & csHeight)
							PrintLine(1, "AJ=" & csPosition)
						Next 
					End If
				End If
			Next 
		Catch ex As Exception
			' Shows the error, closes file number 1 and restores the cursor, which a caller may
			' have set to wait. Output written before the error stays in the file.
			MsgBox(ex.Message, MsgBoxStyle.Information, "Save msb file")
			FileClose(1)
			Me.Cursor = Cursors.Default
		End Try
		FileClose(1)
	End Sub
	
	''' <summary>
	''' Returns True only when the user confirms a name and SaveFiles then succeeds. Cancelling, or
	''' having neither panel 0 nor panel 1 visible, returns False with nothing changed.
	''' </summary>
	Private Function SaveAs() As Boolean
		If Outsidepanel(0).Visible Or Outsidepanel(1).Visible Then
			Dim dialog As New SaveFileDialog
			' The previous name is kept so that saving under the same name can set
			' ReplaceExistingFile before SaveFiles runs.
			Dim oldPanelTypeName As String = strPanelTypeName
			Dim intLoc As Integer
			
			With dialog
				dialog.Title = "Save As"
				dialog.Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
				dialog.DefaultExt = "pty"
				dialog.InitialDirectory = strTheProjectPath
				dialog.FileName = strPanelTypeName & ".pty"
				If dialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
					' Keeps the text after the last path separator and drops the last four characters,
					' taken to be ".pty". C:\p\ABC.pty gives ABC.
					intLoc = InStrRev(.FileName, IO.Path.DirectorySeparatorChar)
					strPanelTypeName = .FileName.Substring(intLoc)
					'remove pty file type, keep just panel type name
					strPanelTypeName = strPanelTypeName.Substring(0, strPanelTypeName.Length - 4)
					' The new name stays in strPanelTypeName and cboTypes even when SaveFiles
					' later returns False.
					cboTypes.Text = strPanelTypeName
					If strPanelTypeName = oldPanelTypeName Then
						ReplaceExistingFile = True
					End If
					' this was added so that if user tries to save as a file that exists they at least get 1 chance to pick another name
					If SaveFiles = True Then
						SaveAs = True
					Else
						SaveAs = False
					End If
				Else
					SaveAs = False
				End If
			End With
			dialog = Nothing
		Else
			SaveAs = False
		End If
	End Function
	
	''' <summary>
	''' Adds the PL value of each visible panel in slots 0 to 4 and each placed or visible tile in
	''' slots 0 to 14. An empty PL counts as 0. For example, 1000 and 234.5 give 1,234.50.
	''' </summary>
	Private Function TotalListPrice() As String
		Dim x As Integer
		Dim total, dbl As Double
		
		x = 0
		Do While x <= 4
			If Outsidepanel(x).Visible Then
				If cPanel(x).sifData.PL <> "" Then
					dbl = ConvertStrToDbl(cPanel(x).sifData.PL)
				Else
					dbl = 0
				End If
				total = total + dbl
			End If
			x = x + 1
		Loop 
		
		x = 0
		Do While x <= 14
			If cTile(x).Placed Or cTile(x).Visible Then
				If cTile(x).sifData.PL <> "" Then
					dbl = ConvertStrToDbl(cTile(x).sifData.PL)
				Else
					dbl = 0
				End If
				total = total + dbl
			End If
			x = x + 1
		Loop 
		TotalListPrice = Format(total, "#,##0.00")
	End Function
	
	''' <summary>
	''' Shows a wait cursor and sets Wait for the whole save. Each exit path, early or not, restores
	''' the default cursor and clears Wait.
	''' </summary>
	Private Function SaveFiles(Optional ByVal Imported As Boolean = False) As Boolean
		Dim bTemp As Boolean
		
		Me.Cursor = Cursors.WaitCursor
		Wait = True
		
		' Nothing is saved unless panel 0 or panel 1 is visible. Otherwise the result is False and
		' the status reads that the file was not saved.
		If Outsidepanel(0).Visible Or Outsidepanel(1).Visible Then
			Dim block As Boolean
			Dim item As String
			Dim i As Integer
			
			block = True
			'***** Make sure that the name has the correct length
			If strPanelTypeName = "" Then
				MsgBox("Panel Type name cannot be empty.", MsgBoxStyle.Information, "  Invalid Panel Type Name")
				cboTypes.Text = lblTotalHeight.Text
				SaveFiles = False
				Me.Cursor = Cursors.Default
				Wait = False
				Exit Function
			End If
			' An imported save skips the name length and space checks, the project path check and
			' the list price recalculation.
			If Not Imported Then
				' Names over 20 characters or containing a space are rejected. For example, A B
				' fails on the space.
				If strPanelTypeName.Length > 20 Then
					block = False
				ElseIf InStr(strPanelTypeName, " ") > 0 Then 
					block = False
				End If
				If Not CBool(block) Then
					MsgBox("Panel Type name must have no space and no longer than 20 characters", MsgBoxStyle.Information, "  Invalid Panel Type Name")
					cboTypes.Focus()
					SaveFiles = False
					Me.Cursor = Cursors.Default
					Wait = False
					Exit Function
				End If
				'***** Make sure there is a project directory set as the project save path
				If strTheProjectPath = "" Then
					MsgBox("There is currently no project path set." & Chr(13) & "Save files are saved to the project directory, so can not continue.", MsgBoxStyle.Exclamation, "  No Project Path Specified - Can Not Save")
					SaveFiles = False
					Me.Cursor = Cursors.Default
					Wait = False
					Exit Function
				End If
				'calculate list price total
				ListPriceTotal = TotalListPrice()
			End If
			
			' The .pty file goes to the project path and the .msb file to the 3D symbol directory.
			' The other outputs are written only if Save_PTY returns True, and their own results
			' are not checked.
			If Save_PTY(strTheProjectPath & "\" & strPanelTypeName & ".pty") Then
				Save_SIF(strTheSIFFiles_Dir)
				Save_MSB(strThe3DSym_Dir & "\" & strPanelTypeName & ".msb")
				Save_TYP(strTheSIFFiles_Dir)
				SavePanelBMP(strTheSIFFiles_Dir & "\" & strPanelTypeName)
				
				With lstTypesList
					item = strPanelTypeName & ".pty"
					' FindString does a prefix search, so the .pty entry is added only when no
					' existing item starts with it. The loop then clears the old selection before
					' the saved item is selected.
					If .FindString(item) < 0 Then
						.Items.Add(item)
					End If
					For i = 0 To lstTypesList.Items.Count - 1
						If .SelectedIndex = i Then
							.SetSelected(i, False)
						End If
					Next 
					.SelectedIndex = .FindString(item)
				End With
				newType = False
				If typeChanged Then
					typeChanged = False
				End If
				bTemp = True
				' ReplaceExistingFile, which SaveAs may have set, is cleared after a successful
				' save so it does not carry over to the next one.
				ReplaceExistingFile = False
			Else
				bTemp = False
			End If
		Else
			bTemp = False
		End If
		If bTemp = False Then
			Status_Text_Icon("File not saved.", Nothing)
		Else
			Status_Text_Icon("File Saved", Nothing)
		End If
		Me.Cursor = Cursors.Default
		Wait = False
		' Clears the form's AcceptButton after every save attempt, whether it succeeded or not.
		Me.AcceptButton = Nothing
		SaveFiles = bTemp
	End Function
End Class
