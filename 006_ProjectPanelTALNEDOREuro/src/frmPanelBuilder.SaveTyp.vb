' Writes one ".typ" text file per accepted panel width (40 to 150 in steps of 10) into a chosen
' folder, and offers two checks for whether a baseboard tile is placed on the outside or the
' inside of the panel. Save_TYP first optionally deletes older width files, then rebuilds and
' sorts the item-type structure held in typeItem. For each width it writes a type header, the item
' records with their option lines, the stacking and top trim items, and then part records for
' visible inside panels, placed tiles and the top trim. All output is read from the form's cPanel,
' cTile, Insidepanel and typeItem state, so these must be filled before saving.
Imports Tekla.Structures.PanelsInterface.PanelBuilderLib
Imports Panels_DragButton
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "SavingRoutine"
    ''' <summary>
    ''' Returns True once every width has been handled, and False on an empty path or on any
    ''' exception. If no width passes WidthOK, nothing is written and the result is still True,
    ''' because the empty-path check only runs for an accepted width.
    ''' </summary>
    Private Function Save_TYP(ByVal filePath As String) As Boolean
        'Save Typ updated 1.0.5
        Dim tpFileName As String
        Dim tmpWidth As Integer
        ' One file number serves every width file; it is closed before each open and again at the
        ' end of each width pass.
        Dim fNum As Integer = FreeFile()
        Try
            ' With ReplaceExistingFile set, every accepted width's file is removed before anything
            ' is rebuilt. For example, width 60 with a type name of "ABC" removes
            ' "<path>\60ABC.typ".
            If ReplaceExistingFile Then
                For tmpWidth = 40 To 150 Step 10
                    If WidthOK(tmpWidth) Then
                        tpFileName = filePath & "\" & tmpWidth & strPanelTypeName & ".typ"
                        If Dir(tpFileName, FileAttribute.Normal) <> "" Then Kill(tpFileName)
                    End If
                Next
            End If
            ' The count is reset to -1 so LoadElementTypes refills the item list from empty. The
            ' write loop below runs 0 To itemTypeCount, so if nothing is loaded, no item records
            ' are written. SLCounter is taken before loading and bounds the option-slot loop for
            ' every item.
            typeItem.itemTypeCount = -1
            typeItem.SLCounter = typeItem.FindSLCounter()
            LoadElementTypes()
            typeItem.SortItemTypeStructure()
            ' This is the same width range as the delete loop, so up to 12 files can be written,
            ' one per width that WidthOK accepts.
            For tmpWidth = 40 To 150 Step 10
                If WidthOK(tmpWidth) Then
                    'Write to text file, if user chooses to overwrite - ignore any existing file.
                    tpFileName = filePath & "\" & tmpWidth & strPanelTypeName & ".typ"
                    If filePath = "" Then
                        MsgBox("No file path specified to save to.", CType((MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation), MsgBoxStyle), "  No Save Path Specified")
                        Return False
                    End If
                    ' An existing file for this width is removed even when ReplaceExistingFile is
                    ' off, so each width file is always written fresh.
                    If Dir(tpFileName, FileAttribute.Normal) <> "" Then Kill(tpFileName)
                    'Write all the information to the newly created title file.
                    FileClose(fNum)
                    FileOpen(fNum, tpFileName, OpenMode.Output)
                    PrintLine(fNum, "TP=TYPE")
                    PrintLine(fNum, "TPN=" & mDeclare.strPanelTypeName)
                    PrintLine(fNum, "TPD=" & cPanel(0).TypeDescription)
                    PrintLine(fNum, "TMC=" & mDeclare.CatalogCode)
                    PrintLine(fNum, "TMV=")
                    PrintLine(fNum, "TME=")
                    ' When the base panel cPanel(0) has no type, the frame and heights in the
                    ' header come from cPanel(1) instead. The total height is converted to an
                    ' integer through ConvertStrToInt.
                    If cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
                        PrintLine(fNum, "TFR=" & cPanel(1).TFR)
                        PrintLine(fNum, "THT=" & cPanel(1).pHeightSTR)
                        PrintLine(fNum, "TTH=" & mPanelBuilder.ConvertStrToInt(cPanel(1).pHeightTotalSTR))
                    Else
                        PrintLine(fNum, "TFR=" & cPanel(0).TFR)
                        PrintLine(fNum, "THT=" & cPanel(0).pHeightSTR)
                        PrintLine(fNum, "TTH=" & mPanelBuilder.ConvertStrToInt(cPanel(0).pHeightTotalSTR))
                    End If
                    PrintLine(fNum, "")
                    'Loop thru all the items in the tStruct
                    For i1 = 0 To typeItem.itemTypeCount
                        Dim iTypes = typeItem.iType
                        With iTypes(i1)
                            PrintLine(fNum, "IT=" & .IT)
                            PrintLine(fNum, "ITP=" & .ITP)
                            PrintLine(fNum, "ITD=" & .ITD)
                            PrintLine(fNum, "IOR=" & CStr(.IOR))
                            PrintLine(fNum, "ISD=" & .ISD)
                            PrintLine(fNum, "IHT=" & .IHT)
                            PrintLine(fNum, "IFR=" & .IFR)
                            PrintLine(fNum, "IFS=" & .IFS)
                            PrintLine(fNum, "IMG=" & .IMG)
                            PrintLine(fNum, "ICG=" & .ICG)
                            'loop thru all the attributes for that item type
                            If Not (.SO Is Nothing) Then
                                For ii As Integer = 1 To typeItem.SLCounter
                                    With .SO(ii)
                                        If Not (.ISL Is Nothing) Then
                                            PrintLine(fNum, "ISL=" & .ISL)
                                            PrintLine(fNum, "IOG=" & .IOG)
                                            PrintLine(fNum, "ION=" & .ION)
                                            PrintLine(fNum, "IOD=" & .IOD)
                                            PrintLine(fNum, "IOP=" & .IOP)
                                            PrintLine(fNum, "END=" & .soEND)
                                        End If
                                    End With
                                Next
                                'final ending attribute for item type
                                PrintLine(fNum, "END=" & .itEND)
                            Else
                                PrintLine(fNum, "END=" & .itEND)
                            End If
                            PrintLine(fNum, "")
                        End With
                    Next
                    'on the top of everything needed- StackOnTopLevel. If TopLevel has toptrim, continue with IT=ITEM
                    If cPanel(0).Type <> cTALNEDORPanel.PanelTypes.PT_None Then
                        PrintLine(fNum, "IT=ITEM")
                        If cPanel(0).StackOnCount = 0 Then
                            PrintLine(fNum, "IOR=" & CStr(FindTheTopLevel() + 1 + 1))
                            'This is for offset point. (10) ISD=1, Nothing (HalfHeight). (0)ISD=2
                            PrintLine(fNum, "ISD=2")
                            PrintLine(fNum, "IHT=0")
                        Else
                            PrintLine(fNum, "IOR=" & CStr(FindAddOnTopLevel(cPanel(0).StackOnCount) + 1))
                            PrintLine(fNum, "IHT=" & cPanel(cPanel(0).StackOnCount).pHeightSTR)
                        End If
                        PrintLine(fNum, "IFR=0")
                        PrintLine(fNum, "IFS=0")
                        PrintLine(fNum, "IMG=")
                        PrintLine(fNum, "END=IT")
                        PrintLine(fNum, "")
                        'Toptrim is not None
                        If cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then
                            PrintLine(fNum, "IT=ITEM")
                            PrintLine(fNum, "ITP=" & lblTopTrim.Text.Substring(0, lblTopTrim.Text.Length - 2))
                            PrintLine(fNum, "ITD=" & strPanelToptrimDesc)
                            PrintLine(fNum, "IOR=" & CStr(FindAddOnTopLevel(cPanel(0).StackOnCount) + 2))
                            PrintLine(fNum, "ISD=2")
                            PrintLine(fNum, "IHT=4.00")
                            PrintLine(fNum, "IFR=")
                            PrintLine(fNum, "IFS=")
                            PrintLine(fNum, "IMG=")
                            PrintLine(fNum, "ICG=")
                            ' Option records run over each table from 1 to TopTrim_Gtable_Counter
                            ' and each level from 1 to that table's TopTrimON_Level. ISL is
                            ' written as level - 1, so the slots come out zero-based.
                            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                                For i1 = 1 To cPanel(0).TopTrim_Gtable_Counter
                                    For i2 = 1 To cPanel(0).TopTrimON_Level(i1)
                                        With cPanel(0).TopTrimOption
                                            PrintLine(fNum, "ISL=" & i2 - 1)
                                            PrintLine(fNum, "IOG=" & .OGs(i1, i2))
                                            PrintLine(fNum, "ION=" & .ONs(i1, i2))
                                            PrintLine(fNum, "IOD=" & .ODs(i1, i2))
                                            PrintLine(fNum, "IOP=" & .OLs(i1, i2))
                                            PrintLine(fNum, "END=ISL")
                                        End With
                                    Next
                                Next
                            End If
                            PrintLine(fNum, "END=IT")
                        Else
                            ' Without a top trim, a placeholder item "~" with fixed values still
                            ' takes the same level as a real trim would.
                            PrintLine(fNum, "IT=ITEM")
                            PrintLine(fNum, "ITP=~")
                            PrintLine(fNum, "ITD=None")
                            PrintLine(fNum, "IOR=" & CStr(FindAddOnTopLevel(cPanel(0).StackOnCount) + 2))
                            PrintLine(fNum, "ISD=2")
                            PrintLine(fNum, "IHT=4.0")
                            PrintLine(fNum, "IFR=1")
                            PrintLine(fNum, "IFS=1")
                            PrintLine(fNum, "IMG=00203244")
                            PrintLine(fNum, "ICG=00203244")
                            PrintLine(fNum, "END=IT")
                        End If
                    End If
                    'Final ending attributes for type file
                    PrintLine(fNum, "END=TP")
                    PrintLine(fNum, "")
                    'Panels module - skip inside panel if type is panels & TopCap.
                    Dim tmpPanel As cTALNEDORPanel
                    Dim tmpTile As TSTPAD
                    Dim i As Integer
                    ' Panel records start at cPanel(1) when the base panel has a type or is
                    ' visible; otherwise cPanel(1) is skipped and they start at cPanel(2). Of
                    ' panels up to 4, only those whose Insidepanel entry is visible are written.
                    If cPanel(0).Type <> cTALNEDORPanel.PanelTypes.PT_None Or cPanel(0).Visible Then
                        i = 1
                    Else
                        i = 2
                    End If
                    For p = i To 4
                        If Insidepanel(p).Visible Then
                            tmpPanel = cPanel(p)
                            ' The part number is resolved per width, so each width file gets its
                            ' own part numbers.
                            PrintLine(fNum, "PN=" & mPanelBuilder.FindPartNumber_Full(tmpPanel.PartNumber, tmpWidth))
                            PrintLine(fNum, "MC=" & mDeclare.CatalogCode)
                            PrintLine(fNum, "QT=1")
                            PrintLine(fNum, "PL=" & CStr(tmpPanel.sifdata.PL))
                            PrintLine(fNum, "PZ=" & tmpPanel.sifdata.PZ)
                            ' ON/OD pairs are written per table and per level, following the same
                            ' nesting as the top trim options.
                            If tmpPanel.GTable_Counter > 0 Then
                                For pN1 = 1 To tmpPanel.GTable_Counter
                                    For pN2 = 1 To tmpPanel.FrameON_Level(pN1)
                                        PrintLine(fNum, "ON=" & tmpPanel.sifdata.ONs(pN1, pN2))
                                        PrintLine(fNum, "OD=" & tmpPanel.sifdata.ODs(pN1, pN2))
                                    Next
                                Next
                            End If
                            PrintLine(fNum, "")
                            tmpPanel = Nothing
                        End If
                    Next
                    'Pad module
                    For i = 0 To 14      'Skip panel back.
                        tmpTile = cTile(i)
                        If tmpTile.Placed AndAlso tmpTile.Type <> TSTPAD.TileTypes.Open_Back And tmpTile.Type <> TSTPAD.TileTypes.Glazed_Back And tmpTile.Type <> TSTPAD.TileTypes.Architectural_Glazed_Back Then
                            PrintLine(fNum, "PN=" & mPanelBuilder.FindPartNumber_Full(tmpTile.PartNumber, tmpWidth))
                            PrintLine(fNum, "MC=" & mDeclare.CatalogCode)
                            PrintLine(fNum, "QT=1")
                            PrintLine(fNum, "PZ=" & tmpTile.sifData.PZ)
                            If tmpTile.GTable_Counter > 0 Then
                                For pN1 = 1 To tmpTile.GTable_Counter
                                    For pN2 = 1 To tmpTile.TileON_Level(pN1)
                                        PrintLine(fNum, "ON=" & tmpTile.sifData.ONs(pN1, pN2))
                                        PrintLine(fNum, "OD=" & tmpTile.sifData.ODs(pN1, pN2))
                                    Next
                                Next
                            End If
                            PrintLine(fNum, "")
                        End If
                        tmpTile = Nothing
                    Next
                    'TopTrim Module
                    If cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then
                        PrintLine(fNum, "PN=" & mPanelInfo.FindPartNumber_TopTrim(cPanel(0).TopTrim, tmpWidth))
                        PrintLine(fNum, "MC=" & mDeclare.CatalogCode)
                        PrintLine(fNum, "QT=1")
                        PrintLine(fNum, "PZ=" & cPanel(0).TopTrimOption.PZ)
                        If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                            For pN1 = 1 To cPanel(0).TopTrim_Gtable_Counter
                                For pN2 = 1 To cPanel(0).TopTrimON_Level(pN1)
                                    PrintLine(fNum, "ON=" & cPanel(0).TopTrimOption.ONs(pN1, pN2))
                                    PrintLine(fNum, "OD=" & cPanel(0).TopTrimOption.ODs(pN1, pN2))
                                Next
                            Next
                        End If
                    End If
                End If
                'We are done, close the file.
                FileClose(fNum)
            Next
        Catch ex As Exception
            ' On any error the current file is closed and the full exception text is shown. Files
            ' already written for earlier widths stay on disk.
            FileClose(fNum)
            MsgBox(ex.Message + ex.ToString, MsgBoxStyle.Information, "Saving File")
            Return False
        End Try
        Return True
    End Function

#End Region

#Region "Check type before initializing"
    ''' <summary>
    ''' Returns True on the first placed baseboard tile located outside the panel. When none is
    ''' found the loop ends without a Return, so the Boolean default False is returned.
    ''' </summary>
    Private Function BaseboardPlacedOutside() As Boolean
        For i1 As Integer = 0 To 14
            If cTile(i1).Placed AndAlso cTile(i1).Type = TSTPAD.TileTypes.BaseBoard AndAlso cTile(i1).PanelLocation = TSTPAD.PanelLocations.PanelOutside Then
                Return True
            End If
        Next
    End Function


    ''' <summary>
    ''' This is the inside counterpart of the check above: it returns True on the first placed
    ''' baseboard tile located inside the panel, and False by default when none is found.
    ''' </summary>
    Private Function BaseboardPlacedInside() As Boolean
        For i1 As Integer = 0 To 14
            If cTile(i1).Placed And cTile(i1).PanelLocation = TSTPAD.PanelLocations.PanelInside AndAlso cTile(i1).Type = TSTPAD.TileTypes.BaseBoard Then
                Return True
            End If
        Next
    End Function
#End Region


End Class
