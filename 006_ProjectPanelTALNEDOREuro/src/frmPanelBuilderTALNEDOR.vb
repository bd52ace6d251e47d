' Writes SIF text files for the current panel design, one for each width from 40 to 150 in steps
' of 10 that WidthOK accepts. Save_SIF lives in the partial frmPanelBuilder form and reads that
' form's shared state: the cPanel, Insidepanel and cTile arrays, strPanelTypeName, the tag flags
' and strings, CatalogCode and ListPriceTotal. Each file starts with a header, then holds one
' key=value record block per visible panel, per placed tile, for an optional top trim and for a
' raceway. The loop width b goes into the file name, the T1 tag and every part number lookup.
Imports PanelBuilderLib
Imports System.Drawing.Printing
Imports System.IO
Imports DragButtonLib

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Import Settings and Basic Structures"

    ''' <summary>
    ''' Returns True once the width loop finishes, or False if FilePath is empty or any exception is
    ''' caught. Files written for earlier widths before a failure stay on disk.
    ''' </summary>
    Private Function Save_SIF(ByVal FilePath As String) As Boolean

        ' Stays empty unless bool_TAG1 is set, so T1 lines are then written with no value.
        Dim strTag1 As String = ""

        Dim strSIFFileName As String = ""
        ' One legacy VB file number is reused for every width; each file is closed before the next
        ' one is opened on it.
        Dim FileNumber As Integer = FreeFile()

        Dim i, bb, j, b As Integer


        Try
            'first, if the Report/Replace checkbox is checked, strip any exist sif files regarded to current panel
            If ReplaceExistingFile Then
                ' Twelve candidate widths; only those WidthOK accepts are touched. Example: b = 60
                ' with strPanelTypeName "X" gives FilePath\60X.sif.
                For b = 40 To 150 Step 10
                    If WidthOK(b) Then
                        strSIFFileName = FilePath & "\" & b & strPanelTypeName & ".sif"
                        ' Dir returns an empty string when the file is absent, so Kill only runs
                        ' on files that exist.
                        If Dir(strSIFFileName) <> "" Then Kill(strSIFFileName)
                    End If
                Next
            End If

            For b = 40 To 150 Step 10
                'loop for 12 panels
                If WidthOK(b) Then
                    ' Recomputed for each width, e.g. b = 90 gives "90" followed by the panel type
                    ' name.
                    If bool_TAG1 Then
                        strTag1 = b & strPanelTypeName
                    End If
                    strSIFFileName = FilePath & "\" & b & strPanelTypeName & ".sif"
                    ' Checked only after a width passes WidthOK, so it returns before any file is
                    ' written. If no width passes, the function returns True and writes nothing.
                    If FilePath = "" Then
                        MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                        Return False
                    End If

                    If Dir(strSIFFileName) <> "" Then Kill(strSIFFileName)
                    ' Releases the number in case it is still open, so FileOpen does not fail on
                    ' an open handle.
                    FileClose(FileNumber)
                    FileOpen(FileNumber, strSIFFileName, OpenMode.Output)

                    ' The ST and TL header lines appear once per file, ahead of all record blocks.
                    PrintLine(FileNumber, "ST=" & "ProjectPanel for Selrilia Transit - " & strTheProjectName)
                    PrintLine(FileNumber, "TL=" & ListPriceTotal)


                    '2005-7 new:write the panels
                    For j = 0 To 4
                        ' Only visible slots among the five inside panels get a block; every block
                        ' starts with PN, which marks a new item.
                        If Insidepanel(j).Visible = True Then
                            With cPanel(j)
                                ' The stored part number is combined with the current width, so
                                ' each file carries part numbers for its own width.
                                PrintLine(FileNumber, "PN=" & FindPartNumber_Full(.PartNumber, b))
                                PrintLine(FileNumber, "PD=" & .sifdata.PD)
                                PrintLine(FileNumber, "GC=")
                                PrintLine(FileNumber, "T1=" & strTag1)
                                PrintLine(FileNumber, "T2=" & strsifTag2)

                                ' Raceway variants share the T3 label of their base type. Types
                                ' not listed get no T3 line.
                                Select Case .Type
                                    Case cTALNEDORPanel.PanelTypes.Modular_Panel, cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway
                                        PrintLine(FileNumber, "T3=Modular Panel")
                                    Case cTALNEDORPanel.PanelTypes.Super_Panel, cTALNEDORPanel.PanelTypes.Super_Panel_Raceway
                                        PrintLine(FileNumber, "T3=Super Panel")
                                    Case cTALNEDORPanel.PanelTypes.Door_Panel
                                        PrintLine(FileNumber, "T3=Door")
                                    Case cTALNEDORPanel.PanelTypes.AddOn
                                        PrintLine(FileNumber, "T3=AddOn")
                                    Case cTALNEDORPanel.PanelTypes.AddOn_LayIn
                                        PrintLine(FileNumber, "T3=AddOn - LayIn")
                                    Case cTALNEDORPanel.PanelTypes.AddOn_TPM42
                                        PrintLine(FileNumber, "T3=AddOn PE42")
                                End Select

                                PrintLine(FileNumber, "MC=" & CatalogCode)
                                PrintLine(FileNumber, "QT=" & 1)
                                PrintLine(FileNumber, "WT=" & .sifdata.WT)
                                PrintLine(FileNumber, "VO=" & .sifdata.VO)
                                PrintLine(FileNumber, "PL=" & .sifdata.PL)
                                PrintLine(FileNumber, "PZ=" & .sifdata.PZ)
                                PrintLine(FileNumber, "IM=" & .sifdata.IM)
                                PrintLine(FileNumber, "CG=" & .sifdata.CG)
                                ' Option rows are stored as 2D arrays indexed (group, level), both
                                ' starting at 1. Example: counter 2 with FrameON_Level 3 and 1
                                ' writes four ON/OD/OG/OL quads.
                                If .GTable_Counter > 0 Then
                                    '2004
                                    For i = 1 To .GTable_Counter
                                        For bb = 1 To .FrameON_Level(i)
                                            PrintLine(FileNumber, "ON=" & .sifdata.ONs(i, bb))
                                            PrintLine(FileNumber, "OD=" & .sifdata.ODs(i, bb))
                                            PrintLine(FileNumber, "OG=" & .sifdata.OGs(i, bb))
                                            PrintLine(FileNumber, "OL=" & .sifdata.OLs(i, bb))
                                        Next
                                    Next
                                End If
                            End With
                        End If
                    Next

                    'write the tiles
                    For j = 0 To 14
                        ' All fifteen tile slots are scanned, but only placed tiles are written.
                        With cTile(j)
                            If .Placed = True Then
                                PrintLine(FileNumber, "PN=" & FindPartNumber_Full(.PartNumber, b))
                                PrintLine(FileNumber, "PD=" & .sifData.PD)
                                PrintLine(FileNumber, "GC=")
                                PrintLine(FileNumber, "T1=" & strTag1)
                                PrintLine(FileNumber, "T2=" & strsifTag2)
                                If bool_TAG1_IsColor Then
                                    PrintLine(FileNumber, "T3=" & FindTileColorLabel(.ButtonColor, j))
                                Else
                                    If .PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                                        PrintLine(FileNumber, "T3=" & strPanelTypeName & "I" & .Level)
                                    Else
                                        PrintLine(FileNumber, "T3=" & strPanelTypeName & "O" & .Level)
                                    End If
                                End If

                                PrintLine(FileNumber, "MC=" & CatalogCode)
                                PrintLine(FileNumber, "QT=" & 1)
                                PrintLine(FileNumber, "WT=" & .sifData.WT)
                                PrintLine(FileNumber, "VO=" & .sifData.VO)
                                PrintLine(FileNumber, "PL=" & .sifData.PL)
                                PrintLine(FileNumber, "PZ=" & .sifData.PZ)
                                PrintLine(FileNumber, "IM=" & .sifData.IM)
                                PrintLine(FileNumber, "CG=" & .sifData.CG)
                                If .GTable_Counter > 0 Then
                                    '2004
                                    For i = 1 To .GTable_Counter
                                        ' Uses TileON_Level instead of FrameON_Level; otherwise it
                                        ' writes the same group and level layout as the panel
                                        ' options.
                                        For bb = 1 To .TileON_Level(i)
                                            PrintLine(FileNumber, "ON=" & .sifData.ONs(i, bb))
                                            PrintLine(FileNumber, "OD=" & .sifData.ODs(i, bb))
                                            PrintLine(FileNumber, "OG=" & .sifData.OGs(i, bb))
                                            PrintLine(FileNumber, "OL=" & .sifData.OLs(i, bb))
                                        Next
                                    Next
                                End If
                            End If
                        End With
                    Next

                    '2005-7 new:write top trim

                    If cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then
                        ' Top trim comes only from cPanel(0) and is written once per file when its
                        ' value is not N. Only trim R adds a T3 line.
                        PrintLine(FileNumber, "PN=" & FindPartNumber_TopTrim(cPanel(0).TopTrim, b))
                        PrintLine(FileNumber, "PD=" & cPanel(0).TopTrimOption.PD)
                        PrintLine(FileNumber, "GC=")
                        PrintLine(FileNumber, "T1=" & strTag1)
                        PrintLine(FileNumber, "T2=" & strsifTag2)
                        If cPanel(0).TopTrim = cTALNEDORPanel.TopTrims.R Then
                            PrintLine(FileNumber, "T3=Top Trim")
                        End If
                        PrintLine(FileNumber, "MC=" & CatalogCode)
                        PrintLine(FileNumber, "QT=" & 1)
                        PrintLine(FileNumber, "WT=" & cPanel(0).TopTrimOption.WT)
                        PrintLine(FileNumber, "VO=" & cPanel(0).TopTrimOption.VO)
                        PrintLine(FileNumber, "PL=" & cPanel(0).TopTrimOption.PL)
                        PrintLine(FileNumber, "PZ=" & cPanel(0).TopTrimOption.PZ)
                        PrintLine(FileNumber, "IM=" & cPanel(0).TopTrimOption.IM)
                        PrintLine(FileNumber, "CG=" & cPanel(0).TopTrimOption.CG)
                        If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                            '2004
                            For i = 1 To cPanel(0).TopTrim_Gtable_Counter
                                ' Reusing j as the level index is harmless because the tile loop
                                ' over j has already finished.
                                For j = 1 To cPanel(0).TopTrimON_Level(i)
                                    PrintLine(FileNumber, "ON=" & cPanel(0).TopTrimOption.ONs(i, j))
                                    PrintLine(FileNumber, "OD=" & cPanel(0).TopTrimOption.ODs(i, j))
                                    PrintLine(FileNumber, "OG=" & cPanel(0).TopTrimOption.OGs(i, j))
                                    PrintLine(FileNumber, "OL=" & cPanel(0).TopTrimOption.OLs(i, j))
                                Next
                            Next
                        End If
                    End If

                    ' Raceway depends only on cPanel(0).Type. Its part number is built from the
                    ' width, e.g. "MTPR120" for b = 120. GC carries strsifTag2 here, whereas the
                    ' other blocks leave GC empty.
                    If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
                        PrintLine(FileNumber, "PN=" & "MTPR" & b)
                        PrintLine(FileNumber, "MC=" & CatalogCode)
                        PrintLine(FileNumber, "QT=" & 1)
                        PrintLine(FileNumber, "T3=Raceway")
                        PrintLine(FileNumber, "GC=" & strsifTag2)
                        PrintLine(FileNumber, "T1=" & strTag1)
                    End If

                    ' Closing each file before the next width flushes its contents and frees the
                    ' number for reuse.
                    FileClose(FileNumber)
                End If
            Next
            Return True
        Catch ex As Exception
            ' Closes the file that was open when the error occurred, so it is not left held. The
            ' message is shown and False is returned.
            FileClose(FileNumber)
            MsgBox(ex.Message, MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
            Return False
        End Try
    End Function

#End Region

End Class
