' Writes the current panel design to a text file with a ".pty" extension, as key=value lines under
' the sections [PanelBuilder Info], [Panels], [Tiles] and [Color]. Save_PTY first settles what to
' do with an existing file through ReplaceExistingFile, ConfirmFileOverwrite and SaveAs, then
' writes through the fixed file number 1. It reads shared form state: cPanel, Insidepanel, cTile,
' ColorColor, ColorText and several label captions. Keys encode the panel or tile index, then the
' level and option index, joined by underscores. Any exception is shown in a message box, file 1
' is closed, and False is returned.
Imports PanelBuilderLib.Panels.Transit
Imports System.IO

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True once every section is written and the file is closed. It returns False when the
    ''' path is empty, the overwrite is declined, or an exception occurs. When the overwrite prompt
    ''' leads to SaveAs, it returns that call's result and writes nothing itself.
    ''' </summary>
    Private Function Save_PTY(ByVal FilePath As String, Optional ByVal Imported As Boolean = False) As Boolean
        Dim strFileName As String, intFile As Integer, intLoop As Integer
        Dim intLevelLoop As Integer
        Dim iPanel As Short
        Dim iTotalBox As Short
        Dim iLoop As Short

        ' The extension is always appended, so a FilePath of "Job1" targets "Job1.pty". The empty
        ' check below tests FilePath, not this result.
        strFileName = FilePath & ".pty"

        Try
            ' Resets the cursor to the default before giving up, so the form does not stay in
            ' whatever cursor state the caller set.
            If FilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Cursor = System.Windows.Forms.Cursors.Default
                Save_PTY = False
                Exit Function
            End If

            ' With ReplaceExistingFile already set, an existing file is deleted without asking.
            If ReplaceExistingFile Then
                If File.Exists(strFileName) Then Kill(strFileName)
            Else
                If File.Exists(strFileName) Then
                    ' ReplaceExistingFile is tested again after the prompt. Its value at that
                    ' point chooses between deleting the file here and handing the whole save to
                    ' SaveAs.
                    If ConfirmFileOverwrite(strPanelTypeName, STITLE) Then
                        If ReplaceExistingFile Then
                            Kill(strFileName)
                        ElseIf SaveAs() Then
                            Save_PTY = True
                            Exit Function
                        Else
                            Save_PTY = False
                            Exit Function
                        End If
                    Else
                        ' Declining the overwrite clears typeChanged and returns without touching
                        ' the file.
                        typeChanged = False
                        Cursor = System.Windows.Forms.Cursors.Default
                        Save_PTY = False
                        Exit Function
                    End If
                End If

            End If

            ' Closes anything still open on number 1 first, so FileOpen does not fail with the
            ' number in use. Any other code using file number 1 shares this handle.
            FileClose(1)
            ' Output mode creates the file or truncates it, so the file is rewritten from scratch.
            FileOpen(1, strFileName, OpenMode.Output)



            PrintLine(1, "[PanelBuilder Info]")
            PrintLine(1, "Name=ProjectPanel for Selrilia Transit")
            PrintLine(1, "Version=" & strVersion)
            PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
            PrintLine(1, "INI Location=" & strPathINI)
            PrintLine(1, "Panel Type=" & strPanelTypeName)
            ' The type description is taken from panel 0 only.
            PrintLine(1, "Panel Type Discription=" & cPanel(0).TypeDescription)
            PrintLine(1, "")
            PrintLine(1, "[Panels]")
            ' Heights are copied as the label captions currently show them, not recomputed.
            PrintLine(1, "Base Height=" & lblBaseHeight.Text)
            PrintLine(1, "Total Height=" & lblTotalHeight.Text)
            PrintLine(1, "Total Stack Height=" & lblAddOnHeight.Text)
            PrintLine(1, "strSifTag2=" & Me.strsifTag2)
            PrintLine(1, "pTopTrim=" & cPanel(0).TopTrim)
            ' The "0_" prefix marks the master panel's top trim. The "tr" keys that follow all
            ' belong to cPanel(0).
            PrintLine(1, 0 & "_trON_Complete=" & cPanel(0).TopTrimOptionComplete.ToString())


            'save master counter 
            PrintLine(1, 0 & "_" & 0 & "_trON_Counter=" & cPanel(0).TopTrimON_Counter.ToString())
            'save levels for master
            PrintLine(1, 0 & "_trGtable_Counter=" & cPanel(0).TopTrim_Gtable_Counter.ToString)
            ' One count line is written per level. For example, a Gtable counter of 2 writes
            ' 0_1_trON_G_Counter and 0_2_trON_G_Counter. These counts bound the option loops
            ' below.
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                For intLevelLoop = 1 To cPanel(0).TopTrim_Gtable_Counter
                    PrintLine(1, 0 & "_" & intLevelLoop & "_trON_G_Counter=" & cPanel(0).TopTrimON_Level(intLevelLoop).ToString())
                Next
            End If
            'save options for master
            PrintLine(1, 0 & "_" & 0 & "_trPD=" & cPanel(0).TopTrimOption.PD)
            PrintLine(1, 0 & "_" & 0 & "_trPL=" & cPanel(0).TopTrimOption.PL)
            PrintLine(1, 0 & "_" & 0 & "_trWT=" & cPanel(0).TopTrimOption.WT)
            PrintLine(1, 0 & "_" & 0 & "_trPZ=" & cPanel(0).TopTrimOption.PZ)
            PrintLine(1, 0 & "_" & 0 & "_trIM=" & cPanel(0).TopTrimOption.IM)
            PrintLine(1, 0 & "_" & 0 & "_trCG=" & cPanel(0).TopTrimOption.CG)
            PrintLine(1, 0 & "_" & 0 & "_trVO=" & cPanel(0).TopTrimOption.VO)

            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                For intLevelLoop = 1 To cPanel(0).TopTrim_Gtable_Counter
                    For intLoop = 1 To cPanel(0).TopTrimON_Level(intLevelLoop)
                        ' Keys follow panel_level_index, so level 2 option 3 becomes 0_2_3_trON.
                        ' Unlike the panel and tile rows, top-trim rows are written even when the
                        ' ON value is empty.
                        PrintLine(1, 0 & "_" & intLevelLoop & "_" & intLoop & "_trON=" & cPanel(0).TopTrimOption.ONs(intLevelLoop, intLoop))
                        PrintLine(1, 0 & "_" & intLevelLoop & "_" & intLoop & "_trOD=" & cPanel(0).TopTrimOption.ODs(intLevelLoop, intLoop))
                        PrintLine(1, 0 & "_" & intLevelLoop & "_" & intLoop & "_trOG=" & cPanel(0).TopTrimOption.OGs(intLevelLoop, intLoop))
                        PrintLine(1, 0 & "_" & intLevelLoop & "_" & intLoop & "_trOL=" & cPanel(0).TopTrimOption.OLs(intLevelLoop, intLoop))
                    Next
                Next
            End If

            ' save data specific to the setup of each panel,esp. those that are on
            ' since we will be adding the data later from the sif file, if we get
            ' duplicate info from the sif file on the import  we will ignore it 
            ' since the data in the config file is more complete


            For iPanel = 0 To 4
                ' Visible is written for all five panels 0 to 4. The remaining settings are
                ' written only for panels that are visible.
                PrintLine(1, iPanel & "_Visible=" & Insidepanel(iPanel).Visible)
                If Insidepanel(iPanel).Visible Then
                    With cPanel(iPanel)
                        PrintLine(1, iPanel & "_pHeightSTR=" & .pHeightSTR)
                        PrintLine(1, iPanel & "_pType=" & .Type)        'PL-135
                        ' ToOle stores the colour as an OLE integer. Tile and palette colours are
                        ' stored the same way.
                        PrintLine(1, iPanel & "_pColor=" & ColorTranslator.ToOle(.PanelColor))
                        PrintLine(1, iPanel & "_pColor_ACAD=" & .PanelACADColor)
                        PrintLine(1, iPanel & "_pPartNumber=" & .PartNumber)
                        PrintLine(1, iPanel & "_pComplete=" & .Complete)

                        ' save frame levels
                        PrintLine(1, iPanel & "_pONCounter=" & .FrameON_Counter)
                        'save levels
                        PrintLine(1, iPanel & "_pGtableCounter=" & .GTable_Counter)
                        ' Each level's option count is written before the option rows, matching
                        ' the layout used for the top trim.
                        If .GTable_Counter > 0 Then
                            For intLevelLoop = 1 To .GTable_Counter
                                PrintLine(1, iPanel & "_" & intLevelLoop & "_pONGtableCounter=" & .FrameON_Level(intLevelLoop).ToString())
                            Next
                        End If
                        PrintLine(1, iPanel & "_pPD=" & .sifdata.PD)
                        PrintLine(1, iPanel & "_pPL=" & .sifdata.PL)
                        PrintLine(1, iPanel & "_pWT=" & .sifdata.WT)
                        PrintLine(1, iPanel & "_pPZ=" & .sifdata.PZ)
                        PrintLine(1, iPanel & "_pIM=" & .sifdata.IM)
                        PrintLine(1, iPanel & "_pCG=" & .sifdata.CG)
                        PrintLine(1, iPanel & "_pVO=" & .sifdata.VO)

                        If .GTable_Counter > 0 Then
                            For intLevelLoop = 1 To .GTable_Counter
                                For intLoop = 1 To .FrameON_Level(intLevelLoop)
                                    ' Empty ON entries are skipped, so a file can hold gaps in
                                    ' option indices while the level counters still give the full
                                    ' counts.
                                    If .sifdata.ONs(intLevelLoop, intLoop) <> "" Then
                                        ''' save Panel data if panelon is panel type
                                        If iPanel = 0 Then
                                            If .sifdata.OGs(intLevelLoop, intLoop) = "Panel Type" Then
                                                ' This rewrites the in-memory sifdata for panel 0,
                                                ' not just the file. Every option grouped as "Panel
                                                ' Type" takes the current strPanelTypeName, and the
                                                ' change stays after the save.
                                                .sifdata.ONs(intLevelLoop, intLoop) = strPanelTypeName
                                            End If
                                        End If

                                        PrintLine(1, iPanel & "_" & intLevelLoop & "_" & intLoop & "_pON=" & .sifdata.ONs(intLevelLoop, intLoop))
                                        PrintLine(1, iPanel & "_" & intLevelLoop & "_" & intLoop & "_pOD=" & .sifdata.ODs(intLevelLoop, intLoop))
                                        PrintLine(1, iPanel & "_" & intLevelLoop & "_" & intLoop & "_pOG=" & .sifdata.OGs(intLevelLoop, intLoop))
                                        PrintLine(1, iPanel & "_" & intLevelLoop & "_" & intLoop & "_pOL=" & .sifdata.OLs(intLevelLoop, intLoop))
                                    End If
                                Next
                            Next
                        End If

                        ' The check sits inside the per-panel loop and always reads panel 0. For a
                        ' door panel, these two keys are therefore written once for each visible
                        ' panel, always under the "0_" prefix.
                        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
                            'Alway writing this to Panel 0
                            PrintLine(1, 0 & "_pDoorSwingRight=" & cPanel(0).DoorSwingRight)
                            PrintLine(1, 0 & "_pDoorHandle=" & cPanel(0).DoorHandle)
                        End If

                    End With
                End If
            Next 'iPanel


            ' A blank line separates sections, in the INI layout used throughout the file.
            PrintLine(1, "")
            PrintLine(1, "[Tiles]")

            ' Now do individual tiles
            ' need to skip open_back , Glazed_Back and Architectural_Glazed_Back 21JUN2012
            For iTotalBox = 0 To 14
                ' Covers tile slots 0 to 14. A tile is written only if it is placed and is not one
                ' of the three back types.
                If cTile(iTotalBox).Placed Then
                    With cTile(iTotalBox)
                        If .Type <> TSTPAD.TileTypes.Open_Back And .Type <> TSTPAD.TileTypes.Glazed_Back And .Type <> TSTPAD.TileTypes.Architectural_Glazed_Back Then
                            ' Placed is always True here, since unplaced tiles never reach this
                            ' line.
                            PrintLine(1, "Tile_" & iTotalBox & "_tPlaced=" & cTile(iTotalBox).Placed)
                            PrintLine(1, "Tile_" & iTotalBox & "_tStackOnLevel=" & .StackOnLevel)
                            PrintLine(1, "Tile_" & iTotalBox & "_tColor=" & ColorTranslator.ToOle(.ButtonColor))
                            PrintLine(1, "Tile_" & iTotalBox & "_tHeightSTR=" & .HeightSTR)
                            PrintLine(1, "Tile_" & iTotalBox & "_tLevel=" & .Level)
                            PrintLine(1, "Tile_" & iTotalBox & "_tLocationSTR=" & .PanelLocation)
                            PrintLine(1, "Tile_" & iTotalBox & "_tPartNumber=" & .PartNumber)
                            'using changeing to save datafrom dropdown to make it easier to read and more robust in case option order
                            'get changed across different config
                            PrintLine(1, "Tile_" & iTotalBox & "_tType=" & .Type)
                            PrintLine(1, "Tile_" & iTotalBox & "_tPattern=" & .Patterns)
                            PrintLine(1, "Tile_" & iTotalBox & "_tGStyle=" & .GlazingStyles)
                            PrintLine(1, "Tile_" & iTotalBox & "_tAStyle=" & .ArchitecturalStyles)
                            PrintLine(1, "Tile_" & iTotalBox & "_tADStyle=" & .AccessDoorStyle)
                            PrintLine(1, "Tile_" & iTotalBox & "_tPApp=" & .PowerApplication)
                            PrintLine(1, "Tile_" & iTotalBox & "_tFinish=" & .FinishStyle)
                            PrintLine(1, "Tile_" & iTotalBox & "_tVerticalPosition=" & .VeritcalPosition)
                            PrintLine(1, "Tile_" & iTotalBox & "_tPowerCutOut=" & .PowerCutOut)  'Updated for SW type
                            PrintLine(1, "Tile_" & iTotalBox & "_tWhiteBoardOptions=" & .WhiteBoardOption) 'Updated for SW type
                            PrintLine(1, "Tile_" & iTotalBox & "_tAccessDoorFinish=" & .AccessDoorFinish)
                            PrintLine(1, "Tile_" & iTotalBox & "_tPD=" & .sifData.PD)
                            PrintLine(1, "Tile_" & iTotalBox & "_tPl=" & .sifData.PL)
                            PrintLine(1, "Tile_" & iTotalBox & "_tWT=" & .sifData.WT)
                            PrintLine(1, "Tile_" & iTotalBox & "_tPZ=" & .sifData.PZ)
                            PrintLine(1, "Tile_" & iTotalBox & "_tIM=" & .sifData.IM)
                            PrintLine(1, "Tile_" & iTotalBox & "_tCG=" & .sifData.CG)
                            PrintLine(1, "Tile_" & iTotalBox & "_tVO=" & .sifData.VO)
                            ' The tile's ON counter is saved ahead of its per-level counts.
                            PrintLine(1, "Tile_" & iTotalBox & "_tONCounter=" & .TileON_Counter)

                            'save levels
                            PrintLine(1, "Tile_" & iTotalBox & "_tGtableCounter=" & .GTable_Counter)
                            ' Per-level option counts for the tile come first, keyed as
                            ' Tile_index_level_tONGtableCounter, and they bound the option loop
                            ' below.
                            If .GTable_Counter > 0 Then
                                For intLevelLoop = 1 To .GTable_Counter
                                    PrintLine(1, "Tile_" & iTotalBox & "_" & intLevelLoop & "_tONGtableCounter=" & .TileON_Level(intLevelLoop))
                                Next
                            End If

                            If .GTable_Counter > 0 Then
                                For intLevelLoop = 1 To .GTable_Counter
                                    For intLoop = 1 To .TileON_Level(intLevelLoop)
                                        ' As with panels, tile options with an empty ON value are
                                        ' skipped, so indices in the file may have gaps.
                                        If .sifData.ONs(intLevelLoop, intLoop) <> "" Then
                                            PrintLine(1, "Tile_" & iTotalBox & "_" & intLevelLoop & "_" & intLoop & "_tON=" & .sifData.ONs(intLevelLoop, intLoop))
                                            PrintLine(1, "Tile_" & iTotalBox & "_" & intLevelLoop & "_" & intLoop & "_tOD=" & .sifData.ODs(intLevelLoop, intLoop))
                                            PrintLine(1, "Tile_" & iTotalBox & "_" & intLevelLoop & "_" & intLoop & "_tOG=" & .sifData.OGs(intLevelLoop, intLoop))
                                            PrintLine(1, "Tile_" & iTotalBox & "_" & intLevelLoop & "_" & intLoop & "_tOL=" & .sifData.OLs(intLevelLoop, intLoop))
                                        End If
                                    Next
                                Next
                            End If
                            ' Complete is the last key for each tile.
                            PrintLine(1, "Tile_" & iTotalBox & "_tComplete=" & .Complete)
                        End If
                    End With
                End If
            Next iTotalBox



            PrintLine(1, "")
            PrintLine(1, "[Color]")
            ' Palette slots 1 to 10 are written. Slot 0 is never saved.
            For iLoop = 1 To 10
                PrintLine(1, "Color_" & iLoop & "_Color=" & ColorTranslator.ToOle(ColorColor(iLoop)))
                PrintLine(1, "Color_" & iLoop & "_Text=" & ColorText(iLoop))
            Next iLoop

            ' The file is closed before the list refresh and status message, so the content is
            ' fully written before success is reported.
            FileClose(1)  'Save the file
            lstTypesList.Refresh()


            Status_Text_Icon("File saved.", Nothing)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
            FileClose(1)
            Cursor = System.Windows.Forms.Cursors.Default
            Save_PTY = False
            Exit Function
        End Try
    End Function

End Class
