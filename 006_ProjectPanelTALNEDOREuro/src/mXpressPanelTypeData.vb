' Reads the panel-type tables held in memory and fills the shared panel and tile objects: frame
' data, top trim, frame options, top-trim options, add-on options and element tiles with their
' options. Each option importer takes the rows that match the current type and makes three passes
' over them. The first pass counts groups and the slots in each group, the second copies option
' fields into a (group, slot) grid, and the third writes the target's ONs/ODs/OLs/OGs arrays,
' marking empty slots with "?" or "??". The group counters are added to on the target object, so
' they build on whatever it already holds. ImportingElementType claims a tile index before it
' calls ImportingTypeElementOptions for that tile.
Imports System.Windows.Forms
Imports PanelBuilderLib.mPanelBuilder
Imports PanelBuilderLib.mDeclareLogInOut
Imports ProjectPanelTALNEDOR_Euro.mDeclare
Imports ProjectPanelTALNEDOR_Euro.mTileInfo
Imports ProjectPanelTALNEDOR_Euro.mPanelInfo

Module mXpressPanelTypeData

    ''' <summary>
    ''' Returns the column count of the named table, looked up in the dataset tied to that name. A
    ''' name not in the list leaves the Integer result at its default of 0. The names must match
    ''' exactly, including the lowercase "panelTypes".
    ''' </summary>
    Function tableColumns(ByVal tableName As String) As Integer
        If (tableName = "Toptrim") Then
            tableColumns = dsPanelToptrim.Tables(tableName).Columns.Count
        ElseIf (tableName = "panelTypes") Then
            tableColumns = dsPanelTypes.Tables(tableName).Columns.Count
        ElseIf (tableName = "TypeElements") Then
            tableColumns = dsPanelElements.Tables(tableName).Columns.Count
        ElseIf (tableName = "ToptrimOptions") Then
            tableColumns = dsPanelToptrimOptions.Tables(tableName).Columns.Count
        ElseIf (tableName = "PanelFrameOptions") Then
            tableColumns = dsPanelFrameOptions.Tables(tableName).Columns.Count
        ElseIf (tableName = "TypeElementOptions") Then
            tableColumns = dsTypeElementOptions.Tables(tableName).Columns.Count
        ElseIf (tableName = "AddOnPanels") Then
            tableColumns = dsAddOnPanel.Tables(tableName).Columns.Count
        ElseIf (tableName = "AddOnPanelOptions") Then
            tableColumns = dsAddOnPanelOptions.Tables(tableName).Columns.Count
        End If
    End Function

    ''' <summary>
    ''' Returns the row count of the named table by the same name-to-dataset mapping as
    ''' tableColumns. An unknown name returns 0, so any loop bounded by it runs no times.
    ''' </summary>
    Function tableRows(ByVal tableName As String) As Integer
        If (tableName = "Toptrim") Then
            tableRows = dsPanelToptrim.Tables(tableName).Rows.Count
        ElseIf (tableName = "panelTypes") Then
            tableRows = dsPanelTypes.Tables(tableName).Rows.Count
        ElseIf (tableName = "TypeElements") Then
            tableRows = dsPanelElements.Tables(tableName).Rows.Count
        ElseIf (tableName = "ToptrimOptions") Then
            tableRows = dsPanelToptrimOptions.Tables(tableName).Rows.Count
        ElseIf (tableName = "PanelFrameOptions") Then
            tableRows = dsPanelFrameOptions.Tables(tableName).Rows.Count
        ElseIf (tableName = "TypeElementOptions") Then
            tableRows = dsTypeElementOptions.Tables(tableName).Rows.Count
        ElseIf (tableName = "AddOnPanels") Then
            tableRows = dsAddOnPanel.Tables(tableName).Rows.Count
        ElseIf (tableName = "AddOnPanelOptions") Then
            tableRows = dsAddOnPanelOptions.Tables(tableName).Rows.Count
        End If
    End Function

    ''' <summary>
    ''' Fills cPanel(0).sifdata with the frame options for the panel type at index pr. The columns
    ''' of PanelFrameOptionData read here are 0 type name, 1 option number, 2 description, 3 OL
    ''' value, 4 level, 5 OG value, 6 PD and 7 group flag.
    ''' </summary>
    Sub ImportingPanelFrameOptions(ByVal pr As Integer)
        Dim Gk As Integer, j As Integer
        Dim tbRows As Integer = tableRows("PanelFrameOptions")
        Dim ODs(,) As String, OLs(,) As String, OGs(,) As String, FrameONs(,) As String
        Dim FrameONLevel As Integer, FrameONLevel_temp As Integer = -1
        Dim k As Integer, kt As Integer
        With cPanel(0)
            For k = 0 To tbRows - 1
                ' Only rows of this panel type take part. FrameONLevel is overwritten on each one,
                ' so after the loop it holds the level of the last matching row, not the largest
                ' level.
                If ImportPanelTypeName(pr) = PanelFrameOptionData(0, k) Then
                    FrameONLevel = CInt(PanelFrameOptionData(4, k))
                    ' PD is also overwritten on every matching row, so the last matching row's PD
                    ' is the one kept.
                    cPanel(0).sifdata.PD = PanelFrameOptionData(6, k)
                    ' A row counts as a new slot only when its level is above the last one
                    ' accepted. With levels 1, 1, 2 the second 1 is skipped, which gives two
                    ' slots.
                    If FrameONLevel > FrameONLevel_temp Then
                        Gk = ConvertStrToInt(PanelFrameOptionData(7, k))
                        ' A group flag that converts to 0 opens a new group and grows
                        ' FrameON_Level with Preserve so the counts already made are kept. Any
                        ' other flag adds the slot to the current group. Example: levels 1, 2, 3
                        ' with flags 0, 1, 0 give two groups holding 2 and 1 slots.
                        If Gk = 0 Then
                            .GTable_Counter += 1
                            ReDim Preserve .FrameON_Level(.GTable_Counter)
                        End If
                        .FrameON_Level(.GTable_Counter) += 1
                        FrameONLevel_temp = FrameONLevel
                    End If
                End If
            Next
            ' Complete is set True only when some matching row was found. The third pass clears it
            ' again for any empty slot, and when there were no rows it is left as it was.
            If FrameONLevel > 0 Then .Complete = True
            .FrameON_Counter = FrameONLevel
            ' The second dimension is the last level, so each group's slot count must not exceed
            ' it. Index 0 of both dimensions is left unused because every loop starts at 1.
            ReDim FrameONs(.GTable_Counter, FrameONLevel), ODs(.GTable_Counter, FrameONLevel), OGs(.GTable_Counter, FrameONLevel), OLs(.GTable_Counter, FrameONLevel)
            ' The temp level is reset so that the second pass accepts rows by the same
            ' rising-level test as the first pass.
            FrameONLevel_temp = -1
            For Gk = 1 To .GTable_Counter
                For j = 1 To .FrameON_Level(Gk)
                    ' kt carries on across groups, so each matching row that raises the level is
                    ' used once, in table order, one row per slot.
                    For k = kt To tbRows - 1
                        If ImportPanelTypeName(pr) = PanelFrameOptionData(0, k) AndAlso CInt(PanelFrameOptionData(4, k)) > FrameONLevel_temp Then
                            FrameONs(Gk, j) = PanelFrameOptionData(1, k)
                            ODs(Gk, j) = PanelFrameOptionData(2, k)
                            OLs(Gk, j) = PanelFrameOptionData(3, k)
                            OGs(Gk, j) = PanelFrameOptionData(5, k)
                            FrameONLevel_temp = CInt(PanelFrameOptionData(4, k))
                            kt = k + 1
                            Exit For
                        End If
                    Next
                Next
            Next
            ' ReDim without Preserve, so any options held earlier for this panel are dropped
            ' before the grid is written.
            ReDim .sifdata.ONs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.ODs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.OLs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.OGs(.GTable_Counter, .FrameON_Counter)
            ' Copies the grid into sifdata. A grid slot that no row filled is still Nothing, and
            ' in VB Nothing compares equal to "", so the empty tests below catch it.
            For Gk = 1 To .GTable_Counter
                For j = 1 To .FrameON_Level(Gk)
                    ' The position j inside its group is compared with the last level found.
                    ' Example: one group holding levels 1 to 3 marks an empty slot 3 with "??".
                    ' With two groups of 2 and 1 slots, j never reaches 3, so only "?" is used.
                    If j = FrameONLevel Then
                        If FrameONs(Gk, j) = "" Then
                            .sifdata.ONs(Gk, j) = "??"
                            .Complete = False
                        Else
                            .sifdata.ONs(Gk, j) = FrameONs(Gk, j)
                        End If
                        If .sifdata.ONs(Gk, j) = "??" Then
                            .sifdata.ODs(Gk, j) = "INCOMPLETE OPTIONS"
                        Else
                            .sifdata.ODs(Gk, j) = ODs(Gk, j)
                        End If
                    Else
                        ' Every slot other than the final level gets "?" with the unselected text
                        ' when it is empty, and Complete is cleared.
                        If FrameONs(Gk, j) = "" Then
                            .sifdata.ONs(Gk, j) = "?"
                            .Complete = False
                        Else
                            .sifdata.ONs(Gk, j) = FrameONs(Gk, j)
                        End If
                        If .sifdata.ONs(Gk, j) = "?" Then
                            .sifdata.ODs(Gk, j) = "------ UNSELECTED ------"
                        Else
                            .sifdata.ODs(Gk, j) = ODs(Gk, j)
                        End If
                    End If
                    .sifdata.OLs(Gk, j) = OLs(Gk, j)
                    .sifdata.OGs(Gk, j) = OGs(Gk, j)
                Next
            Next
        End With
    End Sub

    ''' <summary>
    ''' Fills the options of the stacked add-on panel for type pr and add-on row ar. Rows must match
    ''' both the type name in column 0 and the add-on code (PanelAddOnData column 3) in column 8.
    ''' Column 2 is the level, 3 the option number, 4 the description, 5 the style, 6 the power, 7
    ''' PD and 9 the group flag.
    ''' </summary>
    Sub ImportingAddOnPanelOptions(ByVal pr As Integer, ByVal ar As Integer)

        Dim i As Integer, j As Integer
        Dim addONLevel As Integer, addONLevel_temp As Integer = -1

        Dim tbRows As Integer = tableRows("AddOnPanelOptions")
        Dim addONs(,) As String = Nothing, desc(,) As String = Nothing, power(,) As String = Nothing, gstyle(,) As String = Nothing
        Dim k As Integer, kt As Integer

        ' The target is the panel at index cPanel(0).StackOnCount, so that count must already
        ' point at the add-on panel being built.
        With cPanel(cPanel(0).StackOnCount)

            For k = 0 To tbRows - 1
                If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, k) AndAlso PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, k) Then
                    ' ConvertStrToInt is used here where the frame importer uses CInt. As in the
                    ' frame importer, this keeps the level of the last matching row.
                    addONLevel = ConvertStrToInt(PanelAddOnOPtionData(2, k))
                    .sifdata.PD = PanelAddOnOPtionData(7, k)
                    ' Same counting as the frame importer: only a rising level adds a slot, and a
                    ' group flag of 0 opens a new group.
                    If addONLevel > addONLevel_temp Then
                        i = ConvertStrToInt(PanelAddOnOPtionData(9, k))
                        If i = 0 Then
                            .GTable_Counter += 1
                            ReDim Preserve .FrameON_Level(.GTable_Counter)
                        End If
                        .FrameON_Level(.GTable_Counter) += 1
                        addONLevel_temp = addONLevel
                    End If
                End If

            Next

            ' Complete is set True only when matching rows were found, and any empty slot clears
            ' it again below.
            If addONLevel > 0 Then .Complete = True
            .FrameON_Counter = addONLevel
            ReDim addONs(.GTable_Counter, addONLevel), desc(.GTable_Counter, addONLevel), power(.GTable_Counter, addONLevel), gstyle(.GTable_Counter, addONLevel)

            ' Unlike the frame importer, this pass has no level test. Each slot takes the next
            ' matching row in table order whatever its level, with kt moving past each row it
            ' uses.
            For i = 1 To .GTable_Counter
                For j = 1 To .FrameON_Level(i)
                    ' This pass matches on the type name and the add-on code.
                    For k = kt To tbRows - 1
                        If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, k) AndAlso PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, k) Then
                            addONs(i, j) = PanelAddOnOPtionData(3, k)
                            desc(i, j) = PanelAddOnOPtionData(4, k)
                            power(i, j) = PanelAddOnOPtionData(6, k)
                            gstyle(i, j) = PanelAddOnOPtionData(5, k)
                            kt = k + 1
                            Exit For
                        End If
                    Next
                Next
            Next

            ' The sifdata arrays are rebuilt from empty to the group count and the last level.
            ReDim .sifdata.ONs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.ODs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.OLs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.OGs(.GTable_Counter, .FrameON_Counter)
            For i = 1 To .GTable_Counter
                For j = 1 To .FrameON_Level(i)
                    ' An empty slot at the final level gets "??" and the incomplete text. Other
                    ' empty slots get "?" and the unselected text, and both clear Complete.
                    If j = addONLevel Then
                        If addONs(i, j) = "" Then
                            .sifdata.ONs(i, j) = "??"
                            .Complete = False
                        Else
                            .sifdata.ONs(i, j) = addONs(i, j)
                        End If
                        If .sifdata.ONs(i, j) = "??" Then
                            .sifdata.ODs(i, j) = "INCOMPLETE OPTIONS"
                        Else
                            .sifdata.ODs(i, j) = desc(i, j)
                        End If
                    Else
                        If addONs(i, j) = "" Then
                            .sifdata.ONs(i, j) = "?"
                            .Complete = False
                        Else
                            .sifdata.ONs(i, j) = addONs(i, j)
                        End If
                        If .sifdata.ONs(i, j) = "?" Then
                            .sifdata.ODs(i, j) = "------ UNSELECTED ------"
                        Else
                            .sifdata.ODs(i, j) = desc(i, j)
                        End If
                    End If
                    ' The style column goes to OGs and the power column to OLs.
                    .sifdata.OGs(i, j) = gstyle(i, j)
                    .sifdata.OLs(i, j) = power(i, j)
                Next
            Next
        End With

    End Sub

    ''' <summary>
    ''' Fills cPanel(0).TopTrimOption for type pr and builds its option and description strings.
    ''' Columns read: 0 name, 2 level, 3 option number, 4 description, 5 OG value, 6 OL value, 7 PD
    ''' and 8 group flag.
    ''' </summary>
    Sub ImportingToptrimOptions(ByVal pr As Integer)
        Dim j As Integer, c As Integer
        Dim tbRows As Integer = tableRows("ToptrimOptions")
        Dim ODs(,) As String, OLs(,) As String, OGs(,) As String, TopTrimONs(,) As String
        Dim TopTrimONLevel As Integer, TopTrimONLevel_temp As Integer = -1
        Dim k As Integer
        ' row is the read cursor for the second pass. It moves past each row it uses, so every
        ' slot takes the next matching row in table order.
        Dim row As Integer = 0
        With cPanel(0)
            For k = 0 To tbRows - 1
                If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, k) Then
                    ' Holds the level of the last matching row. CInt raises an exception if the
                    ' level cell is not numeric.
                    TopTrimONLevel = CInt(PanelToptrimOptionData(2, k))
                    cPanel(0).TopTrimOption.PD = PanelToptrimOptionData(7, k)
                    ' A rising level adds a slot, and a group flag of 0 first opens a new group in
                    ' TopTrimON_Level. This uses counters kept apart from the frame-option ones.
                    If TopTrimONLevel > TopTrimONLevel_temp Then
                        j = ConvertStrToInt(PanelToptrimOptionData(8, k))
                        If j = 0 Then
                            .TopTrim_Gtable_Counter += 1
                            ReDim Preserve .TopTrimON_Level(.TopTrim_Gtable_Counter)
                        End If
                        .TopTrimON_Level(.TopTrim_Gtable_Counter) += 1
                        TopTrimONLevel_temp = TopTrimONLevel
                    End If
                End If
            Next
            ' TopTrimOptionComplete is set True only when rows were found. Any empty slot clears
            ' it in the third pass.
            If TopTrimONLevel > 0 Then .TopTrimOptionComplete = True
            .TopTrimON_Counter = TopTrimONLevel
            ReDim TopTrimONs(.TopTrim_Gtable_Counter, TopTrimONLevel), ODs(.TopTrim_Gtable_Counter, TopTrimONLevel), OLs(.TopTrim_Gtable_Counter, TopTrimONLevel), OGs(.TopTrim_Gtable_Counter, TopTrimONLevel)
            For j = 1 To .TopTrim_Gtable_Counter
                For c = 1 To .TopTrimON_Level(j)
                    ' This pass matches on the type name only and does not test the level.
                    For k = row To tbRows - 1
                        If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, k) Then
                            TopTrimONs(j, c) = PanelToptrimOptionData(3, k)
                            ODs(j, c) = PanelToptrimOptionData(4, k)
                            OGs(j, c) = PanelToptrimOptionData(5, k)
                            OLs(j, c) = PanelToptrimOptionData(6, k)
                            row = k + 1
                            Exit For
                        End If
                    Next
                Next
            Next
            ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            For j = 1 To .TopTrim_Gtable_Counter
                For c = 1 To .TopTrimON_Level(j)
                    ' The final-level slot gets "??" when empty, and earlier slots get "?".
                    ' Example: one group with levels 1 and 2 and no option in slot 2 gives "??"
                    ' with INCOMPLETE OPTIONS.
                    If c = TopTrimONLevel Then
                        If TopTrimONs(j, c) = "" Then
                            .TopTrimOption.ONs(j, c) = "??"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(j, c) = TopTrimONs(j, c)
                        End If
                        If .TopTrimOption.ONs(j, c) = "??" Then
                            .TopTrimOption.ODs(j, c) = "INCOMPLETE OPTIONS"
                        Else
                            .TopTrimOption.ODs(j, c) = ODs(j, c)
                        End If
                    Else
                        If TopTrimONs(j, c) = "" Then
                            .TopTrimOption.ONs(j, c) = "?"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(j, c) = TopTrimONs(j, c)
                        End If
                        If .TopTrimOption.ONs(j, c) = "?" Then
                            .TopTrimOption.ODs(j, c) = "------ UNSELECTED ------"
                        Else
                            .TopTrimOption.ODs(j, c) = ODs(j, c)
                        End If
                    End If
                    .TopTrimOption.OGs(j, c) = OGs(j, c)
                    .TopTrimOption.OLs(j, c) = OLs(j, c)
                    ' The raw grid values are appended, not the "?" markers, so an empty slot adds
                    ' just a space. The strings are added to, so calling twice on the same panel
                    ' repeats the entries.
                    .TopTrimOptions = .TopTrimOptions & TopTrimONs(j, c) & " "
                    .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & ODs(j, c) & " "
                Next
            Next
        End With
    End Sub

    ''' <summary>
    ''' Loads the basic frame data for row r of PanelFrameData into the global type name and
    ''' cPanel(0), then finds its top trim.
    ''' </summary>
    Sub ImportingPanelFrame(ByVal r As Integer)
        Dim i As Integer

        Dim tbRows As Integer
        ' Column 0 is the type name and column 1 the description. The name is checked and may be
        ' rewritten before it is used.
        strPanelTypeName = PanelFrameData(0, r) : cPanel(0).TypeDescription = PanelFrameData(1, r)
        ' A count above 0 means the name holds characters that need replacing. The user is shown
        ' the replacement and can accept it or cancel.
        Dim temp As Integer = CheckSpecialChar(strPanelTypeName)
        If temp > 0 Then
            Dim n As MsgBoxResult
            Dim TypeName As String = FindreplaceSpecialChar(strPanelTypeName)
            n = MsgBox("A panel type name cannot contain space  or any of the following characters: " & vbCr & "\ / : * ? '< > |" & vbCr & "That will be replaced by undersore." & vbCr & vbCr & "Do you want to replace " & strPanelTypeName & " by " & TypeName, _
                       MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, STITLE)
            ' Cancel sets the global Cancel flag and clears the name, then leaves before any frame
            ' data is set, so callers must test Cancel.
            If n = MsgBoxResult.Cancel Then
                Cancel = True : strPanelTypeName = ""
                Exit Sub
            Else : strPanelTypeName = TypeName
            End If
        End If

        ' Names longer than 20 characters are cut to the first 20. This happens after any
        ' replacement, so a replaced name is cut too.
        If strPanelTypeName.Length > 20 Then strPanelTypeName = strPanelTypeName.Substring(0, 20)

        With cPanel(0)
            .TFR = Trim(PanelFrameData(2, r))
            ' The trimmed frame code picks the panel type: "21" and "22" both give Modular_Panel.
            ' Any code not listed leaves Type as it was.
            Select Case .TFR
                Case "21" : .Type = cTALNEDORPanel.PanelTypes.Modular_Panel
                Case "22" : .Type = cTALNEDORPanel.PanelTypes.Modular_Panel
                Case "9" : .Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway
                Case "11" : .Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway
            End Select

            ' Column 3 holds the panel height and column 4 the total height, both converted from
            ' their string form.
            .pHeight = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(3, r)))
            .pHeightTotal = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(4, r)))

            ' The first Toptrim row that matches ImportPanelTypeName(r) is used, and the loop
            ' exits there. It matches on that name, not on the cleaned strPanelTypeName. With no
            ' match, TopTrim and its description stay as they were.
            tbRows = tableRows("Toptrim")
            For i = 0 To tbRows - 1
                If ImportPanelTypeName(r) = PanelToptrimData(0, i) Then
                    ' The code "MTTT" gives top trim R, and any other code gives N.
                    If PanelToptrimData(1, i) = "MTTT" Then
                        .TopTrim = cTALNEDORPanel.TopTrims.R
                    Else
                        .TopTrim = cTALNEDORPanel.TopTrims.N
                    End If
                    strPanelToptrimDesc = PanelToptrimData(2, i)
                    Exit For
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Fills cTile(Index) with options for element row er. Rows must match the element's column 0
    ''' and typeID in column 1. Columns read: 3 level, 4 option number, 5 description, 6 OG value, 7
    ''' OL value, 8 PD and 9 group flag.
    ''' </summary>
    Sub ImportingTypeElementOptions(ByVal er As Integer, ByVal Index As Integer, ByVal typeID As String)
        Dim c As Integer, j As Integer
        Dim tbRows As Integer = tableRows("TypeElementOptions")
        Dim ODs(,) As String, OLs(,) As String, OGs(,) As String, TileONs(,) As String
        Dim tileONLevel As Integer, tileONLevel_temp As Integer = -1
        Dim k As Integer, kt As Integer
        With cTile(Index)
            For k = 0 To tbRows - 1
                ' Counts slots and groups the same way as the panel importers: a rising level adds
                ' a slot, and a flag of 0 opens a new group in TileON_Level.
                If PanelElementData(0, er) = PanelTypeElementOptionData(0, k) AndAlso typeID = PanelTypeElementOptionData(1, k) Then
                    tileONLevel = CInt(PanelTypeElementOptionData(3, k))
                    cTile(Index).sifData.PD = PanelTypeElementOptionData(8, k)
                    If tileONLevel > tileONLevel_temp Then
                        j = ConvertStrToInt(PanelTypeElementOptionData(9, k))
                        If j = 0 Then
                            .GTable_Counter += 1
                            ReDim Preserve .TileON_Level(.GTable_Counter)
                        End If
                        .TileON_Level(.GTable_Counter) += 1
                        tileONLevel_temp = tileONLevel
                    End If
                End If
            Next
            ' Sized by the level of the last matching row. With no matching rows the second
            ' dimension is 0 and the grid stays empty.
            ReDim TileONs(.GTable_Counter, tileONLevel), ODs(.GTable_Counter, tileONLevel), OLs(.GTable_Counter, tileONLevel), OGs(.GTable_Counter, tileONLevel)
            For j = 1 To .GTable_Counter
                For c = 1 To .TileON_Level(j)
                    ' kt moves past each row it uses, and no level test is made, so slots take
                    ' matching rows in table order.
                    For k = kt To tbRows - 1
                        If PanelElementData(0, er) = PanelTypeElementOptionData(0, k) AndAlso typeID = PanelTypeElementOptionData(1, k) Then
                            TileONs(j, c) = PanelTypeElementOptionData(4, k)
                            ODs(j, c) = PanelTypeElementOptionData(5, k)
                            OLs(j, c) = PanelTypeElementOptionData(7, k)
                            OGs(j, c) = PanelTypeElementOptionData(6, k)
                            kt = k + 1
                            Exit For
                        End If
                    Next
                Next
            Next
            ' sifData, TileON_Counter and Complete are written only when options were found.
            ' Otherwise the tile keeps its earlier values.
            If tileONLevel > 0 Then
                .TileON_Counter = tileONLevel : .Complete = True
                ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)
                For j = 1 To .GTable_Counter
                    For c = 1 To .TileON_Level(j)
                        ' Empty slots get "??" or "?" with the matching text, but here Complete is
                        ' not cleared, so it stays True once options exist.
                        If c = tileONLevel Then
                            If TileONs(j, c) = "" Then
                                .sifData.ONs(j, c) = "??"
                            Else
                                .sifData.ONs(j, c) = TileONs(j, c)
                            End If
                            If .sifData.ONs(j, c) = "??" Then
                                .sifData.ODs(j, c) = "INCOMPLETE OPTIONS"
                            Else
                                .sifData.ODs(j, c) = ODs(j, c)
                            End If
                        Else
                            If TileONs(j, c) = "" Then
                                .sifData.ONs(j, c) = "?"
                            Else
                                .sifData.ONs(j, c) = TileONs(j, c)
                            End If
                            If .sifData.ONs(j, c) = "?" Then
                                .sifData.ODs(j, c) = "------ UNSELECTED ------"
                            Else
                                .sifData.ODs(j, c) = ODs(j, c)
                            End If
                        End If
                        ' Raw option numbers and descriptions are appended with a trailing space.
                        ' An empty slot adds only the space.
                        .TileOptions = .TileOptions & TileONs(j, c) & " "
                        .TileOptionDescriptions = .TileOptionDescriptions & ODs(j, c) & " "
                        .sifData.OGs(j, c) = OGs(j, c)
                        .sifData.OLs(j, c) = OLs(j, c)
                    Next
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Creates a tile from element row r. Column 4 is the type ID, 1 the level, 2 the location and
    ''' 6 the ID passed on to the option importer. Rows with an empty type ID are skipped.
    ''' </summary>
    Sub ImportingElementType(ByVal r As Integer)
        Dim strTypeID As String = ""

        Dim TypeID As String = PanelElementData(4, r)
        If TypeID.Length > 0 Then

            IntcurrentTile = FindAvailableTileIndex()
            ' The value 100 from FindAvailableTileIndex is treated as no free index. The user is
            ' told and nothing is imported.
            If IntcurrentTile = 100 Then
                MsgBox("Run out of index.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
                Exit Sub
            End If

            Dim tilePD As String
            Dim tile As TSTPAD = cTile(IntcurrentTile)

            ' The height code is read from the end of the string, tested in this order.
            ' Example: "MTAGD113" gives "13".
            If TypeID.EndsWith("02") Then
                strTypeID = "02"
            ElseIf TypeID.EndsWith("04") Then
                strTypeID = "04"
            ElseIf TypeID.EndsWith("06") Then
                strTypeID = "06"
            ElseIf TypeID.EndsWith("08") Then
                strTypeID = "08"
            ElseIf TypeID.EndsWith("09") Then
                strTypeID = "09"
            ElseIf TypeID.EndsWith("11") Then
                strTypeID = "11"
            ElseIf TypeID.EndsWith("13") Then
                strTypeID = "13"
            ElseIf TypeID.EndsWith("15") Then
                strTypeID = "15"
            ElseIf TypeID.EndsWith("75") Then
                strTypeID = "75"
            End If

            ' A type ID with none of the listed height endings is skipped before any tile field is
            ' set.
            If strTypeID = "" Then Exit Sub

            ' Replace removes every occurrence of the height code, not only the ending. Example:
            ' "MTAGD113" with "13" gives "MTAGD1", which the Select below maps to the SquareSolo
            ' pattern.
            tilePD = Replace(TypeID, strTypeID, "")

            ' CInt raises an exception if the level column is not numeric. The tile height is
            ' taken from the two-digit code found above.
            tile.Level = CInt(PanelElementData(1, r))
            tile.PanelLocation = ConvertLocation_STR_PL(PanelElementData(2, r))
            tile.TileHeight = ConvertTileHeight_STR_TH(strTypeID)
            tile.Index = IntcurrentTile
            ' The remaining code sets the tile type and, for some codes, a style or pattern. A
            ' code not listed leaves Type unchanged, but the tile is still marked imported and
            ' placed.
            Select Case tilePD
                Case "MTMB" : tile.Type = TSTPAD.TileTypes.BaseBoard : tile.FinishStyle = TSTPAD.TileFinishStyles.M
                Case "MTVB" : tile.Type = TSTPAD.TileTypes.BaseBoard : tile.FinishStyle = TSTPAD.TileFinishStyles.V
                Case "MTHA" : tile.Type = TSTPAD.TileTypes.Acoustic
                Case "MTTA" : tile.Type = TSTPAD.TileTypes.Tackable
                Case "MTADD" : tile.Type = TSTPAD.TileTypes.Access_Door : tile.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.D
                Case "MTADS" : tile.Type = TSTPAD.TileTypes.Access_Door : tile.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.S
                Case "MTPC" : tile.Type = TSTPAD.TileTypes.Power : tile.PowerApplication = TSTPAD.TilePowerApplications.B
                Case "MTPCD" : tile.Type = TSTPAD.TileTypes.Power : tile.PowerApplication = TSTPAD.TilePowerApplications.D
                Case "MTGS" : tile.Type = TSTPAD.TileTypes.Glazed : tile.GlazingStyles = TSTPAD.TileGlazingStyles.S
                Case "MTGD" : tile.Type = TSTPAD.TileTypes.Glazed : tile.GlazingStyles = TSTPAD.TileGlazingStyles.D
                Case "MTGN" : tile.Type = TSTPAD.TileTypes.Open
                Case "MTAE" : tile.Type = TSTPAD.TileTypes.Accessory
                Case "MTHF" : tile.Type = TSTPAD.TileTypes.Perforated
                Case "MTARE" : tile.Type = TSTPAD.TileTypes.Architectural : tile.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.E
                Case "MTARP" : tile.Type = TSTPAD.TileTypes.Architectural : tile.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.P
                Case "MTVE" : tile.Type = TSTPAD.TileTypes.Wood
                Case "MTLE" : tile.Type = TSTPAD.TileTypes.Laminate
                Case "MTWE" : tile.Type = TSTPAD.TileTypes.Whiteboard
                Case "MTAGD1" : tile.Type = TSTPAD.TileTypes.Architectural_Glazed : tile.GlazingStyles = TSTPAD.TileGlazingStyles.D : tile.Patterns = TSTPAD.TilePatterns.SquareSolo
                Case "MTAGD2" : tile.Type = TSTPAD.TileTypes.Architectural_Glazed : tile.GlazingStyles = TSTPAD.TileGlazingStyles.D : tile.Patterns = TSTPAD.TilePatterns.SquareCollective
                Case "MTAGD3" : tile.Type = TSTPAD.TileTypes.Architectural_Glazed : tile.GlazingStyles = TSTPAD.TileGlazingStyles.D : tile.Patterns = TSTPAD.TilePatterns.SquarePortal
                Case "MTAGD4" : tile.Type = TSTPAD.TileTypes.Architectural_Glazed : tile.GlazingStyles = TSTPAD.TileGlazingStyles.D : tile.Patterns = TSTPAD.TilePatterns.Louvered
                Case "MTAGS1" : tile.Type = TSTPAD.TileTypes.Architectural_Glazed : tile.GlazingStyles = TSTPAD.TileGlazingStyles.S : tile.Patterns = TSTPAD.TilePatterns.SquareSolo
                Case "MTAGS2" : tile.Type = TSTPAD.TileTypes.Architectural_Glazed : tile.GlazingStyles = TSTPAD.TileGlazingStyles.S : tile.Patterns = TSTPAD.TilePatterns.SquareCollective
                Case "MTAGS3" : tile.Type = TSTPAD.TileTypes.Architectural_Glazed : tile.GlazingStyles = TSTPAD.TileGlazingStyles.S : tile.Patterns = TSTPAD.TilePatterns.SquarePortal
                Case "MTAGS4" : tile.Type = TSTPAD.TileTypes.Architectural_Glazed : tile.GlazingStyles = TSTPAD.TileGlazingStyles.S : tile.Patterns = TSTPAD.TilePatterns.Louvered
                Case "MTPE" : tile.Type = TSTPAD.TileTypes.Painted
            End Select
            tile.Imported = True : tile.Placed = True
            ' Options are looked up with this element row and the ID in column 6, and written to
            ' the tile index claimed above.
            ImportingTypeElementOptions(r, IntcurrentTile, PanelElementData(6, r))
        End If
    End Sub

End Module
