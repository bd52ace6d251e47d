' Shows status-bar hints for the top trim option, runs the panel-type toolbar and list sizing, and
' imports panel types either from a folder of .pty files or from an mdb database. Both import
' paths work the same way: ImportPanelType is set and frmImporting is shown modally, and once it
' closes, ImportPanelTypeIndex and ImportPanelTypeName say which types to import. For each chosen
' type, ClearAll empties the editor, the panel is rebuilt into cPanel and cTile, and
' SaveFiles(True) writes it before the next type starts. Wait and the wait cursor mark an import
' in progress, and both are reset when the import ends.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Set Top trim option label as MouseHover and MouseMove event."

    Private Sub picTopTrimOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTopTrimOption.MouseMove
        ' A TopTrimON_Counter above zero means at least one top trim option is switched on, so
        ' only then is the colour popup shown. Otherwise the status bar asks for a right click and
        ' the tooltip is blanked.
        If cPanel(0).TopTrimON_Counter > 0 Then
            ShowPanelColorOption(0, sender, lblTopTrim.Text, True)
            Status_Text_Icon(StatusBar, "Right click for changing options.", Nothing)
        Else
            Status_Text_Icon(StatusBar, "Option incomplete. Right click for Options.", Nothing)
            SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
        End If
    End Sub

    Private Sub lblTopTrim_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTopTrim.MouseMove
        ' This is the suffix of the status text. The Select below puts a description of the trim
        ' kind in front of it, so PanelTopTrim.W gives "Top Trim, Wood - click to change top trim
        ' option.". A trim value that matches none of the three cases leaves only the suffix.
        Dim strStatus As String = " - click to change top trim option."
        If cPanel(0).TopTrimON_Counter > 0 Then
            ShowPanelColorOption(0, sender, lblTopTrim.Text, True)
        End If

        Select Case cPanel(0).TopTrim
            Case cTLE_EuroPanel.PanelTopTrim.W
                strStatus = "Top Trim, Wood" & strStatus
            Case cTLE_EuroPanel.PanelTopTrim.N
                strStatus = "No Top Trim" & strStatus
            Case cTLE_EuroPanel.PanelTopTrim.P
                strStatus = "Top Trim" & strStatus
        End Select

        Status_Text_Icon(StatusBar, strStatus, Nothing)
    End Sub

#End Region

#Region "Set up ToolStrip button for function when click the mouse."

    Private Sub tlbPanelType_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tlbPanelType.ItemClicked
        Dim strDelete As String
        Dim StartIndex As Integer
        ' The action is chosen from the clicked item's Tag string, not from its caption, so each
        ' button's Tag must equal one of the Case labels below.
        Dim strButton As String = e.ClickedItem.Tag.ToString
        Dim i As Integer

        Select Case strButton
            Case "Save" 'save selected panel type
                SaveFiles(False)
            Case "Open" 'open selected panel type
                ' Open works on the current list selection, and a SelectedListIndex below zero
                ' means no type is selected.
                If SelectedListIndex < 0 Then
                    MsgBox("Please select one type to open.", vbInformation, "ProjectPanel for Fabrikam - Horizon")
                Else
                    OpenPanelTypeSelected()
                End If
            Case "Preview" 'Open print window
                ' Preview and Delete first recompute SelectedListIndex from MultiselectedIndex.
                ' Only a result above zero lets them use SelectedTypes.
                SelectedListIndex = MultiselectedIndex()
                If SelectedListIndex > 0 Then
                    SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
                Else
                    MsgBox("Please select panel type to print.", vbInformation, "ProjectPanel for Fabrikam - Horizon")
                End If

            Case "Delete" 'delete the selected panel types in lstTypesList
                strDelete = Nothing
                SelectedListIndex = MultiselectedIndex()
                If SelectedListIndex > 0 Then
                    ' Looks through SelectedTypes for the file name of the type now open in the
                    ' editor, which is strPanelTypeName plus ".pty". This lets the editor be
                    ' cleared afterwards if that type is among those deleted.
                    For StartIndex = 0 To lstTypesList.Items.Count - 1
                        If SelectedTypes(StartIndex) = strPanelTypeName & ".pty" Then strDelete = SelectedTypes(StartIndex)
                    Next
                End If

                ' The delete call runs whether or not the scan above ran. It is given the project,
                ' 3D symbol and SIF folders.
                cPB.DeletPanelTypeSelected(lstTypesList, strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)

                ' If the open type was deleted, the editor is cleared and typeChanged is reset, so
                ' no pending change is left pointing at a removed type.
                If strDelete = strPanelTypeName & ".pty" Then
                    ClearAll()
                    typeChanged = False
                End If
            Case "Refresh"

                lstTypesList.Refresh()
            Case "Select"
                ' Selects every item in the list, one index at a time.
                For i = 0 To lstTypesList.Items.Count - 1
                    lstTypesList.SetSelected(i, True)
                Next
        End Select
    End Sub

    Private Sub lstTypesList_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.MouseEnter
        ' On hover, the list grows to 142 by 342 only when it is at its collapsed height
        ' lstTypeHeight and its items need more room. pnlGroup_MouseEnter shrinks it again.
        If lstTypesList.Height = lstTypeHeight And lstTypesList.PreferredHeight > lstTypeHeight Then
            lstTypesList.Size = New Size(142, 342)
        End If

    End Sub

    Private Sub pnlGroup_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlGroup.MouseEnter
        ' Moving from the list onto the surrounding panel restores the collapsed height.
        If lstTypesList.Height > lstTypeHeight Then
            lstTypesList.Size = New Size(142, lstTypeHeight)
        End If
    End Sub

#End Region

#Region " Import panel part from an expanded project or of ptf files."

    Private Sub mnuImport_Project_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImport_Project.Click
        ' Static keeps the last chosen folder between calls, so only the first import starts
        ' browsing from the project path.
        Static strImportPath As String
        Dim objImportingPanelType As frmImporting
        Dim strFiles() As String
        Dim strFile As String
        Dim intTypeCount As Integer
        Dim i As Integer

        If strImportPath = "" Then
            strImportPath = BrowseForProjectFolder("IMporting Panel Type...", strTheProjectPath)
        Else
            strImportPath = BrowseForProjectFolder("IMporting Panel Type...", strImportPath)
        End If

        ' An empty path means the folder dialog was cancelled.
        If strImportPath = "" Then Exit Sub

        strFiles = System.IO.Directory.GetFiles(strImportPath)

        ' Starting at -1 keeps intTypeCount equal to the last index of PanelTypeName, and ReDim
        ' Preserve grows the array by one per match. For example, a folder holding A.pty, B.pty
        ' and notes.txt gives PanelTypeName = {"A","B"} and intTypeCount = 1. The ".pty" test
        ' compares case-sensitively.
        intTypeCount = -1

        For i = 0 To strFiles.Length - 1
            strFile = System.IO.Path.GetFileName(strFiles(i))
            If strFile.Substring(strFile.Length - 4, 4) = ".pty" Then
                intTypeCount += 1
                ReDim Preserve PanelTypeName(intTypeCount)
                PanelTypeName(intTypeCount) = strFile.Substring(0, strFile.Length - 4)
            End If
        Next

        If intTypeCount = -1 Then
            MsgBox("There are no panel type files in the selected folder." & vbCr & vbCr & _
                   "Please select a project folder.", vbExclamation, "Importing panel type")
            Exit Sub
        End If

        ' Tells frmImporting that the source is project .pty files. The dialog is modal, so the
        ' loop below runs only after the selection is made.
        ImportPanelType = ImportInfo.ProjectPty
        objImportingPanelType = New frmImporting
        objImportingPanelType.ShowDialog()

        Status_Text_Icon(StatusBar, "Importing panel type from " & strImportPath, My.Resources.Button_Green)
        Me.Cursor = Cursors.WaitCursor
        Wait = True

        ' Entries with empty names are skipped. Each type is cleared, then loaded, then pictured
        ' only when Load_PTY returns True, and then saved.
        For i = 0 To ImportPanelTypeIndex
            If Not ImportPanelTypeName(i) = "" Then
                ClearAll()
                If Load_PTY(strImportPath & "\" & ImportPanelTypeName(i) & ".pty") Then PicturePanelType()
                SaveFiles(True)
            End If
        Next

        ' Resets the shared selection state so the next import starts empty.
        ImportPanelTypeIndex = -1
        ImportPanelTypeName = Nothing
        PanelTypeName = Nothing

        Status_Text_Icon(StatusBar, "", Nothing)
        Me.Cursor = Cursors.Default
        Wait = False
    End Sub

    ''' <summary>
    ''' Turns an add-on part number and height string into a cPanel(0).AddOn_Add call and an
    ''' AddOn_Added index. Part numbers containing KPOW are symmetric (38, 61, else 76; indices 3 to
    ''' 5). KPOF is non-symmetric (indices 0 to 2). KPOBF allows 30 or 53 (indices 8 and 9), and
    ''' KPOBW allows 30 or 23 (indices 6 and 7).
    ''' </summary>
    Private Sub ImportingAddOnFrame(ByVal r As Integer, ByVal addonPN As String, ByVal H As String)
        If addonPN Is Nothing Then Exit Sub

        If addonPN.IndexOf("KPOW") >= 0 Then
            If H = "38" Then
                cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_38, cTLE_EuroPanel.PanelTypes.Symmetric, False)
                AddOn_Added(3)
            ElseIf H = "61" Then
                cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_61, cTLE_EuroPanel.PanelTypes.Symmetric, False)
                AddOn_Added(4)
            Else
                ' Any height other than "38" or "61", such as "76", adds the 76 add-on. The KPOBF
                ' and KPOBW branches add nothing for an unlisted height.
                cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_76, cTLE_EuroPanel.PanelTypes.Symmetric, False)
                AddOn_Added(5)
            End If
        ElseIf addonPN.IndexOf("KPOF") >= 0 Then
            If H = "38" Then
                cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_38, cTLE_EuroPanel.PanelTypes.Non_Symmetric, False)
                AddOn_Added(0)
            ElseIf H = "61" Then
                cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_61, cTLE_EuroPanel.PanelTypes.Non_Symmetric, False)
                AddOn_Added(1)
            Else
                cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_76, cTLE_EuroPanel.PanelTypes.Non_Symmetric, False)
                AddOn_Added(2)
            End If
        ElseIf addonPN.IndexOf("KPOBF") >= 0 Then
            If H = "30" Then
                cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_30, cTLE_EuroPanel.PanelTypes.Non_Symmetric, False)
                AddOn_Added(8)
            ElseIf H = "53" Then
                cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_53, cTLE_EuroPanel.PanelTypes.Non_Symmetric, False)
                AddOn_Added(9)
            End If
        ElseIf addonPN.IndexOf("KPOBW") >= 0 Then
            If H = "30" Then
                cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_30, cTLE_EuroPanel.PanelTypes.Symmetric, False)
                AddOn_Added(6)
            ElseIf H = "23" Then
                cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_23, cTLE_EuroPanel.PanelTypes.Symmetric, False)
                AddOn_Added(7)
            End If
        End If

        ' This runs for any part number, even when nothing was added above. Only the height "38"
        ' leaves boolNon_stackable_Add_On False.
        If H = "38" Then
            boolNon_stackable_Add_On = False
        Else
            boolNon_stackable_Add_On = True
        End If
    End Sub

    Private Sub mnuImport_Express_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImport_Express.Click
        ' The Finally block resets the status bar, cursor, Wait and ImportPanelTypeIndex on every
        ' exit, including the early Exit Sub paths. Errors are only shown in a message box.
        Try
            Dim opf As OpenFileDialog
            Dim intStart As Integer
            Dim intCounter As Integer
            Dim intTilts As Integer
            Dim intAddOn As Integer
            Dim intElements As Integer
            Dim r As Integer
            Dim objImporting As frmImporting
            Dim intAddOnH As Integer
            Dim d As Integer
            Dim t As TormeNex

            opf = New OpenFileDialog
            With opf
                .DefaultExt = "mdb"
                .Title = "Open mdb file for importing panel types"
                .FileName = ""
                .Filter = "mdb files (*. mdb) |*.mdb|All files (*.*)|*.*"
                .InitialDirectory = strTheMDBPath
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    If .FileName <> "" Then
                        ' A text comparison finds ".mdb" whatever its case. If it is not found,
                        ' importFileName is cleared.
                        intStart = InStrRev(.FileName, ".mdb", -1, CompareMethod.Text)
                        If intStart > 0 Then
                            ' Split at "\" below, as the dialog gives it on Windows.
                            importFileName = .FileName.Replace(IO.Path.DirectorySeparatorChar, "\"c)
                            ' intCounter is the 1-based position of the last "\", so Substring(0,
                            ' intCounter - 1) keeps the folder without its trailing separator. For
                            ' example, "C:\data\x.mdb" has its last "\" at 8, which gives
                            ' "C:\data".
                            intCounter = InStrRev(importFileName, "\")
                            strTheMDBPath = importFileName.Substring(0, intCounter - 1)

                            ' The shared DataModule is replaced with one opened on the chosen
                            ' file, and its panel types are read before the row check.
                            cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
                            dsPanelTypes = cXpressPanelTypeData.DataModule.GetPanelTypes()
                            If tableRows("panelTypes") > 0 Then
                                ImportPanelType = ImportInfo.Xpress
                                objImporting = New frmImporting
                                objImporting.ShowDialog()
                            Else
                                MsgBox("No panel type found in file - '" & importFileName & "'", MsgBoxStyle.Critical, "Importing panel types")
                                Exit Sub
                            End If
                            ' Nothing was picked, or the dialog was cancelled. Cancel is cleared
                            ' so it does not stop a later import.
                            If ImportPanelTypeIndex < 0 Or Cancel Then
                                Cancel = False
                                Exit Sub
                            End If

                            Status_Text_Icon(StatusBar, "Importing panel type...", My.Resources.Button_Green)
                            Me.Cursor = Cursors.WaitCursor
                            Wait = True
                            ' The row counts of the element and add-on tables set the bounds of
                            ' the inner loops below.
                            intTilts = tableRows("TypeElements")
                            intAddOnH = tableRows("AddOnPanels")

                            For r = 0 To ImportPanelTypeIndex

                                ' Index r of the chosen names is compared with column r of
                                ' PanelFrameData's first row. A type is built only when these
                                ' agree, so both must list types in the same order.
                                If ImportPanelTypeName(r) = PanelFrameData(0, r) Then
                                    ClearAll()
                                    ImportingPanelFrame(r)
                                    ' ImportingPanelFrame can set Cancel, which stops the whole
                                    ' import. Types saved in earlier passes stay saved.
                                    If Cancel Then
                                        Cancel = False
                                        Me.Cursor = Cursors.Default
                                        Wait = False
                                        Exit Sub
                                    End If
                                    ImportingPanelFrameOptions(r)
                                    ' A type of PT_None has no base frame. In that case panel 1 is
                                    ' handled as an add-on, using its part number and
                                    ' PanelFrameData(3, r) as the height. Otherwise the frame and
                                    ' top trim options are checked and the base frame display is
                                    ' refreshed.
                                    If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
                                        ImportingAddOnFrame(0, cPanel(1).PartNumber, PanelFrameData(3, r).Trim)
                                        If cPanel(1).FrameON_Counter = 0 Then
                                            IncompleteOptions(True, 1)
                                        End If
                                    Else
                                        If cPanel(0).FrameON_Counter = 0 Then
                                            IncompleteOptions(True, 0)
                                        End If
                                        ImportingToptrimOptions(r)
                                        If cPanel(0).TopTrimON_Counter = 0 Then
                                            IncompleteOptions(False, 0)
                                        End If

                                        SetBaseFrameInfo(cPanel(0).Type, False)
                                        UpdateFrameProperty(0)
                                        SetPanelOptionLabel()
                                    End If

                                    ' Every add-on row whose first column names this type is
                                    ' applied. After each one, the panel at index
                                    ' cPanel(0).StackOnCount has its frame options checked.
                                    If intAddOnH > 0 Then
                                        For intAddOn = 0 To intAddOnH - 1
                                            If ImportPanelTypeName(r) = PanelAddOnData(0, intAddOn) Then
                                                ImportingAddOnFrame(intAddOn, PanelAddOnData(1, intAddOn), PanelAddOnData(2, intAddOn))
                                                ImportingAddOnPanelOptions(r, intAddOn)
                                                If cPanel(cPanel(0).StackOnCount).FrameON_Counter = 0 Then
                                                    IncompleteOptions(True, cPanel(0).StackOnCount)
                                                End If
                                            End If
                                        Next
                                    End If

                                    ' Imports every element row whose first column names this
                                    ' type.
                                    For intElements = 0 To intTilts - 1
                                        If ImportPanelTypeName(r) = PanelElementData(0, intElements) Then
                                            ImportingElementType(intElements)
                                        End If
                                    Next

                                    ' Goes through tile slots 0 to 14. Imported tiles are marked
                                    ' incomplete when no option is on, then snapped into place,
                                    ' and glazed kinds also get an open back. The Imported flag is
                                    ' cleared on every slot so the next type starts fresh.
                                    For d = 0 To 14
                                        t = cTile(d)
                                        If t.Imported Then
                                            If t.TileON_Counter = 0 Then IncompleteOptions_Tile(d)
                                            SnapTileIntoPlace(d, t.PanelLocation)

                                            If t.Type = TormeNex.TileTypes.Glazed Or t.Type = TormeNex.TileTypes.Architectural_Glazed Then
                                                PlaceGlazeOpenBack(d)
                                            End If
                                        End If
                                        t.Imported = False
                                        t = Nothing
                                    Next

                                    ' Each type is saved inside the loop, so the description box
                                    ' and type combo end up showing the last type imported.
                                    SaveFiles(True)
                                    txtPanelTypeDescription.Text = cPanel(0).TypeDescription
                                    cboTypes.Text = strPanelTypeName
                                End If
                            Next

                            ' After the loop, the tab shown and the completion icons reflect only
                            ' the last type imported.
                            TabG_5.Checked = True

                            If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Segmented Then
                                tbSegmented.Focus()
                                tbSegmented.BringToFront()
                            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.SegmentedRail Then
                                Tab_Page5.Focus()
                                Tab_Page5.BringToFront()
                            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Semi_Segmented Then
                                tbSemi_Seg.BringToFront()
                            ElseIf cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard Then
                                tbstandard.BringToFront()
                            End If

                            If cPanel(0).TopTrimOptionComplete And cPanel(0).TopTrimON_Counter > 0 Then
                                picTopTrimOption.Image = My.Resources.Complete
                            Else
                                picTopTrimOption.Image = My.Resources.Incomplete
                            End If

                            ' Sets the four frame completion icons, indices 0 to 3. Each is
                            ' Complete only when its panel is complete and has an option switched
                            ' on.
                            For intCounter = 0 To 3
                                If cPanel(intCounter).Complete And cPanel(intCounter).FrameON_Counter > 0 Then
                                    outsidePic(intCounter).Image = My.Resources.Complete
                                Else
                                    outsidePic(intCounter).Image = My.Resources.Incomplete
                                End If
                            Next
                        Else
                            importFileName = Nothing
                        End If
                    End If
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, STITLE)
        Finally
            Status_Text_Icon(StatusBar, "", Nothing)
            Me.Cursor = Cursors.Default
            Wait = False
            ImportPanelTypeIndex = -1
        End Try

    End Sub

    ''' <summary>
    ''' Reads the file line by line, looking for a "TPN=" key whose value equals typeName, and
    ''' closes the reader before returning.
    ''' </summary>
    Private Function MatchImportType(ByVal filename As String, ByVal typeName As String) As Boolean
        Dim strFLine As String
        Dim strTName As String = Nothing
        Dim strTPN As String
        Dim intEQPoint As Integer
        Dim objMatch As System.IO.StreamReader

        objMatch = New System.IO.StreamReader(filename)

        Do While objMatch.Peek() <> -1
            strFLine = objMatch.ReadLine()
            intEQPoint = InStr(strFLine, "=")
            ' InStr is 1-based, so the key keeps its "=". For "TPN=ABC", intEQPoint is 4, the key
            ' is "TPN=" and the value is "ABC". A line without "=" gives an empty key, so no Case
            ' matches it.
            strTName = strFLine.Substring(0, intEQPoint)
            strTPN = strFLine.Substring(intEQPoint, strFLine.Length - intEQPoint)

            Select Case strTName
                Case "TPN="
                    If strTPN <> "" Then
                        If strTPN = typeName Then
                            objMatch.Close()
                            Return True
                        End If
                    End If
            End Select
        Loop

        ' When no line matches, the function ends without Return and gives False, the default
        ' value of a Boolean.
        objMatch.Close()

    End Function

#End Region

End Class
