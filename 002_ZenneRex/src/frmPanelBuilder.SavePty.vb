' Writes the current panel design to a plain text file in an INI-like layout, with the sections
' [PanelBuilder Info], [Panels], [Tiles] and [Color] written in that order. Save_PTY first settles
' whether an existing file may be replaced, and may hand the whole save over to SaveAs. It then
' streams lines through file number 1. Those lines are built from shared form state: cPanel,
' Insidepanel, cTile, ColorColor, ColorText and the mDeclare values. Keys are built from slot
' indexes, G table level numbers and entry numbers joined by underscores, so their spelling and
' order form the file layout.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when every line was written and the file closed. It returns False on an
    ''' empty path, a declined overwrite, a failed SaveAs or any exception. When SaveAs takes over,
    ''' its result is returned and this method writes nothing.
    ''' </summary>
    Private Function Save_PTY(ByVal ptyFilePath As String, Optional ByVal Imported As Boolean = False) As Boolean
        ' a and i are reused as loop counters and as parts of keys; a is still 0 until its first
        ' loop runs.
        Dim a, i As Integer
        Dim t As Short

        Try

            ' An empty path stops the save before any file is touched or opened.
            If ptyFilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "  No Save Path Specified")
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Save_PTY = False
                Exit Function
            End If


            ' When ReplaceExistingFile is already set, the old file is deleted without asking.
            If ReplaceExistingFile Then
                ' 1st overwrite the existing file
                Kill(ptyFilePath)
            Else
                'If the file exists and has not been deliberatly chosen. Call ConfirmFileOverwrite
                If Dir(ptyFilePath) <> "" Then
                    If ConfirmFileOverwrite(mDeclare.strPanelTypeName, mDeclare.STITLE) Then
                        ' The flag is read again after ConfirmFileOverwrite returns. If it is now
                        ' set, the file is deleted and the save goes on here; otherwise control
                        ' passes to SaveAs.
                        If ReplaceExistingFile Then
                            ' 1st overwrite the existing file
                            Kill(ptyFilePath)
                        Else
                            If SaveAs() Then
                                Save_PTY = True
                                Exit Function
                            Else
                                Return False
                            End If
                        End If
                    Else
                        ' Declining the overwrite clears typeChanged and returns False without
                        ' writing.
                        typeChanged = False
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                        Save_PTY = False
                        Exit Function
                    End If
                End If
            End If

            ' Closes file number 1 first so that FileOpen on the same number does not find it
            ' already in use.
            FileClose(1)

            ' Output mode starts the file empty and writes it from the top.
            FileOpen(1, ptyFilePath, OpenMode.Output)
            PrintLine(1, "[PanelBuilder Info]")
            PrintLine(1, "Name=" & mDeclare.STITLE)
            PrintLine(1, "Version=" & mDeclare.strVersion)
            ' Records the folder of the running application, not the folder of the saved file.
            PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
            PrintLine(1, "INI Location=" & mDeclare.strPathINI)
            PrintLine(1, "Panel Type=" & mDeclare.strPanelTypeName)
            PrintLine(1, "Panel Type Discription=" & cPanel(0).TypeDescription)

            PrintLine(1, "")

            PrintLine(1, "[Panels]")
            ' The three heights are saved as the label text shown on the form, not as computed
            ' numbers.
            PrintLine(1, "Base Height=" & Me.lblBaseHeight.Text)
            PrintLine(1, "Total Height=" & Me.lblTotalHeight.Text)
            PrintLine(1, "Total Stack Height=" & Me.lblAddOnHeight.Text)
            PrintLine(1, "CatalogCode=" & mDeclare.CatalogCode)
            PrintLine(1, "strSifTag2=" & strsifTag2)

            'start with main panel
            PrintLine(1, "Top Trim=" & cPanel(0).TopTrim)
            PrintLine(1, 0 & "_trON_Complete=" & cPanel(0).TopTrimOptionComplete.ToString)
            ' a has not been used yet here, so it is 0 and the key comes out as
            ' "0_0_trON_Counter".
            PrintLine(1, 0 & "_" & a & "_trON_Counter=" & cPanel(0).TopTrimON_Counter.ToString)
            PrintLine(1, 0 & "_trGtable_Counter=" & cPanel(0).TopTrim_Gtable_Counter.ToString)
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                ' Writes one entry count per top trim G table level, numbered 1 to
                ' TopTrim_Gtable_Counter.
                For a = 1 To cPanel(0).TopTrim_Gtable_Counter
                    PrintLine(1, 0 & "_" & a & "_trON_G_Counter=" & cPanel(0).TopTrimON_Level(a).ToString)
                Next
            End If
            ' These seven keys take a as left by the loop above. With TopTrim_Gtable_Counter = 3
            ' the loop leaves a at 4, giving "0_4_trPD". With a counter of 0 the loop never runs,
            ' a stays 0 and the key is "0_0_trPD".
            PrintLine(1, 0 & "_" & a & "_trPD=" & cPanel(0).TopTrimOption.PD)
            PrintLine(1, 0 & "_" & a & "_trPL=" & cPanel(0).TopTrimOption.PL)
            PrintLine(1, 0 & "_" & a & "_trWT=" & cPanel(0).TopTrimOption.WT)
            PrintLine(1, 0 & "_" & a & "_trPZ=" & cPanel(0).TopTrimOption.PZ)
            PrintLine(1, 0 & "_" & a & "_trIM=" & cPanel(0).TopTrimOption.IM)
            PrintLine(1, 0 & "_" & a & "_trCG=" & cPanel(0).TopTrimOption.CG)
            PrintLine(1, 0 & "_" & a & "_trVO=" & cPanel(0).TopTrimOption.VO)
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                ' i walks the G table levels and a walks the entries of level i, up to
                ' TopTrimON_Level(i). Level 2, entry 1 gives keys such as "0_2_1_trON".
                For i = 1 To cPanel(0).TopTrim_Gtable_Counter  'Managed the variable of the count level of the G Table.
                    For a = 1 To cPanel(0).TopTrimON_Level(i)
                        ' Unlike the panel and tile loops below, top trim entries are written even
                        ' when their ON value is empty.
                        PrintLine(1, 0 & "_" & i & "_" & a & "_trON=" & cPanel(0).TopTrimOption.ONs(i, a))
                        PrintLine(1, 0 & "_" & i & "_" & a & "_trOD=" & cPanel(0).TopTrimOption.ODs(i, a))
                        PrintLine(1, 0 & "_" & i & "_" & a & "_trOG=" & cPanel(0).TopTrimOption.OGs(i, a))
                        PrintLine(1, 0 & "_" & i & "_" & a & "_trOL=" & cPanel(0).TopTrimOption.OLs(i, a))
                    Next
                Next
            End If

            ' Four panel slots, 0 to 3. A hidden slot writes only its "_Visible" line and none of
            ' its details.
            For t = 0 To 3
                PrintLine(1, t & "_Visible=" & Insidepanel(t).Visible)
                If Insidepanel(t).Visible Then
                    PrintLine(1, t & "_pHeightSTR=" & cPanel(t).pHeightSTR)
                    PrintLine(1, t & "_pType=" & cPanel(t).Type)
                    ' ColorTranslator.ToOle turns the panel colour into an integer OLE colour
                    ' value; the ACAD colour is stored separately on the next line.
                    PrintLine(1, t & "_pColor=" & System.Drawing.ColorTranslator.ToOle(cPanel(t).PanelColor))
                    PrintLine(1, t & "_pColor_ACAD=" & cPanel(t).PanelACADColor)
                    PrintLine(1, t & "_pPartNumber=" & cPanel(t).PartNumber)
                    PrintLine(1, t & "_pFlattened=" & cPanel(t).Flattened)
                    PrintLine(1, t & "_pFrameStyle=" & cPanel(t).panelFrameStyle)
                    PrintLine(1, t & "_pComplete=" & cPanel(t).Complete)
                    PrintLine(1, t & "_pONCounter=" & cPanel(t).FrameON_Counter)

                    ' Per level entry counts come before the sif values, numbered 1 to
                    ' GTable_Counter as for the top trim.
                    PrintLine(1, t & "_pGtableCounter=" & cPanel(t).GTable_Counter)
                    If cPanel(t).GTable_Counter > 0 Then
                        For a = 1 To cPanel(t).GTable_Counter
                            PrintLine(1, t & "_" & a & "_pONGtableCounter=" & cPanel(t).FrameON_Level(a).ToString)
                        Next
                    End If

                    PrintLine(1, t & "_pPD=" & cPanel(t).sifData.PD)
                    PrintLine(1, t & "_pPL=" & cPanel(t).sifData.PL)
                    PrintLine(1, t & "_pWT=" & cPanel(t).sifData.WT)
                    PrintLine(1, t & "_pPZ=" & cPanel(t).sifData.PZ)
                    PrintLine(1, t & "_pIM=" & cPanel(t).sifData.IM)
                    PrintLine(1, t & "_pCG=" & cPanel(t).sifData.CG)
                    PrintLine(1, t & "_pVO=" & cPanel(t).sifData.VO)
                    'sif Level of P
                    If cPanel(t).GTable_Counter > 0 Then
                        For i = 1 To cPanel(t).GTable_Counter  'Managed the variable of the count level of the G Table.
                            For a = 1 To cPanel(t).FrameON_Level(i)
                                ' An entry with an empty ON value is skipped, so fewer entries can
                                ' be written than the level counts above list.
                                If cPanel(t).sifData.ONs(i, a) <> "" Then
                                    PrintLine(1, t & "_" & i & "_" & a & "_pON=" & cPanel(t).sifData.ONs(i, a))
                                    PrintLine(1, t & "_" & i & "_" & a & "_pOriginalOn=" & cPanel(t).sifData.OriginalON(i, a))
                                    PrintLine(1, t & "_" & i & "_" & a & "_pOD=" & cPanel(t).sifData.ODs(i, a))
                                    PrintLine(1, t & "_" & i & "_" & a & "_pOG=" & cPanel(t).sifData.OGs(i, a))
                                    PrintLine(1, t & "_" & i & "_" & a & "_pOL=" & cPanel(t).sifData.OLs(i, a))
                                End If
                            Next
                        Next
                    End If

                    ' Door swing and handle are saved only for the main panel, slot 0, and only
                    ' when it is a door.
                    If t = 0 Then
                        If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door Then
                            PrintLine(1, 0 & "_" & "pDoorSwingRight=" & cPanel(0).DoorSwingRight)
                            PrintLine(1, 0 & "_" & "pDoorHandle=" & cPanel(0).DoorHandle)
                        End If
                    End If
                End If
            Next

            PrintLine(1, "")
            'print Tile Information
            PrintLine(1, "[Tiles]")

            ' Fifteen tile slots, 0 to 14. Only placed tiles are written, and nothing marks empty
            ' slots.
            For t = 0 To 14
                With cTile(t)
                    If .Placed Then

                        ' Placed tiles of the eight glazed back and corridor back types are also
                        ' left out, so the tPlaced value written below is always True.
                        If Not .Type = TormeNex.TileTypes.Architectural_Glazed_Corridor_Back And _
                         Not .Type = TormeNex.TileTypes.Architectural_Glazed_Back And _
                         Not .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Back And _
                         Not .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back And _
                         Not .Type = TormeNex.TileTypes.Double_Glazed_Back And _
                         Not .Type = TormeNex.TileTypes.Double_Glaze_Corridor_Back And _
                         Not .Type = TormeNex.TileTypes.Glazed_Back And _
                         Not .Type = TormeNex.TileTypes.Glazed_Corridor_Back Then

                            PrintLine(1, "Tile_" & t & "_tPlaced=" & .Placed)
                            PrintLine(1, "Tile_" & t & "_tSpecialWidth=" & .Specials.sWidth)
                            PrintLine(1, "Tile_" & t & "_tSpecialCustomerRequest=" & .Specials.sCustomerRequest)
                            ' The key text includes a space before the equals sign, so editing it
                            ' changes the key written to the file.
                            PrintLine(1, "Tile_" & t & "_tSpecialListPrice =" & .Specials.sListPrice)
                            PrintLine(1, "Tile_" & t & "_tSpecialPartDescription=" & .Specials.sPartDescription)
                            PrintLine(1, "Tile_" & t & "_tSpecialSIFNote=" & .Specials.sSIFNote)
                            ' This key also ends with a space before the equals sign.
                            PrintLine(1, "Tile_" & t & "_tSpecialReportNote =" & .Specials.sReportNote)
                            PrintLine(1, "Tile_" & t & "_tStackOnLevel=" & .StackOnLevel)
                            PrintLine(1, "Tile_" & t & "_tColor=" & System.Drawing.ColorTranslator.ToOle(.ButtonColor))
                            PrintLine(1, "Tile_" & t & "_tColor_ACAD=" & .ACADColor)
                            PrintLine(1, "Tile_" & t & "_tHeightSTR=" & .HeightSTR)
                            PrintLine(1, "Tile_" & t & "_tLevel=" & .Level)
                            PrintLine(1, "Tile_" & t & "_tLocationSTR=" & .PanelLocation)
                            PrintLine(1, "Tile_" & t & "_tPartNumber=" & .PartNumber)
                            PrintLine(1, "Tile_" & t & "_tType=" & .Type)
                            PrintLine(1, "Tile_" & t & "_tPattern=" & .Patterns)
                            PrintLine(1, "Tile_" & t & "_tFinish=" & .FinishStyle)
                            PrintLine(1, "Tile_" & t & "_tFrameStyle=" & .TileFrameStyle)
                            PrintLine(1, "Tile_" & t & "_tIntPowerCnfg=" & .InterationalPowerConfiguration)
                            PrintLine(1, "Tile_" & t & "_tPowerCnfg=" & .PowerConfiguration)
                            PrintLine(1, "Tile_" & t & "_tGlazingFinish=" & .GlazingFinish)
                            PrintLine(1, "Tile_" & t & "_tVerticalPosition=" & .VeritcalPosition)
                            PrintLine(1, "Tile_" & t & "_tWhiteBoardOptions=" & .WhiteBoardOption)

                            'sif values for tile
                            PrintLine(1, "Tile_" & t & "_tPD=" & .sifData.PD)
                            PrintLine(1, "Tile_" & t & "_tPl=" & .sifData.PL)
                            PrintLine(1, "Tile_" & t & "_tWT=" & .sifData.WT)
                            PrintLine(1, "Tile_" & t & "_tPZ=" & .sifData.PZ)
                            PrintLine(1, "Tile_" & t & "_tIM=" & .sifData.IM)
                            PrintLine(1, "Tile_" & t & "_tCG=" & .sifData.CG)
                            PrintLine(1, "Tile_" & t & "_tVO=" & .sifData.VO)
                            ' The tile counters and per level counts follow the same scheme as the
                            ' panels, prefixed with "Tile_" and the slot index.
                            PrintLine(1, "Tile_" & t & "_tONCounter=" & .TileON_Counter)
                            PrintLine(1, "Tile_" & t & "_tGtableCounter=" & .GTable_Counter)
                            If .GTable_Counter > 0 Then
                                For a = 1 To .GTable_Counter
                                    PrintLine(1, "Tile_" & t & "_" & a & "_tONGtableCounter=" & .TileON_Level(a))
                                Next
                            End If
                            If .GTable_Counter > 0 Then
                                For i = 1 To .GTable_Counter
                                    For a = 1 To .TileON_Level(i)
                                        ' As with panels, tile entries with an empty ON value are
                                        ' not written.
                                        If .sifData.ONs(i, a) <> "" Then
                                            PrintLine(1, "Tile_" & t & "_" & i & "_" & a & "_tON=" & .sifData.ONs(i, a))
                                            PrintLine(1, "Tile_" & t & "_" & i & "_" & a & "_tOD=" & .sifData.ODs(i, a))
                                            PrintLine(1, "Tile_" & t & "_" & i & "_" & a & "_tOG=" & .sifData.OGs(i, a))
                                            PrintLine(1, "Tile_" & t & "_" & i & "_" & a & "_tOL=" & .sifData.OLs(i, a))
                                        End If
                                    Next
                                Next
                            End If

                            ' Complete is the last key written for each tile.
                            PrintLine(1, "Tile_" & t & "_tComplete=" & .Complete)
                        End If
                    End If
                End With
            Next

            PrintLine(1, "")
            PrintLine(1, "[Color]")
            ' Ten colour slots, numbered 1 to 10. Each writes its OLE colour value and its text
            ' from the paired ColorColor and ColorText arrays.
            For t = 1 To 10
                PrintLine(1, "Color_" & t & "_Color=" & System.Drawing.ColorTranslator.ToOle(ColorColor(t)))
                PrintLine(1, "Color_" & t & "_Text=" & ColorText(t))
            Next

            ' Closing the file writes out everything buffered before the list and status bar
            ' report the save.
            FileClose(1)
            lstTypesList.Refresh()
            Call Status_Text_Icon(StatusBar, "File saved.", Nothing)

        Catch ex As Exception
            ' Shows both the message and the full exception text, including the stack trace.
            MsgBox(ex.Message & vbCr & ex.ToString, MsgBoxStyle.Information, "Save Pty File")

            ' Closes file number 1 here too, so a failed save does not leave it open for the next
            ' call.
            FileClose(1)

            Me.Cursor = System.Windows.Forms.Cursors.Default
            Save_PTY = False
            Exit Function
        End Try

        ' Reached only after the whole file was written without an exception.
        Return True
    End Function
End Class
