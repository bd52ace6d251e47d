' Saves the current panel type to disk and keeps the form's type list in step with what was
' written. SaveAs gets a new name from a file dialog and hands off to SaveFiles. SaveFiles checks
' the name and project path, then writes the PTY file and the SIF files, and only after both
' succeed writes the MSB, TYP and bitmap files. Save_SIF picks either one special-width file or
' one file per allowed standard width, and Save_SIF_Parts writes each one. The SIF writer shares
' cPriceLine and the ListPriceTotal field, and it resets ListPriceTotal to 0 after each file so
' totals never carry across files.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    '----------------------------------------------------------------------------------
    '<> Purpose:  Determine where to save from, then save to file.
    '<> Inputs:   None.
    '<> Outputs:
    '----------------------------------------------------------------------------------
    Private Function SaveAs() As Boolean
        '----------------------------------------------------------
        'Save a PTY file under a new name, and adjust some var.
        '----------------------------------------------------------
        If Outsidepanel(0).Visible = True Or Outsidepanel(1).Visible = True Then

            ' When neither panel 0 nor panel 1 is visible, or the dialog is cancelled, no Return
            ' runs and the function gives the Boolean default, False.
            Dim SaveFileDialog1 As New SaveFileDialog
            ' Keeps the name from before the dialog so it can be compared with the chosen one
            ' after the dialog closes.
            Dim strTempPanelTypeName As String = strPanelTypeName
            Dim dot_pos As Integer
            With SaveFileDialog1
                .Title = "Save As"
                .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                .DefaultExt = "pty"
                .InitialDirectory = strTheProjectPath
                ' The dialog opens on the project folder with the current type name filled in, so
                ' accepting it unchanged saves under the same name.
                .FileName = strPanelTypeName & ".pty"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' InStrRev gives the 1-based position of the last path separator, so Substring
                    ' starts just after it. For "C:\p\A12.pty" this is 5, which gives "A12.pty".
                    dot_pos = InStrRev(.FileName, IO.Path.DirectorySeparatorChar)
                    strPanelTypeName = .FileName.Substring(dot_pos)
                    ' Drops the last four characters, which are meant to be the ".pty" extension:
                    ' "A12.pty" becomes "A12". The tail is cut without checking what it actually
                    ' contains.
                    strPanelTypeName = strPanelTypeName.Substring(0, strPanelTypeName.Length - 4)
                    ' Puts the new name in the combo box so the form shows the name that was just
                    ' chosen.
                    cboTypes.Text = strPanelTypeName

                    ' The same name was picked again, so this save replaces the existing file
                    ' rather than creating a new type.
                    If strPanelTypeName = strTempPanelTypeName Then
                        ReplaceExistingFile = True
                    End If
                    '------------------------------------------------------------------------------
                    'Save all the files under the new name.
                    '------------------------------------------------------------------------------
                    If SaveFiles(False) Then
                        ' Passes on the result of SaveFiles, which does its own checks on the name
                        ' and project path before writing anything.
                        Return True
                    Else
                        Return False
                    End If
                End If
            End With
        End If
    End Function
    ''' <summary>
    ''' Returns the summed list price as formatted text. It adds the PL values of visible outside
    ''' panels 0 to 3, then of tiles 0 to 14. A tile counts here if it is placed or merely visible,
    ''' and glazed back tiles are included, so this set of parts is wider than the one behind the TL
    ''' line written by Save_SIF_Parts.
    ''' </summary>
    Private Function TotalListPrice() As String
        Dim i As Integer
        Dim dblTotal As Double
        Dim listp As Double

        For i = 0 To 3
            If Outsidepanel(i).Visible = True Then
                If cPanel(i).sifData.PL <> "" Then
                    ' PL is a string. With Option Strict Off it is converted to Double when
                    ' assigned, so it must hold numeric text. The empty case is set to 0 instead,
                    ' because converting an empty string to Double raises an error.
                    listp = (cPanel(i).sifData.PL)
                Else
                    listp = 0
                End If
                dblTotal = dblTotal + listp
            End If
        Next
        '----------------------------------------------------------------------------------
        'As additional pages are coded, add the complexity to the program.
        '----------------------------------------------------------------------------------
        For i = 0 To 14
            ' Placed or Visible: either flag alone is enough for the tile to add its price.
            If cTile(i).Placed = True Or cTile(i).Visible = True Then

                If cTile(i).sifData.PL <> "" Then
                    listp = (cTile(i).sifData.PL)
                Else
                    listp = 0
                End If

                dblTotal = dblTotal + listp
            End If
        Next
        ' Uses two decimals with thousands grouping: a total of 1234.5 gives "1,234.50", and 0
        ' gives "0.00".
        Return Format(dblTotal, "#,##0.00")
    End Function
    '----------------------------------------------------------------------------------
    '<NONE>  Purpose:  Call save files for single file types.
    '<AND>   Inputs:   Imported flag
    '<OTHER> Outputs:
    '----------------------------------------------------------------------------------
    Private Function SaveFiles(Optional ByVal Imported As Boolean = False) As Boolean
        ' Stays True unless the name fails the length or space check further down.
        Dim Passed As Boolean = True

        '----------------------------------------------------------------------------------
        'Nothing to save, only a blank panel type.
        '----------------------------------------------------------------------------------
        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None And cPanel(1).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
            ' The only nothing-to-save case is when panel 0 and panel 1 are both PT_None; the type
            ' of panels 2 and 3 is not checked.
            Status_Text_Icon(StatusBar, "There is currently no type to save.", Nothing)
            Return False
        End If

        If strPanelTypeName = "" Then
            MsgBox("Panel Type name cannot be empty.", 64, "  Invalid Panel Type Name")
            ' When the name is empty and the total height label holds a number, that number is
            ' placed in the combo box as a suggested name before returning False.
            If IsNumeric(lblTotalHeight.Text) = True Then
                cboTypes.Text = lblTotalHeight.Text
            End If
            Return False
        End If

        ' Imported saves skip the length, space and project-path checks. The checks above, for no
        ' type and an empty name, still apply to them.
        If Imported = False Then
            '----------------------------------------------------------------------------------
            'Allowed for imported files.
            '----------------------------------------------------------------------------------
            If strPanelTypeName.Length > 20 Then
                ' For example, "PANEL 12" fails on the space, and a name of 21 characters fails on
                ' length even if it has no space.
                Passed = False
            ElseIf InStr(strPanelTypeName, " ") > 0 Then
                Passed = False
            End If

            If Passed = False Then
                MsgBox("Panel Type name must have no space and no longer than 20 characters", 64, "  Invalid Panel Type Name")
                cboTypes.Focus()
                Return False
            End If

            ' Every output path below is built from strTheProjectPath, so a non-imported save
            ' stops here if that path is empty.
            If strTheProjectPath = "" Then
                MsgBox("There is currently no project path set." & Chr(13) & "Save files are saved to the project directory, so can not continue.", 48, "  No Project Path Specified - Can Not Save")
                Return False
            End If
        End If

        ' All the early returns happen before this point, so the wait cursor and the Wait flag are
        ' only set on the path that reaches the reset at the end of the function.
        Me.Cursor = Cursors.WaitCursor
        Wait = True

        ' The PTY file must save first, then the SIF files. The MSB, TYP and bitmap files are
        ' written only if both succeed.
        If Save_PTY(strTheProjectPath & "\" & strPanelTypeName & ".pty", False) = True AndAlso Save_SIF(strTheSIFFiles_Dir) = True Then

            ' The MSB file goes to the 3D symbol folder, not the SIF folder. Its result is not
            ' checked and does not change what SaveFiles returns.
            Save_MSB(strThe3DSym_Dir & "\" & strPanelTypeName & ".msb")

            If boolFlattened = False Then
                ' The TYP file is written only when boolFlattened is False.
                Save_TYP(strTheSIFFiles_Dir)
            End If

            ' Only the folder and the type name with no extension are passed here; SavePanelBMP
            ' builds the final file name.
            SavePanelBMP(strTheSIFFiles_Dir & "\" & strPanelTypeName)

            '----------------------------------------------------------------------------------
            'Add to list box and then add check mark icon.
            '----------------------------------------------------------------------------------
            Dim strPTN As String = strPanelTypeName & ".pty"
            With lstTypesList
                ' FindString does a case-insensitive prefix match and returns -1 when no item
                ' matches, so the new name is added only once.
                If .FindString(strPTN) < 0 Then
                    .Items.Add(strPTN)
                End If

                Dim i As Integer
                ' Deselects the item that is currently selected, so that only the saved type ends
                ' up selected.
                For i = 0 To (lstTypesList.Items.Count - 1)
                    If .SelectedIndex = i Then
                        .SetSelected(i, False)
                    End If
                Next

                ' Selects the entry for the type that was just saved, whether it was already in
                ' the list or was just added.
                .SelectedIndex = .FindString(strPTN)
            End With

            '----------------------------------------------------------------------------------
            'Passed
            '----------------------------------------------------------------------------------
            newType = False
            ' These success steps run only when both the PTY and the SIF saves returned True.
            Status_Text_Icon(StatusBar, "File Saved", Nothing)
            If typeChanged = True Then
                typeChanged = False
            End If
            ' Setting the function name sets the return value without leaving the function, so the
            ' cleanup lines at the end still run.
            SaveFiles = True
            ' Clears the flag that SaveAs sets for a same-name save, so it does not carry over to
            ' the next save.
            ReplaceExistingFile = False

        Else
            '----------------------------------------------------------------------------------
            'Failed
            '----------------------------------------------------------------------------------
            Status_Text_Icon(StatusBar, "File not saved.", Nothing)
            ' Also uses a function-name assignment, so the cursor and Wait are reset on failure as
            ' well.
            SaveFiles = False
        End If

        ' Clears the form's default button whether the save succeeded or failed.
        AcceptButton = Nothing
        Me.Cursor = Cursors.Default
        Wait = False
    End Function
    '----------------------------------------------------------------------------------
    '<NONE>  Purpose:  This sub saves to file.
    '<AND>   inputs:   File path
    '<OTHER> Outputs:  Saved file
    '----------------------------------------------------------------------------------
    Private Function Save_SIF_Parts(ByVal fileNumber As Integer, ByVal FileToSave As String, ByVal theWidth As Double,
                                    ByVal mc As String) As Boolean
        ' Writes one SIF file at FileToSave for a single width as key=value lines. It writes a
        ' header line, then a block for each part, then a TL total line. Each part block goes PN,
        ' PD, PL, GC, T4, T5, MC, QT, WT, VO, PZ, IM and CG, followed by ON, OD, OG and OL lines
        ' for each option that is not blank. The file is left open; the caller closes fileNumber.
        Dim j As Integer
        Dim p As Integer
        Dim Options As String = ""
        Dim ON_Count As Integer
        Dim StringTag4 As String = ""

        Try
            If bool_TAG4 = True Then
                ' T4 is filled only when bool_TAG4 is set: it is the width code followed by the
                ' type name. Otherwise every part writes an empty T4.
                StringTag4 = ConvertWidth_Code(theWidth) & strPanelTypeName
            End If

            If FileToSave = "" Then
                MsgBox("No file path specified to save to.", 48, "  No Save Path Specified")
                Return False
            End If

            ' Dir$ returns an empty string when the file does not exist, so the old file is
            ' deleted only when it is present.
            If Dir$(FileToSave) <> "" Then
                '----------------------------------------------------------------------------------
                '  Kill the old file so that no duplicate date is saved to file.
                '----------------------------------------------------------------------------------
                Kill(FileToSave)
            End If
            '----------------------------------------------------------------------------------
            '  Open file to save to.
            '----------------------------------------------------------------------------------
            FileClose(fileNumber)
            ' The handle is closed before it is reopened, so the number is free even if an earlier
            ' write left it open. Output mode starts the file empty.
            FileOpen(fileNumber, FileToSave, OpenMode.Output)
            PrintLine(fileNumber, "ST=" & STITLE & " - " & strTheProjectName)

            ' Only the four panels whose inside picture is visible are written; the outside
            ' picture does not matter here.
            For p = 0 To 3

                With cPanel(p)
                    If Insidepanel(p).Visible = True Then
                        '------------------------------------------------------------------------------
                        'If the Insidepanel has a visible state of True then the panel has been
                        'selected to be made. Save its parts to the Sif file.
                        '------------------------------------------------------------------------------
                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, ConvertWidth_Code(theWidth)))
                        ' For each part, the options are passed in first, then the line is priced,
                        ' then getPL is read. The result is stored on the panel before cPriceLine
                        ' is reused for the next part.
                        Options = .FrameOptions
                        ON_Count = .FrameON_Counter
                        cPriceLine.OptionsPassIntoPriceLineInfo(Options, ON_Count)
                        cPriceLine.PriceLineInfo(FindPartNumber_Full(.PartNumber, ConvertWidth_Code(theWidth)), CatalogCode, Options, False)
                        .panelPriceLine = cPriceLine.getPL()
                        If .panelPriceLine.PL <> "" Then
                            ' ListPriceTotal adds each part's PL and, further down, each option's
                            ' OL. The sum is written as TL at the end of the file.
                            ListPriceTotal += ConvertStrToDbl(.panelPriceLine.PL)
                        End If

                        PrintLine(fileNumber, "PD=" & .panelPriceLine.PD)

                        PrintLine(fileNumber, "PL=" & .panelPriceLine.PL)
                        ' GC is always written with an empty value.
                        PrintLine(fileNumber, "GC=")
                        PrintLine(fileNumber, "T4=" & StringTag4)
                        ' A panel type not named in this list writes no T5 line, so its block has
                        ' one line fewer than the others.
                        Select Case cPanel(p).Type
                            Case cTLE_EuroPanel.PanelTypes.Standard
                                PrintLine(fileNumber, "T5=Standard Panel")
                            Case cTLE_EuroPanel.PanelTypes.Segmented
                                PrintLine(fileNumber, "T5=Segmented Panel")
                            Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                                PrintLine(fileNumber, "T5=SegmentedRail Panel")
                            Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                                PrintLine(fileNumber, "T5=Semi-Segmented Panel")
                            Case cTLE_EuroPanel.PanelTypes.Door
                                PrintLine(fileNumber, "T5=Door")
                            Case cTLE_EuroPanel.PanelTypes.Symmetric
                                PrintLine(fileNumber, "T5=Symmetric AddOn")
                            Case cTLE_EuroPanel.PanelTypes.Non_Symmetric
                                PrintLine(fileNumber, "T5=non_symmentric AddOn")
                        End Select

                        ' Panels always use CatalogCode; only tiles can use the mc argument.
                        PrintLine(fileNumber, "MC=" & CatalogCode)
                        PrintLine(fileNumber, "QT=1")
                        PrintLine(fileNumber, "WT=" & cPanel(p).sifData.WT)
                        PrintLine(fileNumber, "VO=" & cPanel(p).sifData.VO)
                        PrintLine(fileNumber, "PZ=" & cPanel(p).sifData.PZ)
                        PrintLine(fileNumber, "IM=" & cPanel(p).sifData.IM)
                        PrintLine(fileNumber, "CG=" & cPanel(p).sifData.CG)

                        ' Options beyond ON_Count are never written.
                        If .panelPriceLine.ON_Count > 0 Then
                            For j = 0 To .panelPriceLine.ON_Count - 1

                                ' An option with a blank ON writes none of its four lines, and its
                                ' OL is not added to the total.
                                If .panelPriceLine.ONs(j).Trim <> "" Then
                                    PrintLine(fileNumber, "ON=" & .panelPriceLine.ONs(j))
                                    PrintLine(fileNumber, "OD=" & .panelPriceLine.ODs(j))
                                    PrintLine(fileNumber, "OG=" & .panelPriceLine.OGs(j))
                                    PrintLine(fileNumber, "OL=" & .panelPriceLine.OLs(j))
                                    If .panelPriceLine.OLs(j) <> "" Then
                                        ListPriceTotal += ConvertStrToDbl(.panelPriceLine.OLs(j))
                                    End If
                                End If
                            Next
                        End If
                    End If
                End With
            Next p
            '----------------------------------------------------------------------------------
            'As additional pages are coded, add the complexity to the program.
            '----------------------------------------------------------------------------------
            For p = 0 To 14
                ' Covers tiles 0 to 14. Unlike the panels, a tile must be Placed to be written,
                ' and being visible is not enough.
                With cTile(p)
                    If .Placed = True Then
                        ' The eight glazed back tile types are left out of the file and out of TL.
                        If Not (.Type = TormeNex.TileTypes.Architectural_Glazed_Corridor_Back Or .Type = TormeNex.TileTypes.Architectural_Glazed_Back Or .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Back Or .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back Or .Type = TormeNex.TileTypes.Double_Glazed_Back Or .Type = TormeNex.TileTypes.Double_Glaze_Corridor_Back Or .Type = TormeNex.TileTypes.Glazed_Back Or .Type = TormeNex.TileTypes.Glazed_Corridor_Back) Then
                            PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, ConvertWidth_Code(theWidth)))
                            Options = .TileOptions
                            ON_Count = .TileON_Counter
                            cPriceLine.OptionsPassIntoPriceLineInfo(Options, ON_Count)
                            cPriceLine.PriceLineInfo(FindPartNumber_Full(.PartNumber, ConvertWidth_Code(theWidth)), CatalogCode, Options, False)
                            .PriceLine = cPriceLine.getPL()
                            If .PriceLine.PL <> "" Then
                                ListPriceTotal += ConvertStrToDbl(.PriceLine.PL)
                            End If

                            PrintLine(fileNumber, "PD=" & .PriceLine.PD)
                            PrintLine(fileNumber, "PL=" & .PriceLine.PL)
                            PrintLine(fileNumber, "GC=")
                            PrintLine(fileNumber, "T4=" & StringTag4)
                            If bool_TAG5_IsColor = True Then
                                PrintLine(fileNumber, "T5=" & FindTileColorLabel(.ButtonColor, p))
                            ElseIf .PanelLocation = TormeNex.PanelLocations.PanelInside Then
                                PrintLine(fileNumber, "T5=" & strPanelTypeName & "I" & .Level)
                            Else
                                PrintLine(fileNumber, "T5=" & strPanelTypeName & "O" & .Level)
                            End If

                            ' Special tiles take their MC from the mc argument. Save_SIF passes
                            ' "SPC" for the special width and CatalogCode for the standard widths.
                            If .Specials.special = False Then

                                PrintLine(fileNumber, "MC=" & CatalogCode)
                            Else

                                PrintLine(fileNumber, "MC=" & mc)
                            End If

                            PrintLine(fileNumber, "QT=1")
                            PrintLine(fileNumber, "WT=" & .sifData.WT)
                            PrintLine(fileNumber, "VO=" & .sifData.VO)
                            PrintLine(fileNumber, "PZ=" & .sifData.PZ)
                            PrintLine(fileNumber, "IM=" & .sifData.IM)
                            PrintLine(fileNumber, "CG=" & .sifData.CG)

                            If .PriceLine.ON_Count > 0 Then
                                For j = 0 To .PriceLine.ON_Count - 1

                                    If .PriceLine.ONs(j).Trim <> "" Then
                                        PrintLine(fileNumber, "ON=" & .PriceLine.ONs(j))
                                        PrintLine(fileNumber, "OD=" & .PriceLine.ODs(j))
                                        PrintLine(fileNumber, "OG=" & .PriceLine.OGs(j))
                                        PrintLine(fileNumber, "OL=" & .PriceLine.OLs(j))
                                        If .PriceLine.OLs(j) <> "" Then
                                            ListPriceTotal += ConvertStrToDbl(.PriceLine.OLs(j))
                                        End If
                                    End If
                                Next
                            End If
                        End If
                    End If
                End With

            Next p

            '----------------------------------------------------------------------------------
            '  Top trim options.
            '----------------------------------------------------------------------------------
            If cPanel(0).TopTrim <> cTLE_EuroPanel.PanelTopTrim.N Then
                ' The top trim is taken only from panel 0 and is written only when its TopTrim
                ' value is not N.
                With cPanel(0)
                    PrintLine(fileNumber, "PN=" & FindPartNumber_Full(cPanel(0).TopTrimPartnumber, ConvertWidth_Code(theWidth)))
                    Options = .TopTrimOptions
                    ON_Count = .TopTrimON_Counter
                    cPriceLine.OptionsPassIntoPriceLineInfo(Options, ON_Count)
                    cPriceLine.PriceLineInfo(FindPartNumber_Full(cPanel(0).TopTrimPartnumber, ConvertWidth_Code(theWidth)), CatalogCode, Options, False)
                    .ToptrimPriceLine = cPriceLine.getPL()
                    If .ToptrimPriceLine.PL <> "" Then
                        ListPriceTotal += ConvertStrToDbl(.ToptrimPriceLine.PL)
                    End If

                    PrintLine(fileNumber, "PD=" & .ToptrimPriceLine.PD)
                    PrintLine(fileNumber, "PL=" & .ToptrimPriceLine.PL)
                    PrintLine(fileNumber, "GC=")
                    PrintLine(fileNumber, "T4=" & StringTag4)

                    ' Only W and P have a T5 label; any other value writes no T5 line.
                    If cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.W Then
                        PrintLine(fileNumber, "T5=Top Trim - Wood")
                    ElseIf cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.P Then
                        PrintLine(fileNumber, "T5=Top Trim - Metal")
                    End If
                    PrintLine(fileNumber, "MC=" & CatalogCode)
                    PrintLine(fileNumber, "QT=1")
                    ' The trim's WT through CG come from TopTrimOption, not from sifData as they
                    ' do for the panels and tiles.
                    PrintLine(fileNumber, "WT=" & cPanel(0).TopTrimOption.WT)
                    PrintLine(fileNumber, "VO=" & cPanel(0).TopTrimOption.VO)
                    PrintLine(fileNumber, "PZ=" & cPanel(0).TopTrimOption.PZ)
                    PrintLine(fileNumber, "IM=" & cPanel(0).TopTrimOption.IM)
                    PrintLine(fileNumber, "CG=" & cPanel(0).TopTrimOption.CG)

                    If .ToptrimPriceLine.ON_Count > 0 Then
                        For j = 0 To .ToptrimPriceLine.ON_Count - 1
                            If .ToptrimPriceLine.ONs(j).Trim <> "" Then
                                PrintLine(fileNumber, "ON=" & .ToptrimPriceLine.ONs(j))
                                PrintLine(fileNumber, "OD=" & .ToptrimPriceLine.ODs(j))
                                PrintLine(fileNumber, "OG=" & .ToptrimPriceLine.OGs(j))
                                PrintLine(fileNumber, "OL=" & .ToptrimPriceLine.OLs(j))
                                If .ToptrimPriceLine.OLs(j) <> "" Then
                                    ListPriceTotal += ConvertStrToDbl(.ToptrimPriceLine.OLs(j))
                                End If
                            End If
                        Next
                    End If
                End With
            End If
            '----------------------------------------------------------------------------------
            'End of file marked by Total List Price.
            '----------------------------------------------------------------------------------
            PrintLine(fileNumber, "TL=" & ListPriceTotal.ToString)
            ' Reset after TL is written, so the next file, or the next width in the Save_SIF loop,
            ' starts from 0.
            ListPriceTotal = 0

        Catch ex As Exception
            ' Also reset on error, so a failed file cannot add its partial sum to the next one.
            ListPriceTotal = 0
            MsgBox(ex.Message & Chr(13) & ex.ToString, 64, "Save SIF File")
            ' The file number may still be open here; Save_SIF closes it in both its normal and
            ' its error paths.
            Return False
        End Try
        '----------------------------------------------------------------------------------
        'End sif file write, save last time.
        '----------------------------------------------------------------------------------
        Return True
    End Function
    ''' <summary>
    ''' Writes the SIF files into FilePath. A special build gives one file at the special width;
    ''' otherwise there is one file for each allowed standard width. The result is True only if
    ''' every file that was attempted saved without error.
    ''' </summary>
    Private Function Save_SIF(ByVal FilePath As String) As Boolean
        Dim j As Integer
        Dim strDefaultTitle As String = ""
        ' One file number is reserved and reused for every file this call writes.
        Dim fileNumber As Integer = FreeFile()
        Dim strPTY As String
        Dim anyFailed As Boolean = False
        Try
            '----------------------------------------------------------------------------------
            'Output path and name. No version will be picked up.
            '----------------------------------------------------------------------------------
            strPTY = KillExistingFile(FilePath, ".sif")

            If MakeSpecial() = True Then
                ' CInt rounds to the nearest integer and sends halves to the even neighbour: a
                ' special width of 72.5 becomes 72, and 73.5 becomes 74. The path returned by
                ' KillExistingFile is used as the file name.
                Save_SIF = Save_SIF_Parts(fileNumber, strPTY, CInt(SpecialWidth()), "SPC")
                FileClose(fileNumber)
            Else
                ' The candidate widths are 60, 70 and so on up to 160, which is eleven values.
                ' WidthOK decides which of them get a file.
                For j = 60 To 160 Step 10

                    If WidthOK(j) = True Then

                        ' For width 80 and type "A12", this gives FilePath\80A12.sif.
                        strPTY = FilePath & "\" & j & strPanelTypeName & ".sif"

                        ' A width that fails makes the whole result False. If no width is allowed,
                        ' the function returns False.
                        If Not Save_SIF_Parts(fileNumber, strPTY, j, CatalogCode) Then anyFailed = True
                        ' Updated after each width that is saved, so a later success cannot hide
                        ' an earlier failure.
                        Save_SIF = Not anyFailed
                    End If

                    ' Closed after every candidate width, whether or not a file was written for
                    ' it.
                    FileClose(fileNumber)

                Next
            End If

        Catch ex As Exception
            ' Closes the shared file number so an error does not leave the file open.
            FileClose(fileNumber)
            MsgBox(ex.Message & Chr(13) & ex.ToString, 64, "Save Sif file")
            Return False
        End Try
        '----------------------------------------------------------------------------------
        'End sif file write, save last time.
        '----------------------------------------------------------------------------------
    End Function
    '----------------------------------------------------------------------------------
    '<NONE>  Purpose:  Sub is called and asked if the same type is to be saved, as the
    '<AND>             type is to be saved with the same name as the current type.
    '<OTHER> Inputs:   none
    '----------------------------------------------------------------------------------
    Private Function ConfirmFileOverwrite(ByVal fileName As String, ByVal txt As String) As Boolean
        ' Shows a modal prompt saying the file named after strPanelTypeName already exists. It
        ' returns False when the Cancel field is True after the prompt closes, and True otherwise.
        Dim prompt As New frmPrompt
        With prompt
            .Text = txt
            .lblPrompt.Text = "The file '" & Chr(34) & strPanelTypeName & Chr(34) & " already exists."
            .ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here
            ' once the prompt returns.
            .Dispose()
        End With

        ' Cancel is read after the prompt has closed, so its value is whatever it holds at that
        ' point.
        If Cancel = True Then
            Return False
        End If

        Return True
    End Function
End Class
