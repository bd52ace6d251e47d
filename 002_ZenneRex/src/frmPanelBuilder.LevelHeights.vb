' Works out the vertical levels of the panel being built from the shared cPanel array, where
' element 0 is the base panel and later elements are counted as add-ons. It also writes item
' records to an open file. FindBaseTopLevel turns the base panel's type, height and frame style
' into a starting level count. FindAddOnTopLevel adds one level for each visible later panel.
' TheLevelHeight picks a TileHeights value for a numbered level, often copied from a visible
' add-on's height, and ItemHeight turns such a value, or a stacked panel's own height, into height
' text.
Option Strict Off
Option Explicit On

Imports ZenneRex.cTLE_EuroPanel
Imports ZenneRex.TormeNex

Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Starts from the base count and adds one for each visible panel from index J through A. J
	''' skips index 0 when the base panel has a type, and also skips index 1 when it has none.
	''' Example: a Standard PH_106 base gives 1, so with panels 1 and 3 visible, A = 3 gives 3. If A
	''' is below J the loop does not run and the base count is returned.
	''' </summary>
	Private Function FindAddOnTopLevel(ByVal A As Integer) As Integer
		Dim I As Integer
		Dim J As Integer
		
		' FindBaseTopLevel returns 0 for a PT_None base, so the result is then only the count of
		' visible panels from index 2.
		FindAddOnTopLevel = FindBaseTopLevel
		
		If cPanel(0).Type <> PanelTypes.PT_None Then
			J = 1
		Else
			J = 2
		End If
		
		For I = J To A
			If cPanel(I).Visible Then
				FindAddOnTopLevel = FindAddOnTopLevel + 1
			End If
		Next 
	End Function
	
	''' <summary>
	''' Looks up a level count for cPanel(0) by type, then by height. Several cases leave the
	''' Integer default of 0: a height not listed under its type, such as PH_76 under SegmentedRail,
	''' any other type, or a PT_None base. Semi_Segmented gives 2 for every height.
	''' </summary>
	Private Function FindBaseTopLevel() As Integer
		If cPanel(0).Type <> PanelTypes.PT_None Then
			Select Case cPanel(0).Type
				Case PanelTypes.Segmented
					Select Case cPanel(0).pHeight
						Case PanelHeights.PH_91, PanelHeights.PH_76
							FindBaseTopLevel = 1
						Case PanelHeights.PH_106
							FindBaseTopLevel = 2
						Case PanelHeights.PH_130
							FindBaseTopLevel = 2
						Case PanelHeights.PH_167
							FindBaseTopLevel = 3
					End Select
				Case PanelTypes.Semi_Segmented
					FindBaseTopLevel = 2
				Case PanelTypes.Standard
					Select Case cPanel(0).pHeight
						Case PanelHeights.PH_91, PanelHeights.PH_76
							FindBaseTopLevel = 0
						Case PanelHeights.PH_106
							FindBaseTopLevel = 1
						Case PanelHeights.PH_130
							FindBaseTopLevel = 1
						Case PanelHeights.PH_167
							FindBaseTopLevel = 1
					End Select
				Case PanelTypes.SegmentedRail
					Select Case cPanel(0).pHeight
						Case PanelHeights.PH_91
							FindBaseTopLevel = 1
						Case PanelHeights.PH_106
							FindBaseTopLevel = 2
						Case PanelHeights.PH_130
							FindBaseTopLevel = 2
						Case PanelHeights.PH_167
							FindBaseTopLevel = 3
					End Select
			End Select
			
			' Frame styles X and Y add one level on top of the table value, even when that value
			' stayed 0. Example: a Segmented PH_167 base with style X gives 4.
			If cPanel(0).panelFrameStyle = PanelFrameStyles.X Or cPanel(0).panelFrameStyle = PanelFrameStyles.Y Then
				FindBaseTopLevel = FindBaseTopLevel + 1
			End If
		End If
	End Function
	
	
	''' <summary>
	''' Writes one ITEM record to the file already open under fileNumber. The record has an IT=ITEM
	''' line, key=value lines filled from the arguments (vt goes to IOR and H to IHT), four keys
	''' with empty values, an END=IT terminator and a blank separator line.
	''' </summary>
	Private Sub Placeholder(ByVal fileNumber As Integer, ByVal tp As String, ByVal td As String, ByVal vt As String, ByVal sd As String, ByVal H As String)
		
		PrintLine(fileNumber, "IT=ITEM")
		PrintLine(fileNumber, "ITP=" & tp)
		PrintLine(fileNumber, "ITD=" & td)
		PrintLine(fileNumber, "IOR=" & vt)
		PrintLine(fileNumber, "ISD=" & sd)
		PrintLine(fileNumber, "IHT=" & H)
		PrintLine(fileNumber, "IFR=")
		PrintLine(fileNumber, "IFS=")
		PrintLine(fileNumber, "IMG=")
		PrintLine(fileNumber, "ICG=")
		PrintLine(fileNumber, "END=IT")
		PrintLine(fileNumber, "")
	End Sub
	
	''' <summary>
	''' Returns the tile height for level number L, 1 through 6, based on the base panel cPanel(0).
	''' Most branches either fix a height from the base type and height, or copy an add-on's PHA_38,
	''' PHA_61 or PHA_76 as the matching TH_ value. A path that assigns nothing returns the enum's
	''' zero value, for example an invisible add-on, another add-on height or a Segmented base at L
	''' = 1. An L outside 1 to 6 returns TH_0.
	''' </summary>
	Private Function TheLevelHeight(ByVal L As Integer) As TileHeights
		
		If L = 1 Then 'Top Near              If top level near
			' A Segmented base gets no assignment at this level.
			If cPanel(0).Type <> PanelTypes.Segmented Then
				If cPanel(0).Type = PanelTypes.SegmentedRail Then
					TheLevelHeight = TileHeights.TH_61 'Top dressing module
				ElseIf cPanel(0).Type = PanelTypes.Standard Then
					' Only a PH_76 Standard base uses TH_61 here; every other Standard height gets
					' TH_76.
					If cPanel(0).pHeight = PanelHeights.PH_76 Then
						TheLevelHeight = TileHeights.TH_61 'Std dressing module
					Else
						TheLevelHeight = TileHeights.TH_76 'Std dressing module
					End If
				Else
					' Reached for Semi_Segmented and any other type that is not Segmented,
					' SegmentedRail or Standard.
					TheLevelHeight = TileHeights.TH_76 'Semi Seg dressing module
				End If
			End If
		ElseIf L = 2 Then 'Std Upper Near         If Std Upper level near
			If cPanel(0).Type = PanelTypes.Standard Then
				Select Case cPanel(0).pHeight
					' PH_76 and PH_91 Standard bases take this level from add-on 1 when it is
					' shown; the other Standard heights below use fixed values.
					Case PanelHeights.PH_76, PanelHeights.PH_91
						If Outsidepanel(1).Visible Then
							If cPanel(1).pHeight = PanelHeights.PHA_38 Then
								TheLevelHeight = TileHeights.TH_38
							ElseIf cPanel(1).pHeight = PanelHeights.PHA_61 Then
								TheLevelHeight = TileHeights.TH_61
							ElseIf cPanel(1).pHeight = PanelHeights.PHA_76 Then
								TheLevelHeight = TileHeights.TH_76
							End If
						End If
					Case PanelHeights.PH_106
						TheLevelHeight = TileHeights.TH_15
					Case PanelHeights.PH_130
						TheLevelHeight = TileHeights.TH_38
					Case PanelHeights.PH_167
						TheLevelHeight = TileHeights.TH_76
				End Select
			Else
				If cPanel(0).Type = PanelTypes.Segmented Then
					If cPanel(0).pHeight = PanelHeights.PH_76 Then
						TheLevelHeight = TileHeights.TH_15
					Else
						TheLevelHeight = TileHeights.TH_38
					End If
				ElseIf cPanel(0).Type = PanelTypes.SegmentedRail Then
					TheLevelHeight = TileHeights.TH_15
				Else
					' Semi_Segmented and any other remaining type get a fixed TH_38.
					TheLevelHeight = TileHeights.TH_38
				End If
			End If
		ElseIf L = 3 Then 'Std Lower Near         if the std lower level near then else lwr
			If cPanel(0).Type = PanelTypes.Standard Then
				Select Case cPanel(0).pHeight
					' A PH_91 Standard base reads the lower level from panel 2, while every other
					' Standard height reads panel 1.
					Case PanelHeights.PH_91 'the lower level
						If Outsidepanel(2).Visible Then 'panel 2 = lwr near
							If cPanel(2).pHeight = PanelHeights.PHA_38 Then
								TheLevelHeight = TileHeights.TH_38
							ElseIf cPanel(2).pHeight = PanelHeights.PHA_61 Then
								TheLevelHeight = TileHeights.TH_61
							ElseIf cPanel(2).pHeight = PanelHeights.PHA_76 Then
								TheLevelHeight = TileHeights.TH_76
							End If
						End If
					Case Else 'the lower level
						If Outsidepanel(1).Visible Then 'panel 1 = lwr near
							If cPanel(1).pHeight = PanelHeights.PHA_38 Then
								TheLevelHeight = TileHeights.TH_38
							ElseIf cPanel(1).pHeight = PanelHeights.PHA_61 Then
								TheLevelHeight = TileHeights.TH_61
							ElseIf cPanel(1).pHeight = PanelHeights.PHA_76 Then
								TheLevelHeight = TileHeights.TH_76
							End If
						End If
				End Select
			Else
				If cPanel(0).Type = PanelTypes.Segmented Then
					'lwr level
					Select Case cPanel(0).pHeight
						Case PanelHeights.PH_76, PanelHeights.PH_91
							If Outsidepanel(1).Visible Then 'panel 1 = lwr near
								If cPanel(1).pHeight = PanelHeights.PHA_38 Then
									TheLevelHeight = TileHeights.TH_38
								ElseIf cPanel(1).pHeight = PanelHeights.PHA_61 Then
									TheLevelHeight = TileHeights.TH_61
								ElseIf cPanel(1).pHeight = PanelHeights.PHA_76 Then
									TheLevelHeight = TileHeights.TH_76
								End If
							End If
						' Taller Segmented bases use fixed heights instead of reading an add-on.
						Case PanelHeights.PH_106
							TheLevelHeight = TileHeights.TH_15
						Case PanelHeights.PH_130, PanelHeights.PH_167
							TheLevelHeight = TileHeights.TH_38
					End Select
				Else
					If cPanel(0).Type = PanelTypes.SegmentedRail Then
						If cPanel(0).pHeight = PanelHeights.PH_91 Then
							' Visibility here is read from cPanel(1) itself rather than
							' Outsidepanel(1), as it also is in the rail and segmented branches at
							' L = 4.
							If cPanel(1).Visible Then 'panel 1 = lwr near
								If cPanel(1).pHeight = PanelHeights.PHA_38 Then
									TheLevelHeight = TileHeights.TH_38
								ElseIf cPanel(1).pHeight = PanelHeights.PHA_61 Then
									TheLevelHeight = TileHeights.TH_61
								ElseIf cPanel(1).pHeight = PanelHeights.PHA_76 Then
									TheLevelHeight = TileHeights.TH_76
								End If
							End If
						Else
							If cPanel(0).pHeight = PanelHeights.PH_106 Then
								TheLevelHeight = TileHeights.TH_15
							Else
								TheLevelHeight = TileHeights.TH_38
							End If
						End If
					Else
						' Semi_Segmented and any other remaining type get a fixed TH_38.
						TheLevelHeight = TileHeights.TH_38
					End If
				End If
				
			End If
		ElseIf L = 4 Then 'Tread/Std 2 upper Near
			If cPanel(0).Type = PanelTypes.Standard Then
				' Compares the enum's underlying integer value, so only height members numbered
				' 108 or more take level 4 from panel 2; the rest return the zero value.
				If CInt(cPanel(0).pHeight) >= 108 Then
					If Outsidepanel(2).Visible Then
						If cPanel(2).pHeight = PanelHeights.PHA_38 Then
							TheLevelHeight = TileHeights.TH_38
						ElseIf cPanel(2).pHeight = PanelHeights.PHA_61 Then
							TheLevelHeight = TileHeights.TH_61
						ElseIf cPanel(2).pHeight = PanelHeights.PHA_76 Then
							TheLevelHeight = TileHeights.TH_76
						End If
					End If
				End If
			Else
				If cPanel(0).Type = PanelTypes.Semi_Segmented Then 'Semi Seg
					If Outsidepanel(1).Visible Then
						If cPanel(1).pHeight = PanelHeights.PHA_38 Then
							TheLevelHeight = TileHeights.TH_38
						ElseIf cPanel(1).pHeight = PanelHeights.PHA_61 Then
							TheLevelHeight = TileHeights.TH_61
						ElseIf cPanel(1).pHeight = PanelHeights.PHA_76 Then
							TheLevelHeight = TileHeights.TH_76
						End If
					End If
				ElseIf cPanel(0).Type = PanelTypes.SegmentedRail Then
					' For rail bases the source panel depends on height: PH_91 reads panel 2,
					' while PH_106 and PH_130 read panel 1.
					Select Case cPanel(0).pHeight
						Case PanelHeights.PH_91
							If cPanel(2).Visible Then
								If cPanel(2).pHeight = PanelHeights.PHA_38 Then
									TheLevelHeight = TileHeights.TH_38
								ElseIf cPanel(2).pHeight = PanelHeights.PHA_61 Then
									TheLevelHeight = TileHeights.TH_61
								ElseIf cPanel(2).pHeight = PanelHeights.PHA_76 Then
									TheLevelHeight = TileHeights.TH_76
								End If
							End If
						Case PanelHeights.PH_106, PanelHeights.PH_130
							If cPanel(1).Visible Then
								If cPanel(1).pHeight = PanelHeights.PHA_38 Then
									TheLevelHeight = TileHeights.TH_38
								ElseIf cPanel(1).pHeight = PanelHeights.PHA_61 Then
									TheLevelHeight = TileHeights.TH_61
								ElseIf cPanel(1).pHeight = PanelHeights.PHA_76 Then
									TheLevelHeight = TileHeights.TH_76
								End If
							End If
						' Any other rail height, including PH_167, gets a fixed TH_15.
						Case Else
							TheLevelHeight = TileHeights.TH_15
					End Select
				Else
					'Segmented
					Select Case cPanel(0).pHeight
						' Reached for Segmented and any type not matched above. PH_167 is fixed at
						' TH_38, and PH_76 assigns nothing.
						Case PanelHeights.PH_91
							If cPanel(2).Visible Then
								If cPanel(2).pHeight = PanelHeights.PHA_38 Then
									TheLevelHeight = TileHeights.TH_38
								ElseIf cPanel(2).pHeight = PanelHeights.PHA_61 Then
									TheLevelHeight = TileHeights.TH_61
								ElseIf cPanel(2).pHeight = PanelHeights.PHA_76 Then
									TheLevelHeight = TileHeights.TH_76
								End If
							End If
						Case PanelHeights.PH_106, PanelHeights.PH_130
							If cPanel(1).Visible Then
								If cPanel(1).pHeight = PanelHeights.PHA_38 Then
									TheLevelHeight = TileHeights.TH_38
								ElseIf cPanel(1).pHeight = PanelHeights.PHA_61 Then
									TheLevelHeight = TileHeights.TH_61
								ElseIf cPanel(1).pHeight = PanelHeights.PHA_76 Then
									TheLevelHeight = TileHeights.TH_76
								End If
							End If
						Case PanelHeights.PH_167
							TheLevelHeight = TileHeights.TH_38
					End Select
				End If
			End If
		ElseIf L = 5 Then 'SwgStd 2 Lwr Near        Jump inside
			'setup lower near heights
			If cPanel(0).Type = PanelTypes.Standard Then
				' Standard bases take level 5 from panel 3 whatever their height.
				If Outsidepanel(3).Visible Then
					If cPanel(3).pHeight = PanelHeights.PHA_38 Then
						TheLevelHeight = TileHeights.TH_38
					ElseIf cPanel(3).pHeight = PanelHeights.PHA_61 Then
						TheLevelHeight = TileHeights.TH_61
					ElseIf cPanel(3).pHeight = PanelHeights.PHA_76 Then
						TheLevelHeight = TileHeights.TH_76
					End If
				End If
			Else
				If cPanel(0).Type = PanelTypes.Semi_Segmented Then
					If Outsidepanel(2).Visible Then
						If cPanel(2).pHeight = PanelHeights.PHA_38 Then
							TheLevelHeight = TileHeights.TH_38
						ElseIf cPanel(2).pHeight = PanelHeights.PHA_61 Then
							TheLevelHeight = TileHeights.TH_61
						ElseIf cPanel(2).pHeight = PanelHeights.PHA_76 Then
							TheLevelHeight = TileHeights.TH_76
						End If
					End If
				ElseIf cPanel(0).Type = PanelTypes.SegmentedRail Then
					' Rail bases shift the source panel with height: PH_91 reads panel 3, PH_106
					' or PH_130 reads panel 2, and any other height reads panel 1.
					If cPanel(0).pHeight = PanelHeights.PH_91 Then
						If Outsidepanel(3).Visible Then
							If cPanel(3).pHeight = PanelHeights.PHA_38 Then
								TheLevelHeight = TileHeights.TH_38
							ElseIf cPanel(3).pHeight = PanelHeights.PHA_61 Then
								TheLevelHeight = TileHeights.TH_61
							ElseIf cPanel(3).pHeight = PanelHeights.PHA_76 Then
								TheLevelHeight = TileHeights.TH_76
							End If
						End If
					ElseIf cPanel(0).pHeight = PanelHeights.PH_106 Or cPanel(0).pHeight = PanelHeights.PH_130 Then
						If Outsidepanel(2).Visible Then
							If cPanel(2).pHeight = PanelHeights.PHA_38 Then
								TheLevelHeight = TileHeights.TH_38
							ElseIf cPanel(2).pHeight = PanelHeights.PHA_61 Then
								TheLevelHeight = TileHeights.TH_61
							ElseIf cPanel(2).pHeight = PanelHeights.PHA_76 Then
								TheLevelHeight = TileHeights.TH_76
							End If
						End If
					Else
						If Outsidepanel(1).Visible Then
							If cPanel(1).pHeight = PanelHeights.PHA_38 Then
								TheLevelHeight = TileHeights.TH_38
							ElseIf cPanel(1).pHeight = PanelHeights.PHA_61 Then
								TheLevelHeight = TileHeights.TH_61
							ElseIf cPanel(1).pHeight = PanelHeights.PHA_76 Then
								TheLevelHeight = TileHeights.TH_76
							End If
						End If
					End If
				ElseIf cPanel(0).Type = PanelTypes.Segmented Then
					' Segmented PH_167 reads panel 1, and PH_106 or PH_130 reads panel 2. PH_76
					' and PH_91 assign nothing, and any type not listed also leaves the zero
					' value.
					Select Case cPanel(0).pHeight
						Case PanelHeights.PH_167
							If Outsidepanel(1).Visible Then
								If cPanel(1).pHeight = PanelHeights.PHA_38 Then
									TheLevelHeight = TileHeights.TH_38
								ElseIf cPanel(1).pHeight = PanelHeights.PHA_61 Then
									TheLevelHeight = TileHeights.TH_61
								ElseIf cPanel(1).pHeight = PanelHeights.PHA_76 Then
									TheLevelHeight = TileHeights.TH_76
								End If
							End If
						Case PanelHeights.PH_106, PanelHeights.PH_130
							If Outsidepanel(2).Visible Then
								If cPanel(2).pHeight = PanelHeights.PHA_38 Then
									TheLevelHeight = TileHeights.TH_38
								ElseIf cPanel(2).pHeight = PanelHeights.PHA_61 Then
									TheLevelHeight = TileHeights.TH_61
								ElseIf cPanel(2).pHeight = PanelHeights.PHA_76 Then
									TheLevelHeight = TileHeights.TH_76
								End If
							End If
					End Select
				End If
			End If
		ElseIf L = 6 Then 'Inside Tread
			' The inside tread level is TH_38 whatever the panels hold.
			TheLevelHeight = TileHeights.TH_38
		Else
			TheLevelHeight = TileHeights.TH_0
		End If
		
	End Function
	
	''' <summary>
	''' Converts a tile height into the height text for an item. A positive stacking index ignores H
	''' and level_count and returns ConvertPanelHeight_PH_STR for cPanel(stacking). Otherwise the
	''' text depends on H, and for some values on level_count and the base panel type. A TileHeights
	''' value with no case, or a branch that assigns nothing, returns Nothing.
	''' </summary>
	Private Function ItemHeight(ByVal level_count As Integer, ByVal H As TileHeights, Optional stacking As Integer = 0) As String
		
		Dim cH38 As String
		Dim cH15 As String
		Dim cH61 As String
		Dim cH23 As String
		Dim cH30 As String
		
		' Some cases below use literals with the same digits, such as "15", so changing one of
		' these locals does not change every place that produces that text.
		cH38 = "38"
		cH15 = "15"
		cH61 = "61"
		cH23 = "23"
		cH30 = "30"
		
		If stacking > 0 Then
			ItemHeight = ConvertPanelHeight_PH_STR(cPanel(stacking).pHeight, cPanel(stacking).Type)
		Else
			Select Case H
				Case TileHeights.TH_23
					ItemHeight = cH23
				Case TileHeights.TH_30
					' TH_30 produces the 15 text, not the 30 text held in cH30.
					ItemHeight = cH15
				Case TileHeights.TH_53
					' Only rail and segmented bases get a value for TH_53; other types return
					' Nothing.
					If cPanel(0).Type = PanelTypes.SegmentedRail Then
						ItemHeight = cH38
					ElseIf cPanel(0).Type = PanelTypes.Segmented Then
						ItemHeight = cH15
					End If
				Case TileHeights.TH_38
					ItemHeight = cH38
				Case TileHeights.TH_61
					' Segmented gives 23, a PH_76 Standard base or a rail base gives 61, and a
					' Standard base of any other height or any other type returns Nothing.
					If cPanel(0).Type = PanelTypes.Segmented Then
						ItemHeight = cH23
					ElseIf cPanel(0).Type = PanelTypes.Standard Then
						If cPanel(0).pHeight = PanelHeights.PH_76 Then
							ItemHeight = cH61
						End If
					ElseIf cPanel(0).Type = PanelTypes.SegmentedRail Then
						ItemHeight = cH61
					End If
				Case TileHeights.TH_76
					' Example: TH_76 at level_count 2 gives 38 for Segmented, 15 for rail and 76
					' for any other type. Count 3 or 4 gives 15, and any other count, such as 1 or
					' 5, gives 30.
					If level_count = 2 Then
						If cPanel(0).Type = PanelTypes.Segmented Then
							ItemHeight = cH38
						ElseIf cPanel(0).Type = PanelTypes.SegmentedRail Then
							ItemHeight = cH15
						Else
							ItemHeight = "76"
						End If
					ElseIf level_count = 3 Or level_count = 4 Then
						ItemHeight = cH15
					Else
						ItemHeight = cH30
					End If
				Case TileHeights.TH_91
					' TH_91 gives 38 only at level_count 4 and 15 at every other count.
					If level_count = 4 Then
						ItemHeight = cH38
					Else
						ItemHeight = cH15
					End If
				Case TileHeights.TH_114
					ItemHeight = cH38
				Case TileHeights.TH_15
					ItemHeight = cH15
				Case TileHeights.TH_40
					ItemHeight = "15"
				Case TileHeights.TH_60
					' TH_60 gives 9 at level_count 2 and 24 otherwise.
					If level_count = 2 Then
						ItemHeight = "9"
					Else
						ItemHeight = "24"
					End If
				Case TileHeights.TH_80
					' TH_80 at level_count 2 gives 6 on a rail base and 15 on any other type, and
					' 30 at every other count.
					If level_count = 2 Then
						If cPanel(0).Type = PanelTypes.SegmentedRail Then
							ItemHeight = "6"
						Else
							ItemHeight = "15"
						End If
					Else
						ItemHeight = "30"
					End If
				Case TileHeights.TH_90
					ItemHeight = "6"
				Case TileHeights.TH_120
					ItemHeight = "15"
			End Select
		End If
		
	End Function
End Class
