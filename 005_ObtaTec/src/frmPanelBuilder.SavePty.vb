' Writes the current panel design to a text file in INI layout, with the sections [PanelBuilder
' Info], [Panels], [Tiles] and [Color]. Indexes are packed into the key names: "3_2_4_pON" is
' panel 3, group 2, row 4. Before writing, the routine deals with any existing file through
' ReplaceExistingFile, ConfirmFileOverwrite and SaveAs. It then writes everything in order through
' file number 1. The data comes from form-level state: cPanel, Insidepanel, cTile, ColorColor,
' ColorText and the strPanelTypeName/strVersion strings.
Imports DragButtonLib
Imports PanelBuilderLib
Imports PanelBuilderLib.Modul_INI_Functions
Imports PanelBuilderLib.Modul_INI_File
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True when the file is written, or when the save is passed to SaveAs and SaveAs
    ''' succeeds. Returns False for an empty path, a declined overwrite, a failed SaveAs or any
    ''' exception. On every False path the cursor is set back to Default.
    ''' </summary>
    Private Function Save_PTY(ByVal ptyFilePath As String) As Boolean
        Dim c, i As Integer
        Dim pT As Short
        Try
            ' An empty path is rejected before any file operation, so nothing on disk is touched.
            If ptyFilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Me.Cursor = Cursors.Default
                Return False
            End If

            'Does the file path already exist?
            If ReplaceExistingFile Then
                ' When ReplaceExistingFile is already set, the target is deleted without asking
                ' the user.
                Kill(ptyFilePath)
            ElseIf Dir$(ptyFilePath) <> "" Then
                ' ReplaceExistingFile is read again after the prompt. If it is still False, the
                ' save goes to SaveAs, and its result is returned without writing anything here.
                If ConfirmFileOverwrite(strPanelTypeName, "ProjectPanel for Selrilia Euro T/O/S") Then
                    If ReplaceExistingFile Then
                        Kill(ptyFilePath)
                    Else
                        If SaveAs() Then
                            Return True
                        Else
                            Return False
                        End If
                    End If
                Else
                    ' If the user declines the overwrite, typeChanged is cleared and nothing is
                    ' written.
                    typeChanged = False
                    Me.Cursor = Cursors.Default
                    Return False
                End If
            End If

            ' Channel 1 is closed first so that FileOpen can reuse the number. Output mode then
            ' creates the file or empties an existing one.
            FileClose(1)
            FileOpen(1, ptyFilePath, OpenMode.Output)

            ' The header records the program version, install folder, INI path and panel type.
            PrintLine(1, "[PanelBuilder Info]")
            PrintLine(1, "Name=ProjectPanel for Selrilia GARDAVAN European")
            PrintLine(1, "Version=" & strVersion)
            PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
            PrintLine(1, "INI Location=" & strPathINI)
            PrintLine(1, "Panel Type=" & strPanelTypeName)
            PrintLine(1, "Panel Type Description=" & cPanel(0).TypeDescription)
            PrintLine(1, "")
            PrintLine(1, "[Panels]")
            ' Panel-wide heights and codes are taken from panel 0 only.
            PrintLine(1, "Base Height=" & cPanel(0).pHeightSTR)
            PrintLine(1, "Total Height=" & cPanel(0).pHeightTotalSTR)
            PrintLine(1, "Total Stack Height=" & cPanel(0).Find_TotalHeight_StackOnsSTR())
            PrintLine(1, "Catalogcode=" & CatalogCode)
            PrintLine(1, "strSifTag2=" & strsifTag2)
            PrintLine(1, "RacewayCover=" & cPanel(0).RacewayCover.ToString)
            PrintLine(1, "pTopTrim=" & cPanel(0).TopTrim)
            ' Top trim data lives on panel 0, so every top-trim key carries the "0_" prefix.
            PrintLine(1, CStr(0) & "_trON_Complete=" & cPanel(0).TopTrimOptionComplete.ToString)
            PrintLine(1, CStr(0) & "_trON_Counter=" & cPanel(0).TopTrimON_Counter.ToString)
            PrintLine(1, CStr(0) & "_trGtable_Counter=" & cPanel(0).TopTrim_Gtable_Counter.ToString)
            ' Each group's row count is written before the rows themselves, so a reader knows how
            ' many rows to expect. For example, a counter of 2 with levels 3 and 1 gives
            ' 0_1_trON_G_Counter=3 and 0_2_trON_G_Counter=1.
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                For i = 1 To cPanel(0).TopTrim_Gtable_Counter
                    PrintLine(1, CStr(0) & "_" & i & "_trON_G_Counter=" & cPanel(0).TopTrimON_Level(i).ToString)
                Next i
            End If
            PrintLine(1, CStr(0) & "_trPD=" & cPanel(0).TopTrimOption.PD)
            PrintLine(1, CStr(0) & "_trPL=" & cPanel(0).TopTrimOption.PL)
            PrintLine(1, CStr(0) & "_trWT=" & cPanel(0).TopTrimOption.WT)
            PrintLine(1, CStr(0) & "_trPZ=" & cPanel(0).TopTrimOption.PZ)
            PrintLine(1, CStr(0) & "_trIM=" & cPanel(0).TopTrimOption.IM)
            PrintLine(1, CStr(0) & "_trCG=" & cPanel(0).TopTrimOption.CG)
            PrintLine(1, CStr(0) & "_trVO=" & cPanel(0).TopTrimOption.VO)
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                For c = 1 To cPanel(0).TopTrim_Gtable_Counter
                    ' Rows run from 1 to the level of group c. With the example above, the keys
                    ' are 0_1_1..0_1_3 and then 0_2_1, four fields each.
                    For i = 1 To cPanel(0).TopTrimON_Level(c)
                        PrintLine(1, CStr(0) & "_" & c & "_" & i & "_trON=" & cPanel(0).TopTrimOption.ONs(c, i))
                        PrintLine(1, CStr(0) & "_" & c & "_" & i & "_trOD=" & cPanel(0).TopTrimOption.ODs(c, i))
                        PrintLine(1, CStr(0) & "_" & c & "_" & i & "_trOG=" & cPanel(0).TopTrimOption.OGs(c, i))
                        PrintLine(1, CStr(0) & "_" & c & "_" & i & "_trOL=" & cPanel(0).TopTrimOption.OLs(c, i))
                    Next i
                Next c
            End If
            ' There are five panel slots, 0 to 4. The _Visible key is written for every slot, but
            ' the details only for visible slots, so hidden panels leave just that one line.
            For pT = 0 To 4
                PrintLine(1, CStr(pT) & "_Visible=" & Insidepanel(pT).Visible)
                If Insidepanel(pT).Visible Then
                    With cPanel(pT)
                        PrintLine(1, CStr(pT) & "_pHeightSTR=" & .pHeightSTR)
                        PrintLine(1, CStr(pT) & "_pType=" & .Type)
                        PrintLine(1, CStr(pT) & "_pPartNumber=" & .PartNumber)
                        PrintLine(1, CStr(pT) & "_pComplete=" & .Complete)
                        PrintLine(1, CStr(pT) & "_pONCounter=" & .FrameON_Counter)

                        ' As with top trim, the per-group counts come before the option rows of
                        ' this panel.
                        PrintLine(1, CStr(pT) & "_pGtableCounter=" & .GTable_Counter)
                        If .GTable_Counter > 0 Then
                            For i = 1 To .GTable_Counter
                                PrintLine(1, CStr(pT) & "_" & i & "_pONGtableCounter=" & .FrameON_Level(i).ToString)
                            Next i
                        End If

                        PrintLine(1, CStr(pT) & "_pPD=" & .sifData.PD)
                        PrintLine(1, CStr(pT) & "_pPL=" & .sifData.PL)
                        PrintLine(1, CStr(pT) & "_pWT=" & .sifData.WT)
                        PrintLine(1, CStr(pT) & "_pPZ=" & .sifData.PZ)
                        PrintLine(1, CStr(pT) & "_pIM=" & .sifData.IM)
                        PrintLine(1, CStr(pT) & "_pCG=" & .sifData.CG)
                        PrintLine(1, CStr(pT) & "_pVO=" & .sifData.VO)
                        If cPanel(pT).GTable_Counter > 0 Then
                            For c = 1 To cPanel(pT).GTable_Counter
                                For i = 1 To cPanel(pT).FrameON_Level(c)
                                    ' Rows with an empty ON value are skipped. The saved row
                                    ' numbers can therefore have gaps, while the count lines above
                                    ' still give the full level.
                                    If .sifData.ONs(c, i) <> "" Then
                                        ' For panel 0, any row in the "Panel Type" group is
                                        ' overwritten with strPanelTypeName. This changes the
                                        ' in-memory sifData as well as the file.
                                        If ((pT = 0) AndAlso (.sifData.OGs(c, i) = "Panel Type")) Then
                                            .sifData.ONs(c, i) = strPanelTypeName
                                        End If
                                        PrintLine(1, CStr(pT) & "_" & c & "_" & i & "_pON=" & .sifData.ONs(c, i))
                                        PrintLine(1, CStr(pT) & "_" & c & "_" & i & "_pOD=" & .sifData.ODs(c, i))
                                        PrintLine(1, CStr(pT) & "_" & c & "_" & i & "_pOG=" & .sifData.OGs(c, i))
                                        PrintLine(1, CStr(pT) & "_" & c & "_" & i & "_pOL=" & .sifData.OLs(c, i))
                                    End If
                                Next i
                            Next c
                        End If

                        ' Door swing and handle are written only when panel 0 is a door panel.
                        If pT = 0 Then
                            If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then
                                PrintLine(1, CStr(0) & "_pDoorSwingRight=" & cPanel(0).DoorSwingRight)
                                PrintLine(1, CStr(0) & "_pDoorHandle=" & cPanel(0).DoorHandle)
                            End If
                        End If
                    End With
                End If
            Next pT
            PrintLine(1, "")
            PrintLine(1, "[Tiles]")
            ' There are fifteen tile slots, 0 to 14. A tile is written only if it is placed or
            ' imported, so an imported but unplaced tile is saved with tPlaced=False.
            For pT = 0 To 14
                If cTile(pT).Placed Or cTile(pT).Imported Then
                    With cTile(pT)
                        ' The four "_Back" tile types produce no keys at all, even when placed.
                        If (.Type <> GaldaLinPAD.TileTypes.Pass_Through_Back) And (.Type <> GaldaLinPAD.TileTypes.Architectural_Glazed_Back) And (.Type <> GaldaLinPAD.TileTypes.Glazed_Centered_Back) And (.Type <> GaldaLinPAD.TileTypes.Glazed_Double_Back) Then
                            PrintLine(1, "Tile_" & CStr(pT) & "_tPlaced=" & cTile(pT).Placed)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tStackOnLevel=" & .StackOnLevel)
                            ' ColorTranslator.ToOle turns the button colour into an OLE colour
                            ' integer, which can be stored as plain text.
                            PrintLine(1, "Tile_" & CStr(pT) & "_tColor=" & ColorTranslator.ToOle(.ButtonColor))
                            PrintLine(1, "Tile_" & CStr(pT) & "_tColor_ACAD=" & .ACADColor)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tHeightSTR=" & .HeightSTR)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tLevel=" & .Level)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tLocationSTR=" & .PanelLocation)

                            PrintLine(1, "Tile_" & CStr(pT) & "_tType=" & .Type)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tPattern=" & .Patterns)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tGStyle=" & .GlazingStyles)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tAStyle=" & .ArchitecturalStyles)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tFStyle=" & .FinishStyle)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tWhiteBoardOptions=" & .WhiteBoardOption)

                            PrintLine(1, "Tile_" & CStr(pT) & "_tPD=" & .sifData.PD)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tPl=" & .sifData.PL)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tWT=" & .sifData.WT)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tPZ=" & .sifData.PZ)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tIM=" & .sifData.IM)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tCG=" & .sifData.CG)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tVO=" & .sifData.VO)
                            PrintLine(1, "Tile_" & CStr(pT) & "_tONCounter=" & .TileON_Counter)

                            ' The counts of tile groups and rows follow the same pattern as the
                            ' panels: counts first, then the non-empty rows.
                            PrintLine(1, "Tile_" & CStr(pT) & "_tGtableCounter=" & .GTable_Counter)
                            If .GTable_Counter > 0 Then
                                For i = 1 To .GTable_Counter
                                    PrintLine(1, "Tile_" & CStr(pT) & "_" & i & "_tONGtableCounter=" & CStr(.TileON_Level(i)))
                                Next i
                            End If
                            If .GTable_Counter > 0 Then
                                For c = 1 To .GTable_Counter
                                    For i = 1 To .TileON_Level(c)
                                        If .sifData.ONs(c, i) <> "" Then
                                            PrintLine(1, "Tile_" & CStr(pT) & "_" & c & "_" & i & "_tON=" & .sifData.ONs(c, i))
                                            PrintLine(1, "Tile_" & CStr(pT) & "_" & c & "_" & i & "_tOD=" & .sifData.ODs(c, i))
                                            PrintLine(1, "Tile_" & CStr(pT) & "_" & c & "_" & i & "_tOG=" & .sifData.OGs(c, i))
                                            PrintLine(1, "Tile_" & CStr(pT) & "_" & c & "_" & i & "_tOL=" & .sifData.OLs(c, i))
                                        End If
                                    Next i
                                Next c
                            End If

                            ' The tile's completion flag is written after all of its option rows.
                            PrintLine(1, "Tile_" & CStr(pT) & "_tComplete=" & .Complete)
                        End If
                    End With
                End If
            Next pT

            PrintLine(1, "")
            PrintLine(1, "[Color]")
            ' Colour entries are numbered 1 to 10. Element 0 of ColorColor and ColorText is not
            ' saved.
            For pT = 1 To 10
                PrintLine(1, "Color_" & CStr(pT) & "_Color=" & ColorTranslator.ToOle(ColorColor(pT)))
                PrintLine(1, "Color_" & CStr(pT) & "_Text=" & ColorText(pT))
            Next pT

            ' Closing the file flushes the output before the list is refreshed and the status line
            ' reports success.
            FileClose(1)
            lstTypesList.Refresh()
            Status_Text_Icon("File saved.", Nothing)
            Return True
        Catch ex As Exception
            ' Any error is shown and the channel is closed. Because Output mode has already
            ' emptied the file, a partly written file can remain on disk.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Save pty file")
            FileClose(1)
            Me.Cursor = Cursors.Default
            Return False
        End Try
    End Function

End Class
