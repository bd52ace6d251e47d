' Writes the current panel configuration as one SIF text file per panel width, from 40 to 150 in
' steps of 10. Each file holds a header, then a block of tagged lines for each visible panel, for
' each placed or imported tile other than four back tile types, and for the optional top trim and
' raceway cover. Part numbers are resolved per width through FindPartNumber_Full, so each width's
' file carries its own part numbers. ConfirmFileOverwrite shows frmPrompt and reads the shared
' Cancel flag once the dialog closes.
Option Strict Off
Option Explicit On

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Save SIF File"

    ''' <summary>
    ''' FilePath is a folder, and each file is named width, then strPanelTypeName, then ".sif". For
    ''' width 60 and a type name ABC, the file is FilePath\60ABC.sif. Returns True once every width
    ''' has been handled, or False after showing a message.
    ''' </summary>
    Private Function Save_SIF(ByVal FilePath As String) As Boolean
        Dim sifName As String = ""
        Dim strsifTag1 As String = ""
        ' A single file number is reused for every width, so each file must be closed before the
        ' next width opens it again.
        Dim intsifFileNumber As Integer = FreeFile()
        Dim strTemp As String
        Dim iWidth As Integer, intN As Integer, intOLevel As Integer, iTileLevel As Integer
        Try
            ' Deletes files for all twelve widths up front, including widths that WidthOK rejects
            ' below. Files for sizes that are no longer offered therefore disappear. Without this
            ' flag, those files are left in place.
            If ReplaceExistingFile Then
                For iWidth = 40 To 150 Step 10
                    If Dir(FilePath & "\" & CStr(iWidth) & mDeclare.strPanelTypeName & ".sif") <> "" Then
                        Kill(FilePath & "\" & CStr(iWidth) & mDeclare.strPanelTypeName & ".sif")
                    End If
                Next
            End If
            For iWidth = 40 To 150 Step 10
                ' save only if exist this size
                If WidthOK(iWidth) Then
                    ' strsifTag1 is never cleared, so T1 stays empty unless bool_TAG1 is set. When
                    ' it is set, T1 holds the width plus the type name, for example 60ABC.
                    If bool_TAG1 Then
                        strsifTag1 = CStr(iWidth) & mDeclare.strPanelTypeName
                    End If
                    sifName = FilePath & "\" & CStr(iWidth) & mDeclare.strPanelTypeName & ".sif"
                    If sifName = "" Then
                        MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                        Return False
                    End If
                    ' A file that already exists for an accepted width is always removed before
                    ' rewriting, whatever ReplaceExistingFile says.
                    If Dir(sifName) <> "" Then
                        Kill(sifName)
                    End If
                    ' Releases the shared number in case it is still open from an earlier pass
                    ' before it is opened for output.
                    FileClose(intsifFileNumber)
                    FileOpen(intsifFileNumber, sifName, OpenMode.Output)
                    ' The header is written once per file: ST carries the project name and TL
                    ' carries the list price total.
                    PrintLine(intsifFileNumber, "ST=ProjectPanel for Selrilia T/O/S - " & mDeclare.strTheProjectName)
                    PrintLine(intsifFileNumber, "TL=" & ListPriceTotal)
                    ' Panel slots 0 to 4 are written only when their matching Insidepanel control
                    ' is visible. Hidden slots add nothing to the file.
                    For intN = 0 To 4
                        If Insidepanel(intN).Visible Then
                            With mDeclare.cPanel(intN)
                                ' Each item block follows one fixed order: PN, PD, an empty GC,
                                ' T1, T2, T3, MC, QT=1, then WT to CG, then the repeating option
                                ' lines.
                                PrintLine(intsifFileNumber, "PN=" & FindPartNumber_Full(.PartNumber, iWidth))
                                PrintLine(intsifFileNumber, "PD=" & .sifData.PD)
                                PrintLine(intsifFileNumber, "GC=")
                                PrintLine(intsifFileNumber, "T1=" & strsifTag1)
                                PrintLine(intsifFileNumber, "T2=" & strsifTag2)
                                ' A panel type that is not listed here gets no T3 line at all, so
                                ' its block is one line shorter.
                                Select Case .Type
                                    Case cGaldaLinPanel.PanelTypes.Power_Panel
                                        PrintLine(intsifFileNumber, "T3=Power Panel")
                                    Case cGaldaLinPanel.PanelTypes.Modular_Power_Panel
                                        PrintLine(intsifFileNumber, "T3=Modular Power Panel")
                                    Case cGaldaLinPanel.PanelTypes.Super_Panel
                                        PrintLine(intsifFileNumber, "T3=Super Panel")
                                    Case cGaldaLinPanel.PanelTypes.Door_Panel
                                        PrintLine(intsifFileNumber, "T3=Door")
                                    Case cGaldaLinPanel.PanelTypes.AddOn
                                        PrintLine(intsifFileNumber, "T3=AddOn")
                                    Case cGaldaLinPanel.PanelTypes.Cable_LayIn
                                        PrintLine(intsifFileNumber, "T3=Cable Module")
                                    Case cGaldaLinPanel.PanelTypes.Over_Panel
                                        PrintLine(intsifFileNumber, "T3=Over Panel")
                                End Select
                                PrintLine(intsifFileNumber, "MC=" & mDeclare.CatalogCode)
                                PrintLine(intsifFileNumber, "QT=1")
                                PrintLine(intsifFileNumber, "WT=" & .sifData.WT)
                                PrintLine(intsifFileNumber, "VO=" & .sifData.VO)
                                PrintLine(intsifFileNumber, "PL=" & .sifData.PL)
                                PrintLine(intsifFileNumber, "PZ=" & .sifData.PZ)
                                PrintLine(intsifFileNumber, "IM=" & .sifData.IM)
                                PrintLine(intsifFileNumber, "CG=" & .sifData.CG)
                                ' For each level from 1 to GTable_Counter, FrameON_Level(level)
                                ' sets of ON/OD/OG/OL lines are written. For example, a counter of
                                ' 2 with FrameON_Level(1)=3 and FrameON_Level(2)=1 gives 4 sets,
                                ' which is 16 lines. Both indexes start at 1.
                                If .GTable_Counter > 0 Then
                                    For iTileLevel = 1 To .GTable_Counter
                                        For intOLevel = 1 To .FrameON_Level(iTileLevel)
                                            PrintLine(intsifFileNumber, "ON=" & .sifData.ONs(iTileLevel, intOLevel))
                                            PrintLine(intsifFileNumber, "OD=" & .sifData.ODs(iTileLevel, intOLevel))
                                            PrintLine(intsifFileNumber, "OG=" & .sifData.OGs(iTileLevel, intOLevel))
                                            PrintLine(intsifFileNumber, "OL=" & .sifData.OLs(iTileLevel, intOLevel))
                                        Next
                                    Next
                                End If
                            End With
                        End If
                    Next
                    ' Tile slots 0 to 14 are scanned, and only tiles marked Placed or Imported
                    ' count.
                    For intN = 0 To 14
                        With mDeclare.cTile(intN)
                            If .Placed Or .Imported Then
                                ' The four back types listed here are skipped entirely and produce
                                ' no block.
                                If Not .Type = GaldaLinPAD.TileTypes.Pass_Through_Back And Not .Type = GaldaLinPAD.TileTypes.Architectural_Glazed_Back And Not .Type = GaldaLinPAD.TileTypes.Glazed_Centered_Back And Not .Type = GaldaLinPAD.TileTypes.Glazed_Double_Back Then
                                    PrintLine(intsifFileNumber, "PN=" & FindPartNumber_Full(.PartNumber, iWidth))
                                    PrintLine(intsifFileNumber, "PD=" & .sifData.PD)
                                    PrintLine(intsifFileNumber, "GC=")
                                    PrintLine(intsifFileNumber, "T1=" & strsifTag1)
                                    PrintLine(intsifFileNumber, "T2=" & strsifTag2)
                                    If bool_TAG3_IsColor Then
                                        PrintLine(intsifFileNumber, "T3=" & FindTileColorLabel(.ButtonColor, intN))
                                    Else
                                        If .PanelLocation = GaldaLinPAD.PanelLocations.PanelInside Then
                                            PrintLine(intsifFileNumber, "T3=" & mDeclare.strPanelTypeName & "I" & CStr(.Level))
                                        Else
                                            PrintLine(intsifFileNumber, "T3=" & mDeclare.strPanelTypeName & "O" & CStr(.Level))
                                        End If
                                    End If
                                    PrintLine(intsifFileNumber, "MC=" & mDeclare.CatalogCode)
                                    PrintLine(intsifFileNumber, "QT=1")
                                    PrintLine(intsifFileNumber, "WT=" & .sifData.WT)
                                    PrintLine(intsifFileNumber, "VO=" & .sifData.VO)
                                    PrintLine(intsifFileNumber, "PL=" & .sifData.PL)
                                    PrintLine(intsifFileNumber, "PZ=" & .sifData.PZ)
                                    PrintLine(intsifFileNumber, "IM=" & .sifData.IM)
                                    PrintLine(intsifFileNumber, "CG=" & .sifData.CG)
                                    If .GTable_Counter > 0 Then
                                        For iTileLevel = 1 To .GTable_Counter
                                            ' This is the same option layout as for panels, but
                                            ' the per-level count comes from TileON_Level.
                                            For intOLevel = 1 To .TileON_Level(iTileLevel)
                                                PrintLine(intsifFileNumber, "ON=" & .sifData.ONs(iTileLevel, intOLevel))
                                                PrintLine(intsifFileNumber, "OD=" & .sifData.ODs(iTileLevel, intOLevel))
                                                PrintLine(intsifFileNumber, "OG=" & .sifData.OGs(iTileLevel, intOLevel))
                                                PrintLine(intsifFileNumber, "OL=" & .sifData.OLs(iTileLevel, intOLevel))
                                            Next
                                        Next
                                    End If
                                End If
                            End If
                        End With
                    Next
                    ' Only cPanel(0) is checked for top trim. Any trim other than N adds one
                    ' block, and its data comes from TopTrimOption rather than sifData.
                    If cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N Then
                        PrintLine(intsifFileNumber, "PN=" & FindPartNumber_Full(cPanel(0).TopTrimPartnumber, iWidth))
                        PrintLine(intsifFileNumber, "PD=" & cPanel(0).TopTrimOption.PD)
                        PrintLine(intsifFileNumber, "GC=")
                        PrintLine(intsifFileNumber, "T1=" & strsifTag1)
                        PrintLine(intsifFileNumber, "T2=" & strsifTag2)
                        PrintLine(intsifFileNumber, "T3=" & ConvertTopTrim_STR(cPanel(0).TopTrim))
                        PrintLine(intsifFileNumber, "MC=" & mDeclare.CatalogCode)
                        PrintLine(intsifFileNumber, "QT=1")
                        PrintLine(intsifFileNumber, "WT=" & cPanel(0).TopTrimOption.WT)
                        PrintLine(intsifFileNumber, "VO=" & cPanel(0).TopTrimOption.VO)
                        PrintLine(intsifFileNumber, "PL=" & cPanel(0).TopTrimOption.PL)
                        PrintLine(intsifFileNumber, "PZ=" & cPanel(0).TopTrimOption.PZ)
                        PrintLine(intsifFileNumber, "IM=" & cPanel(0).TopTrimOption.IM)
                        PrintLine(intsifFileNumber, "CG=" & cPanel(0).TopTrimOption.CG)
                        If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                            For iTileLevel = 1 To cPanel(0).TopTrim_Gtable_Counter
                                ' intN is free to reuse as the option counter here because the
                                ' panel and tile loops have already finished.
                                For intN = 1 To cPanel(0).TopTrimON_Level(iTileLevel)
                                    PrintLine(intsifFileNumber, "ON=" & cPanel(0).TopTrimOption.ONs(iTileLevel, intN))
                                    PrintLine(intsifFileNumber, "OD=" & cPanel(0).TopTrimOption.ODs(iTileLevel, intN))
                                    PrintLine(intsifFileNumber, "OG=" & cPanel(0).TopTrimOption.OGs(iTileLevel, intN))
                                    PrintLine(intsifFileNumber, "OL=" & cPanel(0).TopTrimOption.OLs(iTileLevel, intN))
                                Next
                            Next
                        End If
                    End If
                    ' The raceway cover block is shorter than the others. It has a fixed PD, an
                    ' empty T3, and ends at QT, with no WT to CG lines and no option lines.
                    If cPanel(0).RacewayCover Then
                        PrintLine(intsifFileNumber, "PN=" & FindPartNumber_Full(cPanel(0).RacewayPartNumber, iWidth))
                        PrintLine(intsifFileNumber, "PD=Raceway Cover")
                        PrintLine(intsifFileNumber, "GC=")
                        PrintLine(intsifFileNumber, "T1=" & strsifTag1)
                        PrintLine(intsifFileNumber, "T2=" & strsifTag2)
                        PrintLine(intsifFileNumber, "T3=")
                        PrintLine(intsifFileNumber, "MC=" & mDeclare.CatalogCode)
                        PrintLine(intsifFileNumber, "QT=1")
                    End If
                End If
                ' Runs for every width, including widths that WidthOK skipped, so the shared
                ' number is released before the next iteration.
                FileClose(intsifFileNumber)
            Next
        Catch e As Exception
            FileClose(intsifFileNumber)
            MsgBox(e.Message, MsgBoxStyle.Information, "Save sif file")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Shows frmPrompt modally, with txt as its caption and a message built from strPanelTypeName.
    ''' The result depends on Cancel as it stands after the dialog closes: True means the caller may
    ''' proceed.
    ''' </summary>
    Private Function ConfirmFileOverwrite(ByVal fileName As String, ByVal txt As String) As Boolean
        With frmPrompt
            .Text = txt
            .lblPrompt.Text = "The file '""" & mDeclare.strPanelTypeName & """ already exists."
            .ShowDialog()
        End With
        ' Cancel is read only after ShowDialog returns, so the dialog has to set it before closing
        ' for a refusal to register.
        If Cancel Then Return False
        Return True
    End Function

#End Region

End Class
