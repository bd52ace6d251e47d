' Builds the tag, prompt, value and justification code for a numbered panel attribute, and
' composes strings from the stacked panel heights. FindAttribute maps attribute numbers 1 to 17
' onto its four ByRef outputs. Numbers 11 to 14 take their value from FindAtrValue, which reads
' panel 0's stack count, top trim and heights. All three routines read shared form state: cPanel,
' CatalogCode, strPanelTypeName, the SIF directory and cTile. Numbers outside 1 to 17 leave the
' outputs as the caller passed them.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	
	Public Sub FindAttribute(ByVal iAttribute As Short, ByRef sAttrTag As String, ByRef sAttrPrompt As String, ByRef sAttrVal As String, ByRef sAttrAj As String, ByVal iWid As Double)
		
		' The four PSPT tags stay empty unless panel 0 has a type. When it does, they become
		' CatalogCode followed by 1 to 4, and cases 11 to 14 use them.
		Dim sPSPT1 As String = ""
		Dim sPSPT2 As String = ""
		Dim sPSPT3 As String = ""
		Dim sPSPT4 As String = ""
		
		If cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.PT_None Then
			sPSPT1 = CatalogCode & "1"
			sPSPT2 = CatalogCode & "2"
			sPSPT3 = CatalogCode & "3"
			sPSPT4 = CatalogCode & "4"
		End If
		
		' Ind selects the panel whose Flattened and PartNumber drive cases 1, 4, 5 and 7, while
		' case 17 and FindAtrValue index cPanel directly.
		Dim Ind As Integer = BaseFormIndex()
		Dim Ind_PSON As String
		Dim f As Integer
		Dim J As Integer
		
		Select Case iAttribute
			Case 1 ' PARTNUMB
				sAttrTag = "PARTNUMB"
				sAttrPrompt = "Part Number"
				
				' A flattened panel gets a file name instead of a part number, e.g. width 600 with
				' combo text "A" gives "600A.SIF".
				If cPanel(Ind).Flattened Then
					sAttrVal = iWid.ToString & Trim(Me.cboTypes.Text) & ".SIF"
				Else
					sAttrVal = FindPartNumber_Full(cPanel(Ind).PartNumber, ConvertWidth_Code(CStr(iWid)))
				End If
				sAttrAj = "BC"
			Case 2 ' PSQT
				sAttrTag = "PSQT"
				sAttrPrompt = "Quantity"
				sAttrVal = "1"
				sAttrAj = "BC"
			Case 3 ' ITEXT
				sAttrTag = "ITEXT"
				sAttrPrompt = "Install Text"
				sAttrVal = iWid.ToString & Trim(strPanelTypeName)
				sAttrAj = "MC"
			Case 4 ' PSMC
				sAttrTag = "PSMC"
				sAttrPrompt = "MFG"
				If cPanel(Ind).Flattened Then
					sAttrVal = ""
				Else
					sAttrVal = CatalogCode
				End If
				sAttrAj = "BC"
			Case 5 ' PSON
				sAttrTag = "PSON"
				sAttrPrompt = "PSON"
				If cPanel(Ind).Flattened Then
					sAttrVal = ""
				Else
					Ind_PSON = ""
					With cPanel(Ind)
						' Each ONs entry for table index f from 1 to GTable_Counter and level J up
						' to FrameON_Level(f) is prefixed with a backslash. For example, entries a
						' and b give "\a\b".
						If .FrameON_Counter > 0 Then
							For f = 1 To .GTable_Counter
								For J = 1 To .FrameON_Level(f)
									If Ind_PSON = "" Then
										Ind_PSON = "\" & .sifData.ONs(f, J)
									Else
										Ind_PSON = Ind_PSON & "\" & .sifData.ONs(f, J)
									End If
								Next
							Next
							sAttrVal = Ind_PSON
						Else
							sAttrVal = "\ \ \" & strPanelTypeName
						End If
					End With
					' Question marks are removed from the result whether it came from frame
					' entries or the type name.
					If InStr(sAttrVal, "?") > 0 Then
						sAttrVal = Replace(sAttrVal, "?", "")
					End If
				End If
				sAttrAj = "BC"
			Case 6 ' PSEC
				sAttrTag = "PSEC"
				sAttrPrompt = "PSEC"
				sAttrVal = "TEF"
				sAttrAj = "BC"
			Case 7 ' TYPE
				sAttrTag = "TYPE"
				sAttrPrompt = "TYPE Path"
				If cPanel(Ind).Flattened Then
					' The path has the same shape in both branches, and only the extension
					' differs: .sif for flattened panels and .typ otherwise.
					sAttrVal = strTheSIFFiles_Dir & "\" & iWid & strPanelTypeName & ".sif"
				Else
					sAttrVal = strTheSIFFiles_Dir & "\" & iWid & strPanelTypeName & ".typ"
				End If
				sAttrAj = "BC"
			Case 8
				sAttrTag = "PST1"
				sAttrPrompt = "Tag 1"
				sAttrVal = ""
				sAttrAj = "BC"
			Case 9
				sAttrTag = "PST2"
				sAttrPrompt = "Tag 2"
				sAttrVal = ""
				sAttrAj = "BC"
			Case 10
				sAttrTag = "PST3"
				sAttrPrompt = "Tag 3"
				sAttrVal = ""
				sAttrAj = "BC"
				
			' Cases 11 to 14 produce the same value and differ only in tag and prompt. These are
			' empty when panel 0 has no type.
			Case 11 ' PSPT1
				sAttrTag = sPSPT1
				sAttrPrompt = sPSPT1
				sAttrVal = FindAtrValue(CStr(iWid))
				sAttrAj = ""
			Case 12 ' PSPT2
				sAttrTag = sPSPT2
				sAttrPrompt = sPSPT2
				sAttrVal = FindAtrValue(CStr(iWid))
				sAttrAj = ""
			Case 13 ' PSPT3
				sAttrTag = sPSPT3
				sAttrPrompt = sPSPT3
				sAttrVal = FindAtrValue(CStr(iWid))
				sAttrAj = ""
			Case 14
				sAttrTag = sPSPT4
				sAttrPrompt = sPSPT4
				sAttrVal = FindAtrValue(CStr(iWid))
				sAttrAj = ""
				
			Case 15 ' PANELTYPE
				sAttrTag = "PANELTYPE"
				sAttrPrompt = "PANELTYPE"
				sAttrVal = "PANELTYPE"
				sAttrAj = "BC"
			Case 16 ' ITEXT1
				sAttrTag = "ITEXT1"
				sAttrPrompt = "Install Text"
				sAttrVal = strPanelTypeName
				sAttrAj = "MC"

			Case 17 ' ITEXT2
				sAttrTag = "ITEXT2"
				sAttrPrompt = "Install Text"
				' With no panel 0, heights start at panel 1, and panel 2's height is added when it
				' is typed, e.g. "H1+H2/600".
				If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
					If cPanel(2).Type <> cTLE_EuroPanel.PanelTypes.PT_None Then
						sAttrVal = cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "/" & iWid
					Else
						sAttrVal = cPanel(1).pHeightSTR & "/" & iWid
					End If
				Else
					If cPanel(0).StackOnCount > 0 Then
						' A count of 2 adds the third height and a count of 3 the fourth; any
						' other positive count shows two.
						If cPanel(0).StackOnCount = 2 Then
							sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "/" & iWid
						ElseIf cPanel(0).StackOnCount = 3 Then
							sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "+" & cPanel(3).pHeightSTR & "/" & iWid
						Else
							sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "/" & iWid
						End If
					Else
						sAttrVal = cPanel(0).pHeightSTR & "/" & iWid
					End If
				End If
				sAttrAj = "MC"
		End Select
		
	End Sub
	''' <summary>
	''' Joins ten hyphen-separated fields: catalog code, width, total height, a literal N, top trim,
	''' first height, stack count, then three stacked heights. Each stacked height stays "0" unless
	''' the stack count reaches its position.
	''' </summary>
	Function FindAtrValue(ByVal WW As String) As String
		
		Dim PH_TOTAL_STR As String
		Dim PH1_STR As String
		Dim sNumStack As String
		Dim sPH_TOP As String
		Dim PH2_STR As String
		Dim PH3_STR As String
		Dim PH4_STR As String
		
		sNumStack = cPanel(0).StackOnCount.ToString
		
		sPH_TOP = cPanel(0).TopTrim.ToString
		PH_TOTAL_STR = cPanel(0).pHeightTotalSTR
		
		PH1_STR = cPanel(0).pHeightSTR
		PH2_STR = "0"
		PH3_STR = "0"
		PH4_STR = "0"
		
		' The count is compared as a string. Any count other than 1, 2 or 3 leaves all three
		' stacked heights at "0" but still writes the count itself.
		If sNumStack = "1" Then
			PH2_STR = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, cPanel(1).Type)
		ElseIf sNumStack = "2" Then
			PH2_STR = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, cPanel(1).Type)
			PH3_STR = ConvertPanelHeight_PH_STR(cPanel(2).pHeight, cPanel(2).Type)
		ElseIf sNumStack = "3" Then
			PH2_STR = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, cPanel(1).Type)
			PH3_STR = ConvertPanelHeight_PH_STR(cPanel(2).pHeight, cPanel(2).Type)
			PH4_STR = ConvertPanelHeight_PH_STR(cPanel(3).pHeight, cPanel(3).Type)
		End If
		
		FindAtrValue = CatalogCode & "-" & WW & "-" & PH_TOTAL_STR & "-N-" & sPH_TOP & "-" & PH1_STR & "-" & sNumStack & "-" & PH2_STR & "-" & PH3_STR & "-" & PH4_STR
		
	End Function
	
	''' <summary>
	''' Sums the millimetre heights of the placed tiles marked outside among cTile 0 to 14, then
	''' adds fixed offsets of 127 and 27.5. For example, two such 300 mm tiles give 754.5.
	''' </summary>
	Private Function TheTopCapZPoint() As String
		
		Dim TopCapZ As Double = 127
		Dim OverTrimZ As Double = 27.5
		Dim Tile_H As Double
		Dim j As Integer
		
		Tile_H = 0
		For j = 0 To 14
			With cTile(j)
				If .Placed Then
					If .PanelLocation = TormeNex.PanelLocations.PanelOutside Then
						Tile_H = Tile_H + CDbl(ConvertTileHeight_Millimeters((cTile(j).TileHeight)))
					End If
				End If
			End With
		Next
		
		Tile_H = Tile_H + TopCapZ + OverTrimZ
		
		TheTopCapZPoint = CStr(Tile_H)
		
	End Function
End Class
