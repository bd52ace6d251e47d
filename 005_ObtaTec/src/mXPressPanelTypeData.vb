' Reads panel-type rows that are already loaded into DataSets and array tables, and copies them
' into the shared panel objects (cPanel) and tile objects (cTile). ImportingPanelFrame fills the
' main panel's name, type, heights and top trim from one frame row. ImportingElementType reserves
' a tile for one element row, decodes its type code and then calls ImportingTypeElementOptions.
' The four option importers share one scheme: count the matching rows into groups, size 1-based
' grids to the largest group, fill the slots with matching rows in table order, and copy the
' result into sifData or TopTrimOption with "?" or "??" placeholders for empty ONs entries.
' tableRows supplies the scan bound for each table, and group counters and appended option strings
' build on whatever the target object already holds.
Option Strict Off
Option Explicit On

Module mXPressPanelTypeData
	' =========================================================
	'  Module:        mXPressPanelTypeData
	'
	'  Description:   Table column and row (record) count of the panel types Access database
	' =========================================================
	
	Public Function tableColumns(ByVal tableName As String) As Integer
		' Table column count
		Dim value As Integer
		value = Nothing
		' Each known table name maps to the DataSet that holds it. The same string both picks the
		' DataSet and indexes its Tables collection, so it must match the DataTable name exactly.
		If tableName = "Toptrim" Then
			Return dsPanelToptrim.Tables(tableName).Columns.Count
		ElseIf tableName = "panelTypes" Then 
			Return dsPanelTypes.Tables(tableName).Columns.Count
		ElseIf tableName = "TypeElements" Then 
			Return dsPanelElements.Tables(tableName).Columns.Count
		ElseIf tableName = "ToptrimOptions" Then 
			Return dsPanelToptrimOptions.Tables(tableName).Columns.Count
		ElseIf tableName = "PanelFrameOptions" Then 
			Return dsPanelFrameOptions.Tables(tableName).Columns.Count
		ElseIf tableName = "TypeElementOptions" Then 
			Return dsTypeElementOptions.Tables(tableName).Columns.Count
		ElseIf tableName = "AddOnPanels" Then 
			Return dsAddOnPanel.Tables(tableName).Columns.Count
		ElseIf tableName = "AddOnPanelOptions" Then 
			Return dsAddOnPanelOptions.Tables(tableName).Columns.Count
		End If
		' An unrecognised name falls through to here and returns 0, because Nothing assigned to an
		' Integer is 0.
		Return value
	End Function
	
	''' <summary>
	''' Row-count counterpart of tableColumns, with the same name-to-DataSet mapping. The option
	''' importers use its result minus one as the last index when they scan the option arrays.
	''' </summary>
	Public Function tableRows(ByVal tableName As String) As Integer
		' Table row count
		Dim value As Integer
		value = Nothing
		If tableName = "Toptrim" Then
			Return dsPanelToptrim.Tables(tableName).Rows.Count
		ElseIf tableName = "panelTypes" Then 
			Return dsPanelTypes.Tables(tableName).Rows.Count
		ElseIf tableName = "TypeElements" Then 
			Return dsPanelElements.Tables(tableName).Rows.Count
		ElseIf tableName = "ToptrimOptions" Then 
			Return dsPanelToptrimOptions.Tables(tableName).Rows.Count
		ElseIf tableName = "PanelFrameOptions" Then 
			Return dsPanelFrameOptions.Tables(tableName).Rows.Count
		ElseIf tableName = "TypeElementOptions" Then 
			Return dsTypeElementOptions.Tables(tableName).Rows.Count
		ElseIf tableName = "AddOnPanels" Then 
			Return dsAddOnPanel.Tables(tableName).Rows.Count
		ElseIf tableName = "AddOnPanelOptions" Then 
			Return dsAddOnPanelOptions.Tables(tableName).Rows.Count
		End If
		' An unknown name returns 0, so a caller's scan loop runs zero times and finds no matching
		' rows.
		Return value
	End Function
	
	''' <summary>
	''' Builds the option grid of the main panel cPanel(0) for panel type pr from the
	''' PanelFrameOptions rows whose column 0 equals ImportPanelTypeName(pr). It counts groups
	''' first, then fills slots, then applies placeholders.
	''' </summary>
	Public Sub ImportingPanelFrameOptions(ByVal pr As Integer)
		Dim iCounter, jCounter, tempLevel As Integer
		' These temporary grids hold the raw column values before placeholders are applied. They
		' are dimensioned only after the counting pass knows the group and slot counts.
		Dim tempPONs(,), tempPODs(,), tempPOLs(,), tempPOGs(,) As String
		Dim mCounter As Integer
		Dim tempframeON As Integer
		Dim tempSlots As Integer
		Dim tempXpressPanelLevel As Integer
		Dim tbrow As Integer
        ' Option data arrays are indexed (column, row).
        Dim tablerow As Integer = tableRows("PanelFrameOptions")
        Dim intpanelLevel As Integer

        ' Starting at -1 lets the first matching row be counted even when its option number is 0.
        tempXpressPanelLevel = -1
		' If no row matches, tempframeON stays 0, Complete is not set and FrameON_Counter becomes
		' 0.
		tempframeON = Nothing
		With cPanel(0)
            For tbrow = 0 To tablerow - 1
                ' PD is overwritten by every matching row, so it ends up holding column 6 of the
                ' last matching row.
                If ImportPanelTypeName(pr) = PanelFrameOptionData(0, tbrow) Then
                    tempframeON = ConvertStrToInt(PanelFrameOptionData(4, tbrow))
                    .sifData.PD = PanelFrameOptionData(6, tbrow)

                    ' A row adds a slot only when its option number (column 4) is above the last
                    ' counted one. A repeated number, or a lower number after a higher one, adds
                    ' nothing.
                    If tempframeON > tempXpressPanelLevel Then
                        intpanelLevel = ConvertStrToInt(PanelFrameOptionData(7, tbrow))
                        ' A column-7 value of 0 opens a new group, and any other value adds the
                        ' row to the current group. E.g. option numbers 1, 2, 3 with column-7
                        ' values 0, 1, 0 give two new groups, with 2 slots and 1 slot.
                        If intpanelLevel = 0 Then
                            .GTable_Counter = .GTable_Counter + 1
                            ' ReDim Preserve keeps the counts of earlier groups, including those
                            ' from earlier calls, because GTable_Counter is not reset here.
                            ReDim Preserve .FrameON_Level(.GTable_Counter)
                        End If
                        .FrameON_Level(.GTable_Counter) = .FrameON_Level(.GTable_Counter) + 1
                        tempXpressPanelLevel = tempframeON
                    End If
                End If
            Next tbrow
            ' tempframeON holds the option number of the last matching row, not the largest one.
            If tempframeON > 0 Then .Complete = True

            ' FrameON_Counter receives the last matching option number, or 0 when nothing matched.
            .FrameON_Counter = tempframeON
            ' The second dimension also covers the largest slot count of any group.
            tempSlots = tempframeON
            ' E.g. a last option number of 3 with groups of 2 and 1 slots gives tempSlots 3. Index
            ' 0 of both dimensions stays unused because every loop starts at 1.
            For iCounter = 1 To .GTable_Counter
                If .FrameON_Level(iCounter) > tempSlots Then tempSlots = .FrameON_Level(iCounter)
            Next iCounter
            ReDim tempPONs(.GTable_Counter, tempSlots)
            ReDim tempPODs(.GTable_Counter, tempSlots)
            ReDim tempPOLs(.GTable_Counter, tempSlots)
            ReDim tempPOGs(.GTable_Counter, tempSlots)
            ' This second pass fills slots group by group with matching rows in table order.
            ' tempLevel carries the scan position forward, so each matching row is used at most
            ' once. The pass does not look at option numbers, so a row skipped while counting
            ' still takes a slot here.
            For iCounter = 1 To .GTable_Counter
                For jCounter = 1 To .FrameON_Level(iCounter)
                    For mCounter = tempLevel To tablerow - 1
                        If ImportPanelTypeName(pr) = PanelFrameOptionData(0, mCounter) Then
                            ' Columns 1, 2, 3 and 5 go to the ONs, ODs, OLs and OGs slots, in that
                            ' order.
                            tempPONs(iCounter, jCounter) = PanelFrameOptionData(1, mCounter)
                            tempPODs(iCounter, jCounter) = PanelFrameOptionData(2, mCounter)
                            tempPOLs(iCounter, jCounter) = PanelFrameOptionData(3, mCounter)
                            tempPOGs(iCounter, jCounter) = PanelFrameOptionData(5, mCounter)
                            tempLevel = mCounter + 1
                            Exit For
                        End If
                    Next mCounter
                Next jCounter
            Next iCounter

            ' ReDim without Preserve replaces any earlier sifData grids, so they reflect only this
            ' call. Slots that got no row stay Nothing in the temporary grids, and VB compares
            ' that as equal to "" below.
            ReDim .sifData.ONs(.GTable_Counter, tempSlots)
            ReDim .sifData.ODs(.GTable_Counter, tempSlots)
            ReDim .sifData.OLs(.GTable_Counter, tempSlots)
            ReDim .sifData.OGs(.GTable_Counter, tempSlots)
            For iCounter = 1 To .GTable_Counter
                For jCounter = 1 To .FrameON_Level(iCounter)
                    ' Within every group, the slot whose index equals the last option number gets
                    ' "??" and "INCOMPLETE OPTIONS" when empty. Any other empty slot gets "?" and
                    ' "------ UNSELECTED ------". Both cases clear Complete. E.g. with tempframeON
                    ' 3, an empty (1,3) becomes "??" and an empty (2,1) becomes "?".
                    If jCounter = tempframeON Then
                        If tempPONs(iCounter, jCounter) = "" Then
                            .sifData.ONs(iCounter, jCounter) = "??"
                            .Complete = False
                        Else
                            .sifData.ONs(iCounter, jCounter) = tempPONs(iCounter, jCounter)
                        End If
                        If .sifData.ONs(iCounter, jCounter) = "??" Then
                            .sifData.ODs(iCounter, jCounter) = "INCOMPLETE OPTIONS"
                        Else
                            .sifData.ODs(iCounter, jCounter) = tempPODs(iCounter, jCounter)
                        End If
                    Else
                        If tempPONs(iCounter, jCounter) = "" Then
                            .sifData.ONs(iCounter, jCounter) = "?"
                            .Complete = False
                        Else
                            .sifData.ONs(iCounter, jCounter) = tempPONs(iCounter, jCounter)
                        End If
                        If .sifData.ONs(iCounter, jCounter) = "?" Then
                            .sifData.ODs(iCounter, jCounter) = "------ UNSELECTED ------"
                        Else
                            .sifData.ODs(iCounter, jCounter) = tempPODs(iCounter, jCounter)
                        End If
                    End If
                    ' OLs and OGs are copied as read, even for slots that received a placeholder.
                    .sifData.OLs(iCounter, jCounter) = tempPOLs(iCounter, jCounter)
                    .sifData.OGs(iCounter, jCounter) = tempPOGs(iCounter, jCounter)

                Next jCounter
            Next iCounter
        End With
    End Sub

    ''' <summary>
    ''' Applies the same count-then-fill scheme to ToptrimOptions rows for panel type pr. It stores
    ''' the result in cPanel(0).TopTrimOption, with TopTrim_Gtable_Counter, TopTrimON_Level and
    ''' TopTrimOptionComplete as its counters and flag.
    ''' </summary>
    Public Sub ImportingToptrimOptions(ByVal pr As Integer)
        Dim iCounter, jCounter, tempLevel As Integer
        Dim tempXpressTopTrimON As Integer
        Dim tempToptrimONs(,) As String
        Dim tempToptrimODs(,) As String
        Dim tempToptrimLs(,) As String
        Dim tempToptrimGs(,) As String
        Dim mCounter As Integer
        Dim tempframeON As Integer
        Dim tempSlots As Integer
        Dim tbrow As Integer
        Dim tablerow As Integer = tableRows("ToptrimOptions")
        Dim intpanelLevel As Integer

        tempXpressTopTrimON = -1
        tempframeON = Nothing
        With cPanel(0)

            For tbrow = 0 To tablerow - 1
                If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, tbrow) Then
                    ' In this table the option number is column 2, PD is column 7 and the
                    ' group-opening flag is column 8.
                    tempframeON = ConvertStrToInt(PanelToptrimOptionData(2, tbrow))
                    .TopTrimOption.PD = PanelToptrimOptionData(7, tbrow)
                    If tempframeON > tempXpressTopTrimON Then
                        intpanelLevel = ConvertStrToInt(PanelToptrimOptionData(8, tbrow))
                        If intpanelLevel = 0 Then
                            .TopTrim_Gtable_Counter = .TopTrim_Gtable_Counter + 1
                            ' As with the frame options, earlier group counts are kept and
                            ' TopTrim_Gtable_Counter continues from its current value.
                            ReDim Preserve .TopTrimON_Level(.TopTrim_Gtable_Counter)
                        End If
                        .TopTrimON_Level(.TopTrim_Gtable_Counter) = .TopTrimON_Level(.TopTrim_Gtable_Counter) + 1
                        tempXpressTopTrimON = tempframeON
                    End If
                End If
            Next tbrow
            ' The flag is set only when the last matching option number is positive. It is cleared
            ' again below if any slot is empty.
            If tempframeON > 0 Then .TopTrimOptionComplete = True

            .TopTrimON_Counter = tempframeON
            tempSlots = tempframeON
            For iCounter = 1 To .TopTrim_Gtable_Counter
                If .TopTrimON_Level(iCounter) > tempSlots Then tempSlots = .TopTrimON_Level(iCounter)
            Next iCounter
            ReDim tempToptrimONs(.TopTrim_Gtable_Counter, tempSlots)
            ReDim tempToptrimODs(.TopTrim_Gtable_Counter, tempSlots)
            ReDim tempToptrimLs(.TopTrim_Gtable_Counter, tempSlots)
            ReDim tempToptrimGs(.TopTrim_Gtable_Counter, tempSlots)
            For iCounter = 1 To .TopTrim_Gtable_Counter
                For jCounter = 1 To .TopTrimON_Level(iCounter)
                    ' The scan resumes after the row used by the previous slot, so slots receive
                    ' matching rows strictly in table order.
                    For mCounter = tempLevel To tablerow - 1
                        If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, mCounter) Then
                            ' Columns 3, 4, 5 and 6 feed ONs, ODs, OGs and OLs. The G and L
                            ' columns are in the opposite order from the frame options table.
                            tempToptrimONs(iCounter, jCounter) = PanelToptrimOptionData(3, mCounter)
                            tempToptrimODs(iCounter, jCounter) = PanelToptrimOptionData(4, mCounter)
                            tempToptrimGs(iCounter, jCounter) = PanelToptrimOptionData(5, mCounter)
                            tempToptrimLs(iCounter, jCounter) = PanelToptrimOptionData(6, mCounter)
                            tempLevel = mCounter + 1
                            Exit For
                        End If
                    Next mCounter
                Next jCounter
            Next iCounter

            ' These grids are replaced, not resized with Preserve, so earlier top-trim options are
            ' dropped.
            ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, tempSlots)
            ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, tempSlots)
            ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, tempSlots)
            ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, tempSlots)
            For iCounter = 1 To .TopTrim_Gtable_Counter
                For jCounter = 1 To .TopTrimON_Level(iCounter)
                    ' Placeholders follow the same rule as the frame options: "??" at the slot
                    ' index equal to the last option number, "?" elsewhere, and either clears
                    ' TopTrimOptionComplete.
                    If jCounter = tempframeON Then
                        If tempToptrimONs(iCounter, jCounter) = "" Then
                            .TopTrimOption.ONs(iCounter, jCounter) = "??"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(iCounter, jCounter) = tempToptrimONs(iCounter, jCounter)
                        End If
                        If .TopTrimOption.ONs(iCounter, jCounter) = "??" Then
                            .TopTrimOption.ODs(iCounter, jCounter) = "INCOMPLETE OPTIONS"
                        Else
                            .TopTrimOption.ODs(iCounter, jCounter) = tempToptrimODs(iCounter, jCounter)
                        End If
                    Else
                        If tempToptrimONs(iCounter, jCounter) = "" Then
                            .TopTrimOption.ONs(iCounter, jCounter) = "?"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(iCounter, jCounter) = tempToptrimONs(iCounter, jCounter)
                        End If
                        If .TopTrimOption.ONs(iCounter, jCounter) = "?" Then
                            .TopTrimOption.ODs(iCounter, jCounter) = "------ UNSELECTED ------"
                        Else
                            .TopTrimOption.ODs(iCounter, jCounter) = tempToptrimODs(iCounter, jCounter)
                        End If
                    End If
                    .TopTrimOption.OGs(iCounter, jCounter) = tempToptrimGs(iCounter, jCounter)
                    .TopTrimOption.OLs(iCounter, jCounter) = tempToptrimLs(iCounter, jCounter)
                    ' TopTrimOptions and TopTrimOptiondescriptions are appended to, never reset,
                    ' and receive the raw values rather than placeholders. E.g. slots "A", "" and
                    ' "B" append "A  B ".
                    .TopTrimOptions += tempToptrimONs(iCounter, jCounter) & " "
                    .TopTrimOptiondescriptions += tempToptrimODs(iCounter, jCounter) & " "
                Next jCounter
            Next iCounter

        End With

    End Sub
    ''' <summary>
    ''' Imports the options of add-on row ar for panel type pr into cPanel(cPanel(0).StackOnCount).
    ''' The target entry is therefore whichever one StackOnCount names at the time of the call. A
    ''' row matches only when column 0 equals the type name and column 8 equals column 3 of add-on
    ''' row ar.
    ''' </summary>
    Public Sub ImportingAddOnPanelOptions(ByVal pr As Integer, ByVal ar As Integer)
        Dim iCounter, jCounter, tempLevel As Integer
        Dim tempAddOnPONs(,), tempAddOnPODs(,), tempAddOnPOLs(,), tempAddOnPOGs(,) As String
        Dim mCounter As Integer
        Dim tempAddOnFrameON As Integer
        Dim tempSlots As Integer
        Dim tempXpressPanelLevel As Integer
        Dim tbrow As Integer
        Dim tablerow As Integer = tableRows("AddOnPanelOptions")
        Dim intpanelLevel As Integer

        tempXpressPanelLevel = -1
        tempAddOnFrameON = Nothing

        With cPanel(cPanel(0).StackOnCount)

            For tbrow = 0 To tablerow - 1
                If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, tbrow) Then
                    If PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, tbrow) Then
                        ' Here the option number is column 2, PD is column 7 and the group-opening
                        ' flag is column 9.
                        tempAddOnFrameON = ConvertStrToInt(PanelAddOnOPtionData(2, tbrow))
                        .sifData.PD = PanelAddOnOPtionData(7, tbrow)
                        If tempAddOnFrameON > tempXpressPanelLevel Then
                            intpanelLevel = ConvertStrToInt(PanelAddOnOPtionData(9, tbrow))
                            If intpanelLevel = 0 Then
                                .GTable_Counter = .GTable_Counter + 1
                                ' Earlier group counts of the target panel are kept, and its
                                ' GTable_Counter continues from its current value.
                                ReDim Preserve .FrameON_Level(.GTable_Counter)
                            End If
                            .FrameON_Level(.GTable_Counter) = .FrameON_Level(.GTable_Counter) + 1
                            tempXpressPanelLevel = tempAddOnFrameON
                        End If
                    End If
                End If
            Next tbrow
            ' Complete is set only for a positive last option number. Any empty slot below clears
            ' it again.
            If tempAddOnFrameON > 0 Then .Complete = True
            .FrameON_Counter = tempAddOnFrameON
            tempSlots = tempAddOnFrameON
            For iCounter = 1 To .GTable_Counter
                If .FrameON_Level(iCounter) > tempSlots Then tempSlots = .FrameON_Level(iCounter)
            Next iCounter
            ReDim tempAddOnPONs(.GTable_Counter, tempSlots)
            ReDim tempAddOnPODs(.GTable_Counter, tempSlots)
            ReDim tempAddOnPOLs(.GTable_Counter, tempSlots)
            ReDim tempAddOnPOGs(.GTable_Counter, tempSlots)
            For iCounter = 1 To .GTable_Counter
                For jCounter = 1 To .FrameON_Level(iCounter)
                    For mCounter = tempLevel To tablerow - 1
                        ' The fill pass applies the same two match conditions as the counting
                        ' pass, so slots draw from the same set of rows.
                        If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, mCounter) AndAlso PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, mCounter) Then
                            ' Columns 3, 4, 6 and 5 go to the ONs, ODs, OLs and OGs slots.
                            tempAddOnPONs(iCounter, jCounter) = PanelAddOnOPtionData(3, mCounter)
                            tempAddOnPODs(iCounter, jCounter) = PanelAddOnOPtionData(4, mCounter)
                            tempAddOnPOLs(iCounter, jCounter) = PanelAddOnOPtionData(6, mCounter)
                            tempAddOnPOGs(iCounter, jCounter) = PanelAddOnOPtionData(5, mCounter)
                            tempLevel = mCounter + 1
                            Exit For
                        End If
                    Next mCounter
                Next jCounter
            Next iCounter

            ' Replacing the grids discards any options this panel entry held before.
            ReDim .sifData.ONs(.GTable_Counter, tempSlots)
            ReDim .sifData.ODs(.GTable_Counter, tempSlots)
            ReDim .sifData.OLs(.GTable_Counter, tempSlots)
            ReDim .sifData.OGs(.GTable_Counter, tempSlots)
            For iCounter = 1 To .GTable_Counter
                For jCounter = 1 To .FrameON_Level(iCounter)
                    ' Same placeholder rule as the main panel: "??" at the last option number's
                    ' slot index, "?" elsewhere, and Complete is cleared for either.
                    If jCounter = tempAddOnFrameON Then
                        If tempAddOnPONs(iCounter, jCounter) = "" Then
                            .sifData.ONs(iCounter, jCounter) = "??"
                            .Complete = False
                        Else
                            .sifData.ONs(iCounter, jCounter) = tempAddOnPONs(iCounter, jCounter)
                        End If
                        If .sifData.ONs(iCounter, jCounter) = "??" Then
                            .sifData.ODs(iCounter, jCounter) = "INCOMPLETE OPTIONS"
                        Else
                            .sifData.ODs(iCounter, jCounter) = tempAddOnPODs(iCounter, jCounter)
                        End If
                    Else
                        If tempAddOnPONs(iCounter, jCounter) = "" Then
                            .sifData.ONs(iCounter, jCounter) = "?"
                            .Complete = False
                        Else
                            .sifData.ONs(iCounter, jCounter) = tempAddOnPONs(iCounter, jCounter)
                        End If
                        If .sifData.ONs(iCounter, jCounter) = "?" Then
                            .sifData.ODs(iCounter, jCounter) = "------ UNSELECTED ------"
                        Else
                            .sifData.ODs(iCounter, jCounter) = tempAddOnPODs(iCounter, jCounter)
                        End If
                    End If
                    .sifData.OGs(iCounter, jCounter) = tempAddOnPOGs(iCounter, jCounter)
                    .sifData.OLs(iCounter, jCounter) = tempAddOnPOLs(iCounter, jCounter)
                Next jCounter
            Next iCounter
        End With
    End Sub
	
	''' <summary>
	''' Loads frame row r into cPanel(0) and the shared strPanelTypeName. Name and description come
	''' from columns 0 and 1, type from column 2, heights from columns 3 and 4, and the top trim
	''' from the Toptrim table.
	''' </summary>
	Public Sub ImportingPanelFrame(ByVal r As Integer)
		
		Dim TempStr As String
		Dim p, pc As Integer
		Dim strMessage As String
		Dim x As MsgBoxResult
		Dim tablerow As Integer
		
		
		strPanelTypeName = PanelFrameData(0, r)
		' TypeDescription is written before the name check, so it stays set even if the user
		' cancels.
		cPanel(0).TypeDescription = PanelFrameData(1, r)
		' A positive result from CheckSpecialChar makes the user choose between the replaced name
		' offered by FindreplaceSpecialChar and cancelling the import.
		p = CheckSpecialChar(strPanelTypeName)
		If p > 0 Then
			TempStr = FindreplaceSpecialChar(strPanelTypeName)
			strMessage = "A panel type name cannot contain space " & " or any of the following characters: " & vbCr & "\ / : * ? '" & "< > |" & Chr(13) & "That will be replaced by undersore." & Chr(13) & Chr(13) & "Do you want to replace " & strPanelTypeName & " by " & TempStr
			x = MsgBox(strMessage, MsgBoxStyle.Exclamation Or MsgBoxStyle.OkCancel Or MsgBoxStyle.DefaultButton1, "ProjectPanel for Selrilia Euro T/O/S")
			' Cancel sets the shared Cancel flag and empties strPanelTypeName, and leaves type,
			' heights and top trim unchanged.
			If x = MsgBoxResult.Cancel Then
				Cancel = True
				strPanelTypeName = ""
				Exit Sub
			Else
				strPanelTypeName = TempStr
			End If
		End If
		' Names longer than 20 characters keep only their first 20. E.g. a 25-character name keeps
		' characters 0 to 19.
		If strPanelTypeName.Length > 20 Then
			strPanelTypeName = strPanelTypeName.Substring(0, 20)
		End If
		With cPanel(0)
			' Column 2 is converted to an Integer before it is mapped to a panel type. Columns 3
			' and 4 are trimmed before the height conversions.
			.Type = ConvertPanelType_STR_PT(ConvertStrToInt(Trim(PanelFrameData(2, r))))
			.pHeight = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(3, r)))
			.pHeightTotal = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(4, r)))
			tablerow = tableRows("Toptrim")
            ' Only the first Toptrim row for this type decides, compared after trimming and
            ' upper-casing: "TR" gives T, "TRS" gives S and anything else gives N, so " trs "
            ' gives S. With no matching row, TopTrim keeps its previous value.
            For pc = 0 To tablerow - 1
                If ImportPanelTypeName(r) = PanelToptrimData(0, pc) Then
                    If UCase(PanelToptrimData(1, pc).Trim) = "TR" Then
                        .TopTrim = cGaldaLinPanel.TopTrims.T
                        Exit For
                    ElseIf UCase(PanelToptrimData(1, pc).Trim) = "TRS" Then
                        .TopTrim = cGaldaLinPanel.TopTrims.S
                        Exit For
                    Else
                        .TopTrim = cGaldaLinPanel.TopTrims.N
                        Exit For
                    End If
                End If
            Next pc
        End With
    End Sub

    ''' <summary>
    ''' Builds the option grid of tile cTile(Index) with the same count-then-fill scheme. It uses
    ''' TypeElementOptions rows whose column 0 equals column 0 of element row er and whose column 1
    ''' equals typeID.
    ''' </summary>
    Public Sub ImportingTypeElementOptions(ByVal er As Integer, ByVal Index As Integer, ByVal typeID As String)
        Dim iCounter, jCounter, tempLevel As Integer
        Dim tempxpressTileONs(,) As String
        Dim tempTileODs(,) As String
        Dim tempTileLs(,) As String
        Dim tempTileGs(,) As String
        Dim mCounter As Integer
        Dim tempTileON As Integer
        Dim tempSlots As Integer
        Dim tempXpressPanelLevel As Integer
        Dim tbrow As Integer
        Dim tablerow As Integer = tableRows("TypeElementOptions")
        Dim intpanelLevel As Integer

        ' tempTileON is not initialised explicitly, so it starts at the Integer default 0 and
        ' stays 0 when no row matches.
        tempXpressPanelLevel = -1
        With cTile(Index)
            For tbrow = 0 To tablerow - 1
                If PanelElementData(0, er) = PanelTypeElementOptionData(0, tbrow) Then
                    If typeID = PanelTypeElementOptionData(1, tbrow) Then
                        ' Here the option number is column 3, PD is column 8 and the group-opening
                        ' flag is column 10.
                        tempTileON = ConvertStrToInt(PanelTypeElementOptionData(3, tbrow))
                        .sifData.PD = PanelTypeElementOptionData(8, tbrow)
                        If tempTileON > tempXpressPanelLevel Then
                            intpanelLevel = ConvertStrToInt(PanelTypeElementOptionData(10, tbrow))
                            If intpanelLevel = 0 Then
                                .GTable_Counter = .GTable_Counter + 1
                                ' The tile's earlier group counts are kept, and GTable_Counter
                                ' continues from its current value.
                                ReDim Preserve .TileON_Level(.GTable_Counter)
                            End If
                            .TileON_Level(.GTable_Counter) = .TileON_Level(.GTable_Counter) + 1
                            tempXpressPanelLevel = tempTileON
                        End If
                    End If
                End If
            Next tbrow

            tempSlots = tempTileON
            For iCounter = 1 To .GTable_Counter
                If .TileON_Level(iCounter) > tempSlots Then tempSlots = .TileON_Level(iCounter)
            Next iCounter
            ReDim tempxpressTileONs(.GTable_Counter, tempSlots)
            ReDim tempTileODs(.GTable_Counter, tempSlots)
            ReDim tempTileLs(.GTable_Counter, tempSlots)
            ReDim tempTileGs(.GTable_Counter, tempSlots)
            For iCounter = 1 To .GTable_Counter
                For jCounter = 1 To .TileON_Level(iCounter)
                    ' The fill pass checks both the element name and typeID, matching the counting
                    ' pass, and resumes after the last row used.
                    For mCounter = tempLevel To tablerow - 1
                        If PanelElementData(0, er) = PanelTypeElementOptionData(0, mCounter) Then
                            If typeID = PanelTypeElementOptionData(1, mCounter) Then
                                ' Columns 4, 5, 6 and 7 go to the ONs, ODs, OGs and OLs slots.
                                tempxpressTileONs(iCounter, jCounter) = PanelTypeElementOptionData(4, mCounter)
                                tempTileODs(iCounter, jCounter) = PanelTypeElementOptionData(5, mCounter)
                                tempTileGs(iCounter, jCounter) = PanelTypeElementOptionData(6, mCounter)
                                tempTileLs(iCounter, jCounter) = PanelTypeElementOptionData(7, mCounter)
                                tempLevel = mCounter + 1
                                Exit For
                            End If
                        End If
                    Next mCounter
                Next jCounter
            Next iCounter
            ' Unlike the panel importers, the sifData grids, TileON_Counter and Complete are set
            ' only when the last matching option number is positive. Empty slots get placeholders
            ' here without clearing Complete.
            If tempTileON > 0 Then
                .TileON_Counter = tempTileON
                .Complete = True
                ReDim .sifData.ONs(.GTable_Counter, tempSlots)
                ReDim .sifData.ODs(.GTable_Counter, tempSlots)
                ReDim .sifData.OGs(.GTable_Counter, tempSlots)
                ReDim .sifData.OLs(.GTable_Counter, tempSlots)
                For iCounter = 1 To .GTable_Counter
                    For jCounter = 1 To .TileON_Level(iCounter)
                        If jCounter = tempTileON Then
                            If tempxpressTileONs(iCounter, jCounter) = "" Then
                                .sifData.ONs(iCounter, jCounter) = "??"
                            Else
                                .sifData.ONs(iCounter, jCounter) = tempxpressTileONs(iCounter, jCounter)
                            End If
                            If .sifData.ONs(iCounter, jCounter) = "??" Then
                                .sifData.ODs(iCounter, jCounter) = "INCOMPLETE OPTIONS"
                            Else
                                .sifData.ODs(iCounter, jCounter) = tempTileODs(iCounter, jCounter)
                            End If
                        Else
                            If tempxpressTileONs(iCounter, jCounter) = "" Then
                                .sifData.ONs(iCounter, jCounter) = "?"
                            Else
                                .sifData.ONs(iCounter, jCounter) = tempxpressTileONs(iCounter, jCounter)
                            End If
                            If .sifData.ONs(iCounter, jCounter) = "?" Then
                                .sifData.ODs(iCounter, jCounter) = "------ UNSELECTED ------"
                            Else
                                .sifData.ODs(iCounter, jCounter) = tempTileODs(iCounter, jCounter)
                            End If
                        End If
                        ' TileOptions and TileOptionDescriptions accumulate the raw values
                        ' followed by a space, so an empty slot adds just the space.
                        .TileOptions += tempxpressTileONs(iCounter, jCounter) & " "
                        .TileOptionDescriptions += tempTileODs(iCounter, jCounter) & " "
                        .sifData.OGs(iCounter, jCounter) = tempTileGs(iCounter, jCounter)
                        .sifData.OLs(iCounter, jCounter) = tempTileLs(iCounter, jCounter)
                    Next jCounter
                Next iCounter
            End If
        End With
    End Sub

    ''' <summary>
    ''' Creates one tile for element row r when column 4 holds a type code. It reserves a free tile
    ''' index, decodes the code into a tile type (plus glazing or architectural style and pattern
    ''' for some codes), sets level, location and height, then imports the tile's options.
    ''' </summary>
    Public Sub ImportingElementType(ByVal r As Integer)
        Dim strType As String
        Dim tempstr As String
        Dim tempstr2 As String

        tempstr = ""

        tempstr2 = PanelElementData(4, r)
        ' An empty code skips the row entirely, and no tile index is reserved.
        If tempstr2.Length > 0 Then

            IntcurrentTile = FindAvailableTileIndex()
            ' The code treats 100 from FindAvailableTileIndex as no tile left: it shows the
            ' message and skips this row. IntcurrentTile is shared and keeps the value 100.
            If IntcurrentTile = 100 Then
                MsgBox("Error - Ran out of Tiles to place.", MsgBoxStyle.Question Or MsgBoxStyle.Information Or MsgBoxStyle.ApplicationModal, "  " & "ProjectPanel" & " - " & "Error")
                Exit Sub
            End If
            With cTile(IntcurrentTile)
                ' The codes are tested in this order, and the first one found is removed
                ' everywhere in the string by Replace; the rest selects the type. E.g. "PAGD215"
                ' has no "06" but contains "15", which leaves "PAGD2", giving
                ' Architectural_Glazed, style D, pattern Circle.
                If InStr(tempstr2, "06") > 0 Then
                    tempstr = "06"
                ElseIf InStr(tempstr2, "15") > 0 Then
                    tempstr = "15"
                ElseIf InStr(tempstr2, "45") > 0 Then
                    tempstr = "45"
                ElseIf InStr(tempstr2, "24") > 0 Then
                    tempstr = "24"
                ElseIf InStr(tempstr2, "26") > 0 Then
                    tempstr = "26"
                ElseIf InStr(tempstr2, "30") > 0 Then
                    tempstr = "30"
                ElseIf InStr(tempstr2, "36") > 0 Then
                    tempstr = "36"

                End If

                strType = Replace(tempstr2, tempstr, "")

                ' A remaining code that is not listed leaves the tile's type, style and pattern
                ' fields as they were.
                Select Case strType
                    Case "AD"
                        .Type = GaldaLinPAD.TileTypes.Access_Door
                    Case "PAA"
                        .Type = GaldaLinPAD.TileTypes.Acoustic
                    Case "PAAB"
                        .Type = GaldaLinPAD.TileTypes.Acoustic_Base
                    Case "PTA"
                        .Type = GaldaLinPAD.TileTypes.Tackable
                    Case "APC"
                        .Type = GaldaLinPAD.TileTypes.Power
                    Case "ADH"
                        .Type = GaldaLinPAD.TileTypes.Split_Access_Door
                    Case "PTN"
                        .Type = GaldaLinPAD.TileTypes.Pass_Through
                    Case "PAE"
                        .Type = GaldaLinPAD.TileTypes.Accessory
                    Case "PHF"
                        .Type = GaldaLinPAD.TileTypes.Grill
                    Case "PAW"
                        .Type = GaldaLinPAD.TileTypes.Whiteboard
                    Case "PVE"
                        .Type = GaldaLinPAD.TileTypes.Veneer
                    Case "PAGD2"
                        .Type = GaldaLinPAD.TileTypes.Architectural_Glazed
                        .GlazingStyles = GaldaLinPAD.TileGlazingStyles.D
                        .Patterns = GaldaLinPAD.TilePatterns.Circle
                    Case "PAGD1"
                        .Type = GaldaLinPAD.TileTypes.Architectural_Glazed
                        .GlazingStyles = GaldaLinPAD.TileGlazingStyles.D
                        .Patterns = GaldaLinPAD.TilePatterns.Dot_Solo
                    Case "PAGD4"
                        .Type = GaldaLinPAD.TileTypes.Architectural_Glazed
                        .GlazingStyles = GaldaLinPAD.TileGlazingStyles.D
                        .Patterns = GaldaLinPAD.TilePatterns.Louvered
                    Case "PAGS2"
                        .Type = GaldaLinPAD.TileTypes.Architectural_Glazed
                        .GlazingStyles = GaldaLinPAD.TileGlazingStyles.S
                        .Patterns = GaldaLinPAD.TilePatterns.Circle
                    Case "PAGS1"
                        .Type = GaldaLinPAD.TileTypes.Architectural_Glazed
                        .GlazingStyles = GaldaLinPAD.TileGlazingStyles.S
                        .Patterns = GaldaLinPAD.TilePatterns.Dot_Solo
                    Case "PAGS4"
                        .Type = GaldaLinPAD.TileTypes.Architectural_Glazed
                        .GlazingStyles = GaldaLinPAD.TileGlazingStyles.S
                        .Patterns = GaldaLinPAD.TilePatterns.Louvered
                    Case "PAME1"
                        .Type = GaldaLinPAD.TileTypes.Architectural
                        .ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.E
                        .Patterns = GaldaLinPAD.TilePatterns.Dot_Solo
                    Case "PAME2"
                        .Type = GaldaLinPAD.TileTypes.Architectural
                        .ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.E
                        .Patterns = GaldaLinPAD.TilePatterns.Circle
                    Case "PAMP1"
                        .Type = GaldaLinPAD.TileTypes.Architectural
                        .ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.P
                        .Patterns = GaldaLinPAD.TilePatterns.Dot_Solo
                    Case "PAMP2"
                        .Type = GaldaLinPAD.TileTypes.Architectural
                        .ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.P
                        .Patterns = GaldaLinPAD.TilePatterns.Circle
                    Case "PADE1"
                        .Type = GaldaLinPAD.TileTypes.Architectural_Access_Door
                        .ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.E
                        .Patterns = GaldaLinPAD.TilePatterns.Dot_Solo
                    Case "PADE2"
                        .Type = GaldaLinPAD.TileTypes.Architectural_Access_Door
                        .ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.E
                        .Patterns = GaldaLinPAD.TilePatterns.Circle
                    Case "PADP1"
                        .Type = GaldaLinPAD.TileTypes.Architectural_Access_Door
                        .ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.P
                        .Patterns = GaldaLinPAD.TilePatterns.Dot_Solo
                    Case "PADP2"
                        .Type = GaldaLinPAD.TileTypes.Architectural_Access_Door
                        .ArchitecturalStyles = GaldaLinPAD.TileArchitecturalStyles.P
                        .Patterns = GaldaLinPAD.TilePatterns.Circle
                    Case "PAAS"
                        .Type = GaldaLinPAD.TileTypes.Acoustic_Square
                    Case "PAASB"
                        .Type = GaldaLinPAD.TileTypes.Acoustic_Base_Square
                    Case "PTAS"
                        .Type = GaldaLinPAD.TileTypes.Tackable_Square
                    Case "ADSC"
                        .Type = GaldaLinPAD.TileTypes.Access_Cover
                    Case "APC"
                        .Type = GaldaLinPAD.TileTypes.Communications
                    Case "APCS"
                        .Type = GaldaLinPAD.TileTypes.Power_Square
                    Case "APCS"
                        .Type = GaldaLinPAD.TileTypes.Communications_Square
                End Select
                ' Column 1 is stored one higher, so a table level of 0 becomes tile level 1.
                .Level = ConvertStrToInt(PanelElementData(1, r)) + 1
                .PanelLocation = ConvertLocation_STR_PL(PanelElementData(2, r))
                .TileHeight = ConvertTileHeight_STR_TH(PanelElementData(3, r))
                ' Index, Imported and Placed are set before the options import, which fills the
                ' same cTile entry through IntcurrentTile.
                .Index = IntcurrentTile
                .Imported = True
                .Placed = True
                ' Column 6 of the element row is the typeID that ImportingTypeElementOptions
                ' matches against column 1 of TypeElementOptions. r is passed as the element row
                ' that supplies the name in column 0.
                ImportingTypeElementOptions(r, IntcurrentTile, PanelElementData(6, r))
            End With
        End If
    End Sub

End Module
