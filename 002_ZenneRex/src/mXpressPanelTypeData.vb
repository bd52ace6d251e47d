' Copies imported panel type rows, held in global string arrays read from the dataset tables, into
' the global cPanel and cTile objects. ImportingPanelFrame fills cPanel(0), or cPanel(1) for
' stack-on codes, and sets the top trim. ImportingElementType takes a free cTile slot, types it
' through SetupElementFromImport and loads its options through ImportingTypeElementOptions. The
' option importers share one scheme: a first pass counts groups and options per group, a second
' hands matching rows to those slots in table order, and a last pass writes codes, descriptions
' and placeholder markers. Group counters and the joined option strings grow from whatever values
' the objects already hold, and nothing here resets them.
Option Strict Off
Option Explicit On
Module mXpressPanelTypeData
    ''' <summary>
    ''' Returns the column count of the named table, looking it up in the dataset that holds that
    ''' name. Matching is exact and case-sensitive, and "panelTypes" begins lower case. Any other
    ''' name falls through every branch, so the function returns 0, the Integer default.
    ''' </summary>
    Public Function tableColumns(ByVal tableName As String) As Integer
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
    End Function

    ''' <summary>
    ''' Same dispatch as tableColumns, but for row counts. The importers below use this as the bound
    ''' when scanning their data arrays, so indexes up to count - 1 must be valid in those arrays.
    ''' An unknown name returns 0, which makes those scans do nothing.
    ''' </summary>
    Public Function tableRows(ByVal tableName As String) As Integer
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
    End Function

    ''' <summary>
    ''' Builds the frame option grid of cPanel(0) or cPanel(1) for panel type pr from
    ''' PanelFrameOptions rows whose column 0 equals ImportPanelTypeName(pr). Column 4 is the option
    ''' index, column 7 marks a group start when it parses to 0, and column 6 gives PD. Columns 1,
    ''' 2, 3 and 5 give code, description, line thickness and order. Groups and options are numbered
    ''' from 1, and element 0 of each grid is never written.
    ''' </summary>
    Public Sub ImportingPanelFrameOptions(ByVal pr As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim m As Integer
        Dim n As Integer
        Dim P As Integer
        Dim P_PD As Integer
        Dim optStr As Integer
        Dim count As Integer
        Dim strPO(,) As String = Nothing
        Dim strPOD(,) As String = Nothing
        Dim strPOL(,) As String = Nothing
        Dim strPOG(,) As String = Nothing
        count = tableRows("PanelFrameOptions")
        ' n holds the highest option index counted so far, whichever panel the row went to.
        ' Starting at -1 lets an index of 0 pass the first test.
        n = -1
        For i = 0 To count - 1
            If ImportPanelTypeName(pr) = PanelFrameOptionData(0, i) Then
                ' The target panel is chosen per row. A column 8 containing KPOW, KPOF, KPOBW or
                ' KPOBF routes the row to cPanel(1), and any other non-empty text routes it to
                ' cPanel(0). An empty column 8 keeps the choice made for the previous matching
                ' row, which is 0 before any.
                If PanelFrameOptionData(8, i) <> "" Then
                    If InStr(PanelFrameOptionData(8, i), "KPOW") > 0 Then
                        P_PD = 1
                    ElseIf InStr(PanelFrameOptionData(8, i), "KPOF") > 0 Then
                        P_PD = 1
                    ElseIf InStr(PanelFrameOptionData(8, i), "KPOBW") > 0 Then
                        P_PD = 1
                    ElseIf InStr(PanelFrameOptionData(8, i), "KPOBF") > 0 Then
                        P_PD = 1
                    Else
                        P_PD = 0
                    End If
                End If
                With cPanel(P_PD)
                    ' P and PD are overwritten by every matching row, so after the loop they hold
                    ' the values of the last matching row. P stays 0 when no row matches.
                    P = ConvertStrToInt(PanelFrameOptionData(4, i))
                    .sifData.PD = PanelFrameOptionData(6, i)
                    ' Only rows whose index rises above the highest seen are counted. Example:
                    ' indexes 1, 2, 3 with column 7 values 0, 1, 0 and a counter starting at 0
                    ' give GTable_Counter 2, FrameON_Level(1) = 2 and FrameON_Level(2) = 1.
                    If P > n Then
                        j = ConvertStrToInt(PanelFrameOptionData(7, i))
                        If j = 0 Then
                            .GTable_Counter = .GTable_Counter + 1
                            ' Preserve keeps the level counts of earlier groups while adding a
                            ' zeroed slot for the new group.
                            ReDim Preserve .FrameON_Level(.GTable_Counter)
                        End If
                        .FrameON_Level(.GTable_Counter) = .FrameON_Level(.GTable_Counter) + 1
                        n = P
                    End If
                End With
            End If
        Next i

        ' Everything after the first pass works on the panel picked for the last matching row,
        ' using the P of that row.
        With cPanel(P_PD)
            ' Complete is set whenever the last index is positive. The placeholder pass below
            ' clears it if any slot is left without a code.
            If P > 0 Then
                .Complete = True
            End If
            .FrameON_Counter = P
            ' The second dimension is the last row's index P, so every option number used below
            ' must be at most P.
            ReDim strPO(.GTable_Counter, P) 'Panel Option Type from DB
            ReDim strPOD(.GTable_Counter, P) 'Panel Option Type Description from DB
            ReDim strPOL(.GTable_Counter, P) 'Panel Option Type line thickness
            ReDim strPOG(.GTable_Counter, P) 'Panel Option Type Order
            ' In the second pass, slots are filled group by group and option by option, each
            ' taking the next matching row after optStr. Rows are therefore handed out in table
            ' order whatever their column 4 value. With the example above, the first three
            ' matching rows fill (1,1), (1,2) and (2,1).
            For m = 1 To .GTable_Counter
                For j = 1 To .FrameON_Level(m)
                    For i = optStr To count - 1
                        If ImportPanelTypeName(pr) = PanelFrameOptionData(0, i) Then
                            'm is the corresponding m of the PO
                            strPO(m, j) = PanelFrameOptionData(1, i)
                            strPOD(m, j) = PanelFrameOptionData(2, i)
                            strPOL(m, j) = PanelFrameOptionData(3, i)
                            strPOG(m, j) = PanelFrameOptionData(5, i)
                            ' Advancing optStr past the row just used keeps the same row from
                            ' filling two slots.
                            optStr = i + 1

                            Exit For
                        End If
                    Next i
                Next j
            Next m
            ' ReDim without Preserve discards any option data the panel held before, so the
            ' sifData arrays reflect this import only.
            ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OriginalON(.GTable_Counter, .FrameON_Counter)

            For m = 1 To .GTable_Counter
                For j = 1 To .FrameON_Level(m)
                    ' The slot whose option number equals the last index P is treated as the final
                    ' option. If it has no code, it gets "??" and the incomplete note, while other
                    ' empty slots get "?" and the unselected note. Example: with P = 3, an empty
                    ' (1,3) shows "??" but an empty (1,2) shows "?".
                    If j = P Then
                        If strPO(m, j) = "" Then
                            .sifData.ONs(m, j) = "??"
                            .Complete = False
                        Else
                            .sifData.ONs(m, j) = strPO(m, j)
                        End If
                        If .sifData.ONs(m, j) = "??" Then
                            .sifData.ODs(m, j) = "INCOMPLETE OPTIONS"
                        Else
                            .sifData.ODs(m, j) = strPOD(m, j)
                        End If
                    Else
                        If strPO(m, j) = "" Then
                            .sifData.ONs(m, j) = "?"
                            .Complete = False
                        Else
                            .sifData.ONs(m, j) = strPO(m, j)
                        End If
                        If .sifData.ONs(m, j) = "?" Then
                            .sifData.ODs(m, j) = "------ UNSELECTED ------"
                        Else
                            .sifData.ODs(m, j) = strPOD(m, j)
                        End If
                    End If
                    ' OriginalON records the code shown at import, placeholders included, next to
                    ' ONs.
                    .sifData.OriginalON(m, j) = .sifData.ONs(m, j)
                    .sifData.OLs(m, j) = strPOL(m, j)
                    .sifData.OGs(m, j) = strPOG(m, j)
                    ' The joined strings use the raw database values, not the placeholders, so an
                    ' empty slot adds only a space. They are appended to whatever the panel
                    ' already holds.
                    .FrameOptions = .FrameOptions & strPO(m, j) & " "
                    .FrameOptionDescriptions = .FrameOptionDescriptions & strPOD(m, j) & " "
                Next j
            Next m
        End With
    End Sub

    ''' <summary>
    ''' Runs the same two-pass grid build as ImportingPanelFrameOptions for add-on panel ar of panel
    ''' type pr, writing into cPanel(cPanel(0).StackOnCount). Rows must match the panel type name in
    ''' column 0 and PanelAddOnData(3, ar) in column 8. Column 2 is the option index, column 9 the
    ''' group-start flag and column 7 PD. Columns 3, 4, 6 and 5 give code, description, line
    ''' thickness and order.
    ''' </summary>
    Public Sub ImportingAddOnPanelOptions(ByVal pr As Integer, ByVal ar As Integer)
        Dim m As Integer
        Dim n As Integer
        Dim o As Integer
        Dim P As Integer
        Dim optStr As Integer
        Dim count As Integer
        Dim strPO(,) As String = Nothing
        Dim strPOD(,) As String = Nothing
        Dim strPOL(,) As String = Nothing
        Dim strPOG(,) As String = Nothing
        Dim pAddOn As Integer
        Dim pOption As Integer
        count = tableRows("AddOnPanelOptions")
        ' pAddOn starts at -1 so that an option index of 0 can still be counted.
        pAddOn = -1
        ' The target panel is picked once from cPanel(0).StackOnCount, so that value must be a
        ' valid cPanel index before the call.
        With cPanel(cPanel(0).StackOnCount)
            For i As Integer = 0 To count - 1
                If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, i) Then
                    If PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, i) Then
                        P = ConvertStrToInt(PanelAddOnOPtionData(2, i))
                        .sifData.PD = PanelAddOnOPtionData(7, i)
                        ' pAddOn holds the highest counted index, and a row whose index does not
                        ' rise above it adds nothing to the group counts.
                        If P > pAddOn Then
                            pOption = ConvertStrToInt(PanelAddOnOPtionData(9, i))
                            If pOption = 0 Then
                                .GTable_Counter = .GTable_Counter + 1
                                ReDim Preserve .FrameON_Level(.GTable_Counter)
                            End If
                            .FrameON_Level(.GTable_Counter) = .FrameON_Level(.GTable_Counter) + 1
                            pAddOn = P
                        End If
                    End If
                End If
            Next i
            ' P is the index from the last row that passed both filters, or 0 if none did. It
            ' sizes the option dimension of every grid below.
            If P > 0 Then
                .Complete = True
            End If
            .FrameON_Counter = P
            ReDim strPO(.GTable_Counter, P) 'Panel Option Type from DB
            ReDim strPOD(.GTable_Counter, P) 'Panel Option Type Description from DB
            ReDim strPOL(.GTable_Counter, P) 'Panel Option Type line thickness
            ReDim strPOG(.GTable_Counter, P) 'Panel Option Type Order
            For m = 1 To .GTable_Counter
                For n = 1 To .FrameON_Level(m)
                    ' Each slot takes the next row after optStr that passes both filters, in table
                    ' order, so no row fills two slots.
                    For o = optStr To count - 1
                        If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, o) Then
                            If PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, o) Then
                                strPO(m, n) = PanelAddOnOPtionData(3, o)
                                strPOD(m, n) = PanelAddOnOPtionData(4, o)
                                strPOL(m, n) = PanelAddOnOPtionData(6, o)
                                strPOG(m, n) = PanelAddOnOPtionData(5, o)
                                optStr = o + 1
                                Exit For
                            End If
                        End If
                    Next o
                Next
            Next m
            ' Resizing without Preserve clears any earlier option data on the target panel.
            ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OriginalON(.GTable_Counter, .FrameON_Counter)
            For m = 1 To .GTable_Counter
                For n = 1 To .FrameON_Level(m)
                    ' As in the frame importer, only the slot numbered P gets the "??" marker, and
                    ' every other empty slot gets "?". Either case clears Complete.
                    If n = P Then
                        If strPO(m, n) = "" Then
                            .sifData.ONs(m, n) = "??"
                            .Complete = False
                        Else
                            .sifData.ONs(m, n) = strPO(m, n)
                        End If
                        If .sifData.ONs(m, n) = "??" Then
                            .sifData.ODs(m, n) = "INCOMPLETE OPTIONS"
                        Else
                            .sifData.ODs(m, n) = strPOD(m, n)
                        End If
                    Else
                        If strPO(m, n) = "" Then
                            .sifData.ONs(m, n) = "?"
                            .Complete = False
                        Else
                            .sifData.ONs(m, n) = strPO(m, n)
                        End If
                        If .sifData.ONs(m, n) = "?" Then
                            .sifData.ODs(m, n) = "------ UNSELECTED ------"
                        Else
                            .sifData.ODs(m, n) = strPOD(m, n)
                        End If
                    End If
                    .sifData.OriginalON(m, n) = .sifData.ONs(m, n)
                    .sifData.OGs(m, n) = strPOG(m, n)
                    .sifData.OLs(m, n) = strPOL(m, n)
                    ' Raw codes and descriptions are appended to the panel's existing strings, and
                    ' empty ones add only a space.
                    .FrameOptions = .FrameOptions & strPO(m, n) & " "
                    .FrameOptionDescriptions = .FrameOptionDescriptions & strPOD(m, n) & " "
                Next n
            Next m
        End With
    End Sub

    ''' <summary>
    ''' Builds the top trim option grid on cPanel(0) with the same two-pass scheme, from
    ''' ToptrimOptions rows whose column 0 equals ImportPanelTypeName(pr). Column 2 is the option
    ''' index, column 8 the group-start flag and column 7 PD. Columns 3, 4, 5 and 6 give code,
    ''' description, order and line thickness. Results go to the TopTrim fields and
    ''' TopTrimOptionComplete, and no OriginalON copy is kept.
    ''' </summary>
    Public Sub ImportingToptrimOptions(ByVal pr As Integer)
        Dim m As Integer
        Dim n As Integer
        Dim o As Integer
        Dim P As Integer
        Dim optStr As Integer
        Dim count As Integer
        Dim strPO(,) As String = Nothing
        Dim strPOD(,) As String = Nothing
        Dim strPOL(,) As String = Nothing
        Dim strPOG(,) As String = Nothing
        Dim pToptrimOptions As Integer
        Dim pOption As Integer
        count = tableRows("ToptrimOptions")
        pToptrimOptions = -1
        With cPanel(0)
            For i As Integer = 0 To count - 1

                If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, i) Then
                    P = ConvertStrToInt(PanelToptrimOptionData(2, i))
                    .TopTrimOption.PD = PanelToptrimOptionData(7, i)
                    ' pToptrimOptions tracks the highest index counted, so a repeated or lower
                    ' index leaves the group counts alone. Example: indexes 1 and 2 with flags 0
                    ' and 0 make two groups of one option each.
                    If P > pToptrimOptions Then
                        pOption = ConvertStrToInt(PanelToptrimOptionData(8, i))
                        If pOption = 0 Then
                            .TopTrim_Gtable_Counter = .TopTrim_Gtable_Counter + 1
                            ReDim Preserve .TopTrimON_Level(.TopTrim_Gtable_Counter)
                        End If
                        .TopTrimON_Level(.TopTrim_Gtable_Counter) = .TopTrimON_Level(.TopTrim_Gtable_Counter) + 1
                        pToptrimOptions = P
                    End If
                End If
            Next i
            ' TopTrimOptionComplete is set only when the last index is positive, and any empty
            ' slot clears it below.
            If P > 0 Then
                .TopTrimOptionComplete = True
            End If
            .TopTrimON_Counter = P
            ReDim strPO(.TopTrim_Gtable_Counter, P)
            ReDim strPOD(.TopTrim_Gtable_Counter, P)
            ReDim strPOL(.TopTrim_Gtable_Counter, P)
            ReDim strPOG(.TopTrim_Gtable_Counter, P)
            For m = 1 To .TopTrim_Gtable_Counter
                For n = 1 To .TopTrimON_Level(m)
                    ' Matching rows fill slots in table order, each row used once because optStr
                    ' moves past it.
                    For o = optStr To count - 1
                        If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, o) Then
                            strPO(m, n) = PanelToptrimOptionData(3, o)
                            strPOD(m, n) = PanelToptrimOptionData(4, o)
                            strPOG(m, n) = PanelToptrimOptionData(5, o)
                            strPOL(m, n) = PanelToptrimOptionData(6, o)
                            optStr = o + 1
                            Exit For
                        End If
                    Next o
                Next n
            Next m
            ' These ReDims drop any earlier top trim option data. The grids are sized by group
            ' count and the last index.
            ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            For m = 1 To .TopTrim_Gtable_Counter
                For n = 1 To .TopTrimON_Level(m)
                    ' The slot numbered P, the last row's index, gets "??" when empty, and other
                    ' empty slots get "?".
                    If n = P Then
                        If strPO(m, n) = "" Then
                            .TopTrimOption.ONs(m, n) = "??"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(m, n) = strPO(m, n)
                        End If
                        If .TopTrimOption.ONs(m, n) = "??" Then
                            .TopTrimOption.ODs(m, n) = "INCOMPLETE OPTIONS"
                        Else
                            .TopTrimOption.ODs(m, n) = strPOD(m, n)
                        End If
                    Else
                        If strPO(m, n) = "" Then
                            .TopTrimOption.ONs(m, n) = "?"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(m, n) = strPO(m, n)
                        End If
                        If .TopTrimOption.ONs(m, n) = "?" Then
                            .TopTrimOption.ODs(m, n) = "------ UNSELECTED ------"
                        Else
                            .TopTrimOption.ODs(m, n) = strPOD(m, n)
                        End If
                    End If
                    .TopTrimOption.OGs(m, n) = strPOG(m, n)
                    .TopTrimOption.OLs(m, n) = strPOL(m, n)
                    ' The joined strings take raw values and are appended to what cPanel(0)
                    ' already holds.
                    .TopTrimOptions = .TopTrimOptions & strPO(m, n) & " "
                    .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & strPOD(m, n) & " "
                Next n
            Next m
        End With
    End Sub

    ''' <summary>
    ''' Loads frame row r of PanelFrameData into cPanel(0): the type name into strPanelTypeName, the
    ''' description, the TFR code, and the height, type and frame style that code selects. It then
    ''' sets the top trim kind from the first Toptrim row for this type. Stack-on codes configure
    ''' cPanel(1) instead and blank out the type of cPanel(0).
    ''' </summary>
    Public Sub ImportingPanelFrame(ByVal r As Integer)
        Dim count As Integer
        strPanelTypeName = PanelFrameData(0, r).Trim
        ' A positive result from CheckSpecialChar means the name must be replaced. The user may
        ' accept the FindreplaceSpecialChar version or cancel.
        Dim spcString As Integer = CheckSpecialChar(strPanelTypeName)
        Dim answer As MsgBoxResult
        Dim fixName As String
        If spcString > 0 Then
            fixName = FindreplaceSpecialChar(strPanelTypeName)
            answer = MsgBox("A panel type name cannot contain space  or any of the following characters: " & vbCr & "\ / : * ? '< > |" & vbCr & "That will be replaced by underscore." & vbCr & vbCr & _
            "Do you want to replace " & strPanelTypeName & " by " & fixName, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, STITLE)
            If answer = MsgBoxResult.Cancel Then
                ' Cancel and an empty strPanelTypeName are how the caller learns the import was
                ' declined. No field on cPanel has been touched at this point.
                Cancel = True
                strPanelTypeName = ""
                Return
            Else
                strPanelTypeName = fixName
            End If
        End If
        ' Names are cut to their first 20 characters after any replacement, so a 25-character name
        ' keeps only characters 1 through 20.
        If strPanelTypeName.Length > 20 Then
            strPanelTypeName = strPanelTypeName.Substring(0, 20)
        End If
        'Importing PanelFrames
        With cPanel(0)
            .TypeDescription = PanelFrameData(1, r)
            ' TFR is compared as trimmed text, so each Case must match the stored code exactly. A
            ' code not listed leaves Type and panelFrameStyle as they were.
            .TFR = PanelFrameData(2, r).Trim
            ' Code 4 gives cPanel(0) height PH_0, while its real height goes to cPanel(1) in the
            ' Select below. Every other code converts column 3 for cPanel(0).
            If .TFR = "4" Then
                .pHeight = cTLE_EuroPanel.PanelHeights.PH_0
            Else
                .pHeight = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(3, r).Trim), 0)
            End If
            Select Case .TFR
                Case "2" '-->continute side
                    .Type = cTLE_EuroPanel.PanelTypes.Standard
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U
                Case "3" '-->stacking on top of continute side
                    .Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U
                ' Code 4 makes cPanel(1) a symmetric panel with its own height, a copied TFR and a
                ' part number. It then marks cPanel(0) as PT_None with an empty TFR.
                Case "4" '-->center symmetrical
                    cPanel(1).Type = cTLE_EuroPanel.PanelTypes.Symmetric
                    cPanel(1).pHeight = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(3, r).Trim), 0)
                    cPanel(1).TFR = .TFR
                    cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, PanelFrameData(3, r).Trim, "xx", 1)
                    .Type = cTLE_EuroPanel.PanelTypes.PT_None
                    .TFR = ""
                Case "5" '-->continute side but flush with top
                    .Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.H
                Case "7" '--> tile side but flush with top
                    .Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.E
                Case "8" '-->stacking on top of tile side but flush with top
                    .Type = cTLE_EuroPanel.PanelTypes.Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.E
                Case "9" '-->continute side but flush with bottom
                    .Type = cTLE_EuroPanel.PanelTypes.Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.U
                Case "10" '-->continute side but flush with top and bottom
                    .Type = cTLE_EuroPanel.PanelTypes.Standard
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.H
                Case "11" '-->stacking on top of continute side but flush with top and bottom
                    .Type = cTLE_EuroPanel.PanelTypes.Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.H
                Case "12" '--> tile side but flush with top and bottom
                    .Type = cTLE_EuroPanel.PanelTypes.Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.W
                Case "16" '--> tile side 
                    .Type = cTLE_EuroPanel.PanelTypes.Standard
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.E
                Case "17" '-->stacking on top of continute side
                    .Type = cTLE_EuroPanel.PanelTypes.Standard
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.W
                Case "18" '-->stacking on top of tile side
                    .Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.W
                ' Codes 19, 86 and 87 take the same stack-on path as code 4. Codes 19 and 86 give
                ' Non_Symmetric and 87 gives Symmetric, and none of them sets cPanel(1).pHeight,
                ' so it keeps its earlier value.
                Case "19" '--> stackon only 
                    cPanel(1).Type = cTLE_EuroPanel.PanelTypes.Non_Symmetric
                    cPanel(1).TFR = .TFR
                    cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, PanelFrameData(3, r).Trim, "xx", 1)
                    .Type = cTLE_EuroPanel.PanelTypes.PT_None
                    .TFR = ""
                Case "21"
                    .Type = cTLE_EuroPanel.PanelTypes.Standard
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X
                Case "22"
                    .Type = cTLE_EuroPanel.PanelTypes.Standard
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y
                Case "70"
                    .Type = cTLE_EuroPanel.PanelTypes.Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X
                Case "71"
                    .Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X
                Case "72"
                    .Type = cTLE_EuroPanel.PanelTypes.Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y
                Case "73"
                    .Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented
                    .panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y
                Case "86" '--> stackon only non symmetric
                    cPanel(1).Type = cTLE_EuroPanel.PanelTypes.Non_Symmetric
                    cPanel(1).TFR = .TFR
                    cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, PanelFrameData(3, r).Trim, "xx", 1)
                    .Type = cTLE_EuroPanel.PanelTypes.PT_None
                    .TFR = ""
                Case "87" '--> stackon only symmetric
                    cPanel(1).Type = cTLE_EuroPanel.PanelTypes.Symmetric
                    cPanel(1).TFR = .TFR
                    cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, PanelFrameData(3, r).Trim, "xx", 1)
                    .Type = cTLE_EuroPanel.PanelTypes.PT_None
                    .TFR = ""
            End Select

            'Importing Toptrim
            count = tableRows("Toptrim")
            ' Only the first Toptrim row whose column 0 equals ImportPanelTypeName(r) is used,
            ' where r is the frame row index passed in. Column 1, trimmed and upper-cased, picks
            ' the trim kind: KTR gives P, KTRD gives W and anything else gives N. With no matching
            ' row, TopTrim and strPanelToptrimDesc keep their earlier values.
            For j As Integer = 0 To count - 1
                If ImportPanelTypeName(r) = PanelToptrimData(0, j) Then 'if find desire paneltype
                    If UCase(PanelToptrimData(1, j).Trim) = "KTR" Then
                        .TopTrim = cTLE_EuroPanel.PanelTopTrim.P
                    ElseIf UCase(PanelToptrimData(1, j).Trim) = "KTRD" Then
                        .TopTrim = cTLE_EuroPanel.PanelTopTrim.W
                    Else
                        .TopTrim = cTLE_EuroPanel.PanelTopTrim.N
                    End If
                    strPanelToptrimDesc = PanelToptrimData(2, j)
                    Exit For
                End If
            Next j
        End With
    End Sub

    ''' <summary>
    ''' Builds the option grid of cTile(Index) from TypeElementOptions rows whose column 0 equals
    ''' PanelElementData(0, er) and whose column 1 equals typeID. Column 3 is the option index,
    ''' column 9 the group-start flag and column 8 PD. Columns 4, 5, 6 and 7 give code, description,
    ''' order and line thickness. Unlike the panel importers, empty slots never clear Complete, and
    ''' nothing is written to the tile when the last index is 0.
    ''' </summary>
    Public Sub ImportingTypeElementOptions(ByVal er As Integer, ByVal Index As Integer, ByVal typeID As String)
        Dim count As Integer
        count = tableRows("TypeElementOptions")
        Dim j As Integer
        Dim i As Integer
        Dim L As Integer
        Dim strPO(,) As String = Nothing
        Dim strPOD(,) As String = Nothing
        Dim strPOL(,) As String = Nothing
        Dim strPOG(,) As String = Nothing
        Dim count2 As Integer
        Dim pElement As Integer
        Dim str As Integer
        pElement = -1
        With cTile(Index)
            For j = 0 To count - 1
                ' count2 ends as the index of the last matching row and pElement as the highest
                ' counted one. Only a rising index adds to TileON_Level.
                If PanelElementData(0, er) = PanelTypeElementOptionData(0, j) Then
                    If typeID = PanelTypeElementOptionData(1, j) Then
                        count2 = ConvertStrToInt(PanelTypeElementOptionData(3, j))
                        cTile(Index).sifData.PD = PanelTypeElementOptionData(8, j)
                        If count2 > pElement Then
                            L = ConvertStrToInt(PanelTypeElementOptionData(9, j))
                            If L = 0 Then
                                .GTable_Counter = .GTable_Counter + 1
                                ReDim Preserve .TileON_Level(.GTable_Counter)
                            End If
                            .TileON_Level(.GTable_Counter) = .TileON_Level(.GTable_Counter) + 1
                            pElement = count2
                        End If
                    End If
                End If
            Next j
            ' The grids are sized before the count2 check, so they exist even when no row matched.
            ReDim strPO(.GTable_Counter, count2)
            ReDim strPOD(.GTable_Counter, count2)
            ReDim strPOL(.GTable_Counter, count2)
            ReDim strPOG(.GTable_Counter, count2)
            For i = 1 To .GTable_Counter
                For L = 1 To .TileON_Level(i)
                    ' Each slot takes the next row after str that matches both the element name
                    ' and typeID, in table order.
                    For j = str To count - 1
                        If PanelElementData(0, er) = PanelTypeElementOptionData(0, j) Then
                            If typeID = PanelTypeElementOptionData(1, j) Then
                                strPO(i, L) = PanelTypeElementOptionData(4, j)
                                strPOD(i, L) = PanelTypeElementOptionData(5, j)
                                strPOG(i, L) = PanelTypeElementOptionData(6, j)
                                strPOL(i, L) = PanelTypeElementOptionData(7, j)
                                str = j + 1

                                Exit For
                            End If
                        End If
                    Next j
                Next L
            Next i
            ' A last index of 0, which includes the no-match case, leaves TileON_Counter, Complete
            ' and the sifData arrays untouched.
            If count2 > 0 Then
                .TileON_Counter = count2
                .Complete = True
                ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)

                For i = 1 To .GTable_Counter
                    For L = 1 To .TileON_Level(i)
                        ' The slot numbered count2 gets "??" and the incomplete note when empty,
                        ' and any other empty slot gets "?" and the unselected note. Complete
                        ' stays true either way.
                        If L = count2 Then
                            If strPO(i, L) = "" Then
                                .sifData.ONs(i, L) = "??"
                            Else
                                .sifData.ONs(i, L) = strPO(i, L)
                            End If
                            If .sifData.ONs(i, L) = "??" Then
                                .sifData.ODs(i, L) = "INCOMPLETE OPTIONS"
                            Else
                                .sifData.ODs(i, L) = strPOD(i, L)
                            End If
                        Else
                            If strPO(i, L) = "" Then
                                .sifData.ONs(i, L) = "?"
                            Else
                                .sifData.ONs(i, L) = strPO(i, L)
                            End If
                            If .sifData.ONs(i, L) = "?" Then
                                .sifData.ODs(i, L) = "------ UNSELECTED ------"
                            Else
                                .sifData.ODs(i, L) = strPOD(i, L)
                            End If
                        End If
                        ' TileOptions and TileOptionDescriptions get the raw values appended, and
                        ' an empty slot adds only a space.
                        .TileOptions = .TileOptions & strPO(i, L) & " "
                        .TileOptionDescriptions = .TileOptionDescriptions & strPOD(i, L) & " "
                        .sifData.OGs(i, L) = strPOG(i, L)
                        .sifData.OLs(i, L) = strPOL(i, L)
                    Next L
                Next i
            End If
        End With
    End Sub

    ''' <summary>
    ''' Creates one tile from element row r. Column 4 is a type code whose last two characters are
    ''' the tile height code and whose rest is the element name. The tile gets its type, level,
    ''' location, height and options, and is marked imported and placed. An empty column 4 does
    ''' nothing.
    ''' </summary>
    Public Sub ImportingElementType(ByVal r As Integer)
        Dim typecode As String
        Dim strPanelTypeCode As String = ""
        typecode = PanelElementData(4, r)

        If typecode.Length > 0 Then
            ' A return value of 100 from FindAvailableTileIndex is treated as no free tile, so the
            ' user is told and no tile field is set.
            IntcurrentTile = FindAvailableTileIndex()
            If IntcurrentTile = 100 Then
                MsgBox("Run out of index.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
                Return
            End If

            With cTile(IntcurrentTile)
                ' Substring needs a code of at least two characters. Example: a six-character code
                ' splits into a four-character element name and the two-character height code.
                strPanelTypeCode = typecode.Substring(typecode.Length - 2, 2)
                If strPanelTypeCode = "" Then
                    Return
                End If
                Dim strElementTypeName As String = typecode.Substring(0, typecode.Length - 2)
                SetupElementFromImport(strElementTypeName, IntcurrentTile)
                ' Frame styles other than X and Y store the element level one higher than column 1
                ' gives. A level of 2 becomes 3 for a U-style frame but stays 2 for X or Y. This
                ' reads cPanel(0).panelFrameStyle, so it depends on the style ImportingPanelFrame
                ' has already set.
                If Not (cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X) And Not (cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y) Then
                    .Level = ConvertStrToShort(PanelElementData(1, r)) + 1
                Else
                    .Level = ConvertStrToShort(PanelElementData(1, r))
                End If
                .PanelLocation = ConvertLocation_STR_PL(PanelElementData(2, r))
                ' TileHeight comes from the two-character suffix, not from a table column.
                .TileHeight = ConvertTileHeight_STR_TH(strPanelTypeCode)
                .Index = IntcurrentTile
                .Imported = True
                .Placed = True
                ' Options are looked up with the same element row r and with column 6 as the type
                ' ID, after the tile's other fields are set.
                ImportingTypeElementOptions(r, IntcurrentTile, PanelElementData(6, r))
            End With

        End If
    End Sub

    ''' <summary>
    ''' Sets the type and related styles on cTile(r) from element name pn. A name not
    ''' listed leaves the tile unchanged. Each branch sets only the fields it names, so other fields
    ''' keep their earlier values.
    ''' </summary>
    Public Sub SetupElementFromImport(ByVal pn As String, ByVal r As Integer)
        Dim pt As String
        With cTile(r)
            pt = pn
            ' Comparison is exact and case-sensitive. Within a material, the suffixes C, FS and FC
            ' pick the corridor, floor-flush and floor-flush corridor variants of the same type.
            If pt = "MKES" Then
                .Type = TormeNex.TileTypes.Acoustic
            ElseIf pt = "MKESC" Then
                .Type = TormeNex.TileTypes.Acoustic_Corridor
            ElseIf pt = "MKESFS" Then
                .Type = TormeNex.TileTypes.Acoustic_FloorFlush
            ElseIf pt = "MKESFC" Then
                .Type = TormeNex.TileTypes.Acoustic_FloorFlush_Corridor
            ElseIf pt = "MKEN" Then
                .Type = TormeNex.TileTypes.Fabric
            ElseIf pt = "MKENC" Then
                .Type = TormeNex.TileTypes.Fabric_Corridor
            ElseIf pt = "MKENFS" Then
                .Type = TormeNex.TileTypes.Fabric_FloorFlush
            ElseIf pt = "MKENFC" Then
                .Type = TormeNex.TileTypes.Fabric_FloorFlush_Corridor
            ElseIf pt = "MKEWD" Then
                .Type = TormeNex.TileTypes.Wood
            ElseIf pt = "MKEWDC" Then
                .Type = TormeNex.TileTypes.Wood_Corridor

            ElseIf pt = "MKEBF" Then
                .Type = TormeNex.TileTypes.BaseBoard
                .FinishStyle = TormeNex.TileFinishStyles.F
            ElseIf pt = "MKEBM" Then
                .Type = TormeNex.TileTypes.BaseBoard
                .FinishStyle = TormeNex.TileFinishStyles.M
            ElseIf pt = "MKEBW" Then
                .Type = TormeNex.TileTypes.BaseBoard
                .FinishStyle = TormeNex.TileFinishStyles.W
            ElseIf pt = "MKEBFC" Then
                .Type = TormeNex.TileTypes.BaseBoard_Corridor
                .FinishStyle = TormeNex.TileFinishStyles.F
            ElseIf pt = "MKEBMC" Then
                .Type = TormeNex.TileTypes.BaseBoard_Corridor
                .FinishStyle = TormeNex.TileFinishStyles.M
            ElseIf pt = "MKEBWC" Then
                .Type = TormeNex.TileTypes.BaseBoard_Corridor
                .FinishStyle = TormeNex.TileFinishStyles.W

            ElseIf pt = "MKEC1" Then
                .Type = TormeNex.TileTypes.Acoustic_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Power
            ElseIf pt = "MKEC2" Then
                .Type = TormeNex.TileTypes.Acoustic_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Power_Comm
            ElseIf pt = "MKEC3" Then
                .Type = TormeNex.TileTypes.Acoustic_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Comm
            ElseIf pt = "MKEE1" Then
                .Type = TormeNex.TileTypes.Fabric_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Power
            ElseIf pt = "MKEE2" Then
                .Type = TormeNex.TileTypes.Fabric_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Power_Comm
            ElseIf pt = "MKEE3" Then
                .Type = TormeNex.TileTypes.Fabric_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Comm

            ElseIf pt = "MKEED1" Then
                .Type = TormeNex.TileTypes.Wood_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Power
            ElseIf pt = "MKEED2" Then
                .Type = TormeNex.TileTypes.Wood_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Power_Comm
            ElseIf pt = "MKEED3" Then
                .Type = TormeNex.TileTypes.Wood_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Comm

            ElseIf pt = "MVKEC1" Then
                .Type = TormeNex.TileTypes.International_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Power
            ElseIf pt = "MVKEC2" Then
                .Type = TormeNex.TileTypes.International_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Power_Comm
            ElseIf pt = "MVKEC3" Then
                .Type = TormeNex.TileTypes.International_PowerComm
                .PowerConfiguration = TormeNex.PowerConfigurations.Comm

            ElseIf pt = "MKEL" Then
                ' Accessory and whiteboard codes set only Type.
                .Type = TormeNex.TileTypes.Accessory
            ElseIf pt = "MKEW" Then
                .Type = TormeNex.TileTypes.Whiteboard
            ElseIf pt = "MKETS5" Then
                ' Glazed codes place the frame style letter, S or W, before a final 5 or 6, which
                ' maps to Clear or Frost glazing. Corridor variants with CW set no frame style, so
                ' TileFrameStyle keeps its earlier value.
                .Type = TormeNex.TileTypes.Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.S
                .GlazingFinish = TormeNex.GlazingFinishStyles.Clear
            ElseIf pt = "MKETS6" Then
                .Type = TormeNex.TileTypes.Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.S
                .GlazingFinish = TormeNex.GlazingFinishStyles.Frost

            ElseIf pt = "MKETW5" Then
                .Type = TormeNex.TileTypes.Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.W
                .GlazingFinish = TormeNex.GlazingFinishStyles.Clear
            ElseIf pt = "MKETW6" Then
                .Type = TormeNex.TileTypes.Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.W
                .GlazingFinish = TormeNex.GlazingFinishStyles.Frost

            ElseIf pt = "MKETCW5" Then
                .Type = TormeNex.TileTypes.Glazed_Corridor
                .GlazingFinish = TormeNex.GlazingFinishStyles.Clear
            ElseIf pt = "MKETCW6" Then
                .Type = TormeNex.TileTypes.Glazed_Corridor
                .GlazingFinish = TormeNex.GlazingFinishStyles.Frost

            ElseIf pt = "MKETDS5" Then
                .Type = TormeNex.TileTypes.Double_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.S
                .GlazingFinish = TormeNex.GlazingFinishStyles.Clear
            ElseIf pt = "MKETDS6" Then
                .Type = TormeNex.TileTypes.Double_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.S
                .GlazingFinish = TormeNex.GlazingFinishStyles.Frost

            ElseIf pt = "MKETDW5" Then
                .Type = TormeNex.TileTypes.Double_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.W
                .GlazingFinish = TormeNex.GlazingFinishStyles.Clear
            ElseIf pt = "MKETDW6" Then
                .Type = TormeNex.TileTypes.Double_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.W
                .GlazingFinish = TormeNex.GlazingFinishStyles.Frost

            ElseIf pt = "MKETDCW6" Then
                .Type = TormeNex.TileTypes.Double_Glazed_Corridor
                .GlazingFinish = TormeNex.GlazingFinishStyles.Frost
            ElseIf pt = "MKETDCW5" Then
                .Type = TormeNex.TileTypes.Double_Glazed_Corridor
                .GlazingFinish = TormeNex.GlazingFinishStyles.Clear

            ElseIf pt = "MKEGS304" Then
                .Type = TormeNex.TileTypes.Architectural_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.S
                .Patterns = TormeNex.TilePatterns.Louvered
            ElseIf pt = "MKEGS201" Then
                .Type = TormeNex.TileTypes.Architectural_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.S
                .Patterns = TormeNex.TilePatterns.SquareSolo
            ElseIf pt = "MKEGS401" Then
                .Type = TormeNex.TileTypes.Architectural_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.S
                .Patterns = TormeNex.TilePatterns.DotSolo
            ElseIf pt = "MKEGW304" Then
                .Type = TormeNex.TileTypes.Architectural_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.W
                .Patterns = TormeNex.TilePatterns.Louvered
            ElseIf pt = "MKEGW201" Then
                .Type = TormeNex.TileTypes.Architectural_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.W
                .Patterns = TormeNex.TilePatterns.SquareSolo
            ElseIf pt = "MKEGW401" Then
                .Type = TormeNex.TileTypes.Architectural_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.W
                .Patterns = TormeNex.TilePatterns.DotSolo

            ElseIf pt = "MKEGCW304" Then
                .Type = TormeNex.TileTypes.Architectural_Glazed_Corridor
                .Patterns = TormeNex.TilePatterns.Louvered
            ElseIf pt = "MKEGCW201" Then
                .Type = TormeNex.TileTypes.Architectural_Glazed_Corridor
                .Patterns = TormeNex.TilePatterns.SquareSolo
            ElseIf pt = "MKEGCW401" Then
                .Type = TormeNex.TileTypes.Architectural_Glazed_Corridor
                .Patterns = TormeNex.TilePatterns.DotSolo

            ElseIf pt = "MKEGDS304" Then
                .Type = TormeNex.TileTypes.Double_Architectural_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.S
                .Patterns = TormeNex.TilePatterns.Louvered
            ElseIf pt = "MKEGDS201" Then
                .Type = TormeNex.TileTypes.Double_Architectural_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.S
                .Patterns = TormeNex.TilePatterns.SquareSolo
            ElseIf pt = "MKEGDS401" Then
                .Type = TormeNex.TileTypes.Double_Architectural_Glazed
                .TileFrameStyle = TormeNex.TileFrameStyles.S
                .Patterns = TormeNex.TilePatterns.DotSolo

            ElseIf pt = "MKEGDCW304" Then
                .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                .Patterns = TormeNex.TilePatterns.Louvered
            ElseIf pt = "MKEGDCW201" Then
                .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                .Patterns = TormeNex.TilePatterns.SquareSolo
            ElseIf pt = "MKEGDCW401" Then
                .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                .Patterns = TormeNex.TilePatterns.DotSolo

            ElseIf pt = "MKER305" Then
                .Type = TormeNex.TileTypes.Architectural
                .Patterns = TormeNex.TilePatterns.LouverSolo
            ElseIf pt = "MKER201" Then
                .Type = TormeNex.TileTypes.Architectural
                .Patterns = TormeNex.TilePatterns.SquareSolo
            ElseIf pt = "MKER401" Then
                .Type = TormeNex.TileTypes.Architectural
                .Patterns = TormeNex.TilePatterns.DotSolo
            ElseIf pt = "MKER402" Then
                .Type = TormeNex.TileTypes.Architectural
                .Patterns = TormeNex.TilePatterns.LargeDot

            ElseIf pt = "MKERC305" Then
                .Type = TormeNex.TileTypes.Architectural_Corridor
                .Patterns = TormeNex.TilePatterns.LouverSolo
            ElseIf pt = "MKERC201" Then
                .Type = TormeNex.TileTypes.Architectural_Corridor
                .Patterns = TormeNex.TilePatterns.SquareSolo
            ElseIf pt = "MKERC401" Then
                .Type = TormeNex.TileTypes.Architectural_Corridor
                .Patterns = TormeNex.TilePatterns.DotSolo
            ElseIf pt = "MKERC402" Then
                .Type = TormeNex.TileTypes.Architectural_Corridor
                .Patterns = TormeNex.TilePatterns.LargeDot

            ElseIf pt = "MKERFS305" Then
                .Type = TormeNex.TileTypes.Architectural_FloorFlush
                .Patterns = TormeNex.TilePatterns.LouverSolo
            ElseIf pt = "MKERFS201" Then
                .Type = TormeNex.TileTypes.Architectural_FloorFlush
                .Patterns = TormeNex.TilePatterns.SquareSolo
            ElseIf pt = "MKERFS401" Then
                .Type = TormeNex.TileTypes.Architectural_FloorFlush
                .Patterns = TormeNex.TilePatterns.DotSolo
            ElseIf pt = "MKERFS402" Then
                .Type = TormeNex.TileTypes.Architectural_FloorFlush
                .Patterns = TormeNex.TilePatterns.LargeDot

            ElseIf pt = "MKERFC305" Then
                .Type = TormeNex.TileTypes.Architectural_FloorFlush_Corridor
                .Patterns = TormeNex.TilePatterns.LouverSolo
            ElseIf pt = "MKERFC201" Then
                .Type = TormeNex.TileTypes.Architectural_FloorFlush_Corridor
                .Patterns = TormeNex.TilePatterns.SquareSolo
            ElseIf pt = "MKERFC401" Then
                .Type = TormeNex.TileTypes.Architectural_FloorFlush_Corridor
                .Patterns = TormeNex.TilePatterns.DotSolo
            ElseIf pt = "MKERFC402" Then
                .Type = TormeNex.TileTypes.Architectural_FloorFlush_Corridor
                .Patterns = TormeNex.TilePatterns.LargeDot

            ElseIf pt = "MKEM" Then
                ' Metal codes set only the type, so every other tile field keeps its earlier
                ' value.
                .Type = TormeNex.TileTypes.Metal
            ElseIf pt = "MKEMC" Then
                .Type = TormeNex.TileTypes.Metal_Corridor
            End If
        End With
    End Sub
End Module
