' Writes a panel's symbol definition file as sectioned text: a [Global] header, then [Sym_n]
' sections that alternate 2D and 3D, with the 2D sections followed by their [Attr_n_k] sections.
' FindInsideOutsideTiles runs first and fills the tile lookup arrays that the 3D branch reads. The
' allowed widths set the symbol count. Length is shared across loop passes: it starts at the first
' allowed width and moves to the next allowed width only after a 3D section is written, so each
' 2D/3D pair uses the same width. All output goes through legacy file number 1, which is opened
' here and closed at the end or on error.
Imports System.IO
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FilePath must be non-empty; an existing file is deleted first only when ReplaceExistingFile
    ''' is set.
    ''' </summary>
    Private Sub Save_MSB(ByVal FilePath As String)
        Dim Length As Double
        Dim strValue As String, strPrompt As String, strAttribType As String, strDefault As String
        Dim i As Integer
        Dim PDim As Double
        Dim AttrCounter As Int16
        ' Used as the layer code of attribute slot 3 in the 17-attribute layout.
        Dim Panel2DCode As String = CatalogCode & "_PanelBuilder_2D-999"
        Dim Panel3dCode As String = CatalogCode & "_PanelBuilder_3D-999"
        Dim TileCounter As Integer
        Dim tempattr As Int16
        Dim PanelsStackedMSB As Integer, TilesStackedMSB As Integer
        Dim tempcomp As Int16
        Dim NumSym As Integer, Counter1 As Integer, LoopCounter_MSBTile As Integer
        Dim TextAlignPoint As String
        Dim cnt As Integer
        Dim TheTextInfo As String
        Dim TextAlignment As String
        Dim HAlign As String
        Dim VAlign As String
        ' Any exception shows its message and stack text, closes file 1 and resets the cursor.
        ' Sections already written stay in the file.
        Try
            'PPS Test tiles
            'Updated 4/6/09

            FindInsideOutsideTiles()

            ' Checked before anything is opened, so an empty path writes nothing.
            If FilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Exit Sub
            End If
            ' Both operands are evaluated because And does not short-circuit.
            If File.Exists(FilePath) And ReplaceExistingFile Then
                Kill(FilePath)
            End If

            ' Releases file number 1 in case an earlier save left it open, so FileOpen can take
            ' that number again.
            FileClose(1)
            FileOpen(1, FilePath, OpenMode.Output)

            'Panel Width
            NumSym = 0
            'MSB
            If MakeSpecial() Then
                ' A special width yields one width, which becomes one 2D/3D pair after doubling
                ' below.
                NumSym = 1
            Else
                ' Counts how many of the eleven widths 60, 70, ..., 160 pass WidthOK.
                For i = 60 To 160 Step 10
                    If WidthOK(i) Then
                        NumSym = NumSym + 1
                    End If
                Next
            End If
            ' Each width gets a 2D symbol and a 3D symbol. Example: if only 60, 80 and 120 pass,
            ' NumSym becomes 3 then 6, giving Sym_1 2D@60, Sym_2 3D@60, Sym_3 2D@80, Sym_4 3D@80,
            ' and so on.
            NumSym = NumSym * 2
            ' The loop bound is the same doubled count that is written as NumSym in the header.
            LoopCounter_MSBTile = NumSym

            If MakeSpecial() Then
                ' With a special width, Length stays fixed for every section.
                Length = SpecialWidth()
            Else
                ' Takes the first passing width as the starting Length. If none passes, NumSym is
                ' 0 and no [Sym_n] section is written.
                For i = 60 To 160 Step 10
                    If WidthOK(i) Then
                        Length = i
                        Exit For
                    End If
                Next
            End If
            ' The depth is fixed at 3. It is written as PD and passed to TextPlacementLocation for
            ' every attribute.
            PDim = 3

            'MSB
            PrintLine(1, ("[Global]"))
            ' Tells the reader how many [Sym_n] sections follow.
            PrintLine(1, ("NumSym=" & CStr(NumSym)))

            PrintLine(1, ("IF=" & CatalogCode))

            PrintLine(1, ("TY=" & Trim(strPanelTypeName)))
            PrintLine(1, ("MF=BELTARA"))
            PrintLine(1, ("SS= "))
            PrintLine(1, ("SL=-EESMT.SYL"))

            'MSB Symbols
            For Counter1 = 1 To LoopCounter_MSBTile
                ' cnt names the section ([Sym_cnt], [Attr_cnt_k]) and is passed to both symbol
                ' writers.
                cnt = Counter1
                ' Odd counters are 2D and even counters are 3D. At most 11 widths give 22 symbols,
                ' so the listed odd values 1 to 21 cover every 2D slot.
                If Counter1 = 1 Or Counter1 = 3 Or Counter1 = 5 Or Counter1 = 7 Or Counter1 = 9 _
                    Or Counter1 = 11 Or Counter1 = 13 Or Counter1 = 15 Or Counter1 = 17 Or Counter1 = 19 _
                     Or Counter1 = 21 Then
                    TheTextInfo = "2D"
                    tempcomp = Component2D()
                    ' A hidden or absent base panel gets the 13-slot attribute layout, otherwise
                    ' the 17-slot one. This count must match the loop bounds in the attribute
                    ' block below.
                    If (Not cPanel(0).Visible) Or cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
                        tempattr = 13
                    Else
                        tempattr = 17
                    End If
                Else
                    TheTextInfo = "3D"
                    tempcomp = Component3D()
                    ' 3D symbols carry no attribute sections.
                    tempattr = 0
                End If

                'MSB
                If WidthOK(CInt(Length)) Then
                    PrintLine(1, "")
                    PrintLine(1, "[Sym_" & cnt & "]")
                    PrintLine(1, "NumComp=" & CInt(tempcomp))
                    PrintLine(1, "NumAttr=" & CInt(tempattr))
                    PrintLine(1, "ST=" & TheTextInfo.Substring(0))
                    PrintLine(1, "PW=" & CStr(Length))
                    PrintLine(1, "PD=" & CStr(PDim))
                    ' W1 and W2 are opposite window corners. The x of W2 grows with width: Length
                    ' 80 gives 80*10+160 = 960, so W2=960,220.
                    PrintLine(1, "W1=-220,-220")
                    PrintLine(1, "W2=" & CStr(Length * 10 + 160) & ",220")

                    If TheTextInfo = "2D" Then
                        ' The block name is the width followed by the trimmed type name. The 3D
                        ' block adds "-3", e.g. 80 with type "AB" gives 80AB and 80AB-3.
                        PrintLine(1, ("BL=" & Length.ToString & Trim(strPanelTypeName)))
                    Else
                        PrintLine(1, ("BL=" & Length.ToString & Trim(strPanelTypeName) & "-3"))
                    End If
                    PrintLine(1, ("IP=0,0,0"))

                    If TheTextInfo = "2D" Then
                        '2D Components
                        'MSB
                        If Not cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
                            ' PanelsStackedMSB is the running component index across the base
                            ' panel, stacked add-ons and top trim. It starts at 1 when a base
                            ' panel type is set, even if that type has no case below.
                            PanelsStackedMSB = 1

                            Select Case cPanel(0).Type
                                Case cTLE_EuroPanel.PanelTypes.Standard
                                    WriteSymbol_2D(PanelsStackedMSB, cnt, "Standard Panel", Symbol2DName(Length, cTLE_EuroPanel.PanelTypes.Standard), "Panel_201-001")
                                Case cTLE_EuroPanel.PanelTypes.Segmented
                                    WriteSymbol_2D(PanelsStackedMSB, cnt, "Segmented Panel", Symbol2DName(Length, cTLE_EuroPanel.PanelTypes.Segmented), "Panel_201-001")
                                Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                                    WriteSymbol_2D(PanelsStackedMSB, cnt, "Semi-Segmented Panel", Symbol2DName(Length, cTLE_EuroPanel.PanelTypes.Semi_Segmented), "Panel_201-001")
                                Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                                    WriteSymbol_2D(PanelsStackedMSB, cnt, "SegmentedRail Panel", Symbol2DName(Length, cTLE_EuroPanel.PanelTypes.SegmentedRail), "Panel_201-001")
                                Case cTLE_EuroPanel.PanelTypes.Door
                                    WriteSymbol_2D(PanelsStackedMSB, cnt, "Door Panel", Symbol2DName(Length, cTLE_EuroPanel.PanelTypes.Door), "Panel_201-001")
                            End Select
                        Else
                            PanelsStackedMSB = 0
                        End If

                        ' Add-ons sit in cPanel(1) to cPanel(StackOnCount). In 2D only visible
                        ' ones take an index, and only Symmetric and Non_Symmetric types write a
                        ' component.
                        If cPanel(0).StackOnCount > 0 Then
                            For i = 1 To cPanel(0).StackOnCount
                                If cPanel(i).Visible Then
                                    PanelsStackedMSB = PanelsStackedMSB + 1
                                    Select Case cPanel(i).Type
                                        Case cTLE_EuroPanel.PanelTypes.Symmetric
                                            WriteSymbol_2D(PanelsStackedMSB, cnt, "Addon_Symmetric", Symbol2DName(Length, cTLE_EuroPanel.PanelTypes.Symmetric), "Panel_201-001")
                                        Case cTLE_EuroPanel.PanelTypes.Non_Symmetric
                                            WriteSymbol_2D(PanelsStackedMSB, cnt, "Addon_Non_Symmetric", Symbol2DName(Length, cTLE_EuroPanel.PanelTypes.Non_Symmetric), "Panel_201-001")
                                    End Select
                                End If
                            Next
                        End If

                        ' The top trim is always the last 2D component, named from the width, e.g.
                        ' -TE80TS.
                        If cPanel(0).TopTrim <> cTLE_EuroPanel.PanelTopTrim.N Then
                            PanelsStackedMSB = PanelsStackedMSB + 1
                            WriteSymbol_2D(PanelsStackedMSB, cnt, "Top Trim", "-TE" & Length & "TS", "Panel_201-001")
                        End If
                    Else

                        '3D Components
                        'MSB
                        If Not cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
                            ' TilesStackedMSB is the 3D component index, kept in the same order as
                            ' the 2D index: base panel, add-ons, tiles, top trim.
                            TilesStackedMSB = 1
                            Select Case cPanel(0).Type
                                Case cTLE_EuroPanel.PanelTypes.Standard
                                    WriteSymbol_3D(TilesStackedMSB, cnt, "Standard Panel", 0, "0,0,0", Symbol3DName(Length.ToString, cTLE_EuroPanel.PanelTypes.Standard), "Panel_201-001")
                                Case cTLE_EuroPanel.PanelTypes.Segmented
                                    WriteSymbol_3D(TilesStackedMSB, cnt, "Segmented Panel", 0, "0,0,0", Symbol3DName(Length.ToString, cTLE_EuroPanel.PanelTypes.Segmented), "Panel_201-001")
                                Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                                    WriteSymbol_3D(TilesStackedMSB, cnt, "Semi_Segmented Panel", 0, "0,0,0", Symbol3DName(Length.ToString, cTLE_EuroPanel.PanelTypes.Semi_Segmented), "Panel_201-001")
                                Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                                    WriteSymbol_3D(TilesStackedMSB, cnt, "SegmentedRail Panel", 0, "0,0,0", Symbol3DName(Length.ToString, cTLE_EuroPanel.PanelTypes.SegmentedRail), "Panel_201-001")
                                Case cTLE_EuroPanel.PanelTypes.Door
                                    WriteSymbol_3D(TilesStackedMSB, cnt, "Door Panel", 0, "0,0,0", Symbol3DName(Length.ToString, cTLE_EuroPanel.PanelTypes.Door), "Panel_201-001")
                            End Select
                        Else
                            TilesStackedMSB = 0
                        End If

                        'Stacked panels

                        If cPanel(0).StackOnCount > 0 Then
                            For i = 1 To cPanel(0).StackOnCount
                                ' In 3D every stacked entry takes an index whatever its visibility
                                ' or type, so the index can skip numbers when no component is
                                ' written.
                                TilesStackedMSB = TilesStackedMSB + 1
                                If cPanel(i).Type = cTLE_EuroPanel.PanelTypes.Symmetric Then
                                    ' Only the first add-on uses the first AddOnIPZ flag for its Z
                                    ' offset. Later add-ons use the second flag.
                                    If i = 1 Then
                                        WriteSymbol_3D(TilesStackedMSB, cnt, "AddOn_Symmetric", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(CInt(Length), i), "Panel_201-001")
                                    Else
                                        WriteSymbol_3D(TilesStackedMSB, cnt, "AddOn_Symmetric", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(CInt(Length), i), "Panel_201-001")
                                    End If
                                ElseIf cPanel(i).Type = cTLE_EuroPanel.PanelTypes.Non_Symmetric Then
                                    If i = 1 Then
                                        WriteSymbol_3D(TilesStackedMSB, cnt, "AddOn_Non_Symmetric", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(CInt(Length), i), "Panel_201-001")
                                    Else
                                        WriteSymbol_3D(TilesStackedMSB, cnt, "AddOn_Non_Symmetric", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(CInt(Length), i), "Panel_201-001")
                                    End If
                                End If
                            Next
                        End If

                        ' Seven tile slots (0 to 6) are scanned. The found flags and tile indexes
                        ' come from FindInsideOutsideTiles, which is why it runs before anything
                        ' else.
                        For TileCounter = 0 To 6
                            'Add inside tiles

                            'Add outside tiles
                            'MSB

                            If boolFoundInside(TileCounter) Then
                                'TormeNex Panel

                                With cTile(intTileInside(TileCounter))
                                    ' Inside tiles of the "back" glazed types are excluded. They
                                    ' take no index and write no component.
                                    If (Not .Type = TormeNex.TileTypes.None_PT) And (Not .Type = TormeNex.TileTypes.Glazed_Back) And (Not .Type = TormeNex.TileTypes.Glazed_Corridor_Back) And (Not .Type = TormeNex.TileTypes.Double_Glazed_Back) And (Not .Type = TormeNex.TileTypes.Double_Glaze_Corridor_Back) And (Not .Type = TormeNex.TileTypes.Architectural_Glazed_Back) And (Not .Type = TormeNex.TileTypes.Architectural_Glazed_Corridor_Back) And (Not .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Back) And (Not .Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back) Then
                                        TilesStackedMSB = TilesStackedMSB + 1

                                        ' The component name uses the index just incremented. Z
                                        ' comes from NextZPosition, and the color label is joined
                                        ' to ACADColor with "-".
                                        WriteSymbol_3D(TilesStackedMSB, cnt, "In_Tile_" & TilesStackedMSB, 0, TileInsertionPoint_3D(Length, 0, NextZPosition(intTileInside(TileCounter))), Symbol3DName(Length, intTileInside(TileCounter), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileInside(TileCounter)) & "-" & .ACADColor)
                                    End If
                                End With
                            End If

                            If boolFoundOutside(TileCounter) Then
                                ' The index is taken before the type checks, so every found
                                ' outside tile uses one index.
                                TilesStackedMSB = TilesStackedMSB + 1


                                With cTile(intTileOutside(TileCounter))
                                    ' Without a visible base panel, glazed outside tiles use the
                                    ' fixed point "89,-29,37" at rotation 0. Every other outside
                                    ' tile is rotated 180 at its computed point.
                                    If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Or (Not cPanel(0).Visible) Then
                                        Select Case .Type
                                            Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                                WriteSymbol_3D(TilesStackedMSB, cnt, "Out_Tile_" & TilesStackedMSB, 0, "89,-29,37", Symbol3DName(Length, intTileOutside(TileCounter), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(TileCounter)) & "-" & .ACADColor)
                                            Case Else
                                                WriteSymbol_3D(TilesStackedMSB, cnt, "Out_Tile_" & TilesStackedMSB, 180, TileInsertionPoint_3D(Length, 0, NextZPosition(intTileOutside(TileCounter))), Symbol3DName(Length, intTileOutside(TileCounter), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(TileCounter)) & "-" & .ACADColor)
                                        End Select
                                    Else
                                        ' With a base panel, glazed outside tiles use the computed
                                        ' point at rotation 0 instead of the fixed point.
                                        Select Case .Type
                                            Case TormeNex.TileTypes.Glazed, TormeNex.TileTypes.Glazed_Corridor, TormeNex.TileTypes.Double_Glazed, TormeNex.TileTypes.Double_Glazed_Corridor, TormeNex.TileTypes.Architectural_Glazed, TormeNex.TileTypes.Architectural_Glazed_Corridor, TormeNex.TileTypes.Double_Architectural_Glazed, TormeNex.TileTypes.Double_Architectural_Glazed_Corridor
                                                WriteSymbol_3D(TilesStackedMSB, cnt, "Out_Tile_" & TilesStackedMSB, 0, TileInsertionPoint_3D(Length, 0, NextZPosition(intTileOutside(TileCounter))), Symbol3DName(Length, intTileOutside(TileCounter), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(TileCounter)) & "-" & .ACADColor)
                                            Case Else
                                                WriteSymbol_3D(TilesStackedMSB, cnt, "Out_Tile_" & TilesStackedMSB, 180, TileInsertionPoint_3D(Length, 0, NextZPosition(intTileOutside(TileCounter))), Symbol3DName(Length, intTileOutside(TileCounter), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(TileCounter)) & "-" & .ACADColor)
                                        End Select
                                    End If
                                End With
                            End If
                        Next

                        'Top trim
                        If cPanel(0).TopTrim <> cTLE_EuroPanel.PanelTopTrim.N Then
                            TilesStackedMSB = TilesStackedMSB + 1
                            ' The trim's Z comes from TheTopCapZPoint, placing it above the
                            ' stacked parts.
                            WriteSymbol_3D(TilesStackedMSB, cnt, "TopTrim", 0, "0,0," & TheTopCapZPoint(), Symbol3DName(Length), "TopTrim-254")
                        End If

                        ' After a 3D section, Length moves to the next passing width, ready for
                        ' the next 2D/3D pair. With 60, 80 and 120 allowed, 60 goes to 70 (fails)
                        ' and then 80 (passes).
                        If Not MakeSpecial() Then
                            Do
                                ' This stops at 160. If Length is already 160 it exits unchanged,
                                ' so the cap holds even when no later width passes.
                                If Length < 160 Then Length = Length + 10 Else Exit Do
                            Loop Until WidthOK(CInt(Length))
                        End If
                    End If

                    'Attributes
                    If TheTextInfo = "2D" Then
                        ' Uses the same test as the NumAttr choice, so the number of [Attr]
                        ' sections written equals NumAttr.
                        If (Not cPanel(0).Visible) Or cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
                            For AttrCounter = 1 To 13
                                PrintLine(1, "")
                                PrintLine(1, "[Attr_" & cnt & "_" & CInt(AttrCounter) & "]")
                                ' Slots 3, 12 and 13 get their own layer and text size, and only
                                ' 12 and 13 are visible (VI=1). All other slots use the
                                ' Specattr-003 defaults.
                                If AttrCounter = 3 Then
                                    PrintLine(1, ("LC=Pnltext_221-007"))
                                    PrintLine(1, ("TH=100"))
                                    PrintLine(1, ("TW=0.5"))
                                    PrintLine(1, ("VI=0"))
                                ElseIf AttrCounter = 12 Then
                                    PrintLine(1, ("LC=TK2PNL_TYPE-005"))
                                    PrintLine(1, ("TH=100"))
                                    PrintLine(1, ("TW=0.5"))
                                    PrintLine(1, ("VI=1"))
                                ElseIf AttrCounter = 13 Then
                                    PrintLine(1, ("LC=TK2PNL_SIZE-005"))
                                    PrintLine(1, ("TH=100"))
                                    PrintLine(1, ("TW=0.5"))
                                    PrintLine(1, ("VI=1"))
                                Else
                                    PrintLine(1, ("LC=Specattr-003"))
                                    PrintLine(1, ("TH=0.7171"))
                                    PrintLine(1, ("TW=0.625"))
                                    PrintLine(1, ("VI=0"))
                                End If

                                ' These are reset for each attribute so values from the previous
                                ' attribute do not carry into its TP line.
                                TextAlignment = "0"
                                HAlign = "0"
                                VAlign = "0"
                                TextPlacementLocation(AttrCounter, Length, PDim, TextAlignment, HAlign, VAlign)
                                ' TP is written as three comma-separated values taken after
                                ' TextPlacementLocation runs, e.g. 0,0,0 if all stay at their
                                ' reset values.
                                TextAlignPoint = Trim(TextAlignment) & "," & Trim(HAlign) & "," & Trim(VAlign)
                                PrintLine(1, ("TP=" & TextAlignPoint))

                                ' Cleared per attribute for the same reason before the lookup
                                ' fills them.
                                strAttribType = ""
                                strPrompt = ""
                                strDefault = ""
                                strValue = ""

                                ' The 13-slot layout uses FindAttribute_AddoOnly. The 17-slot
                                ' layout below uses FindAttribute, so slot numbers mean different
                                ' attributes in the two layouts.
                                FindAttribute_AddoOnly(AttrCounter, strAttribType, strPrompt, strDefault, strValue, Length)

                                PrintLine(1, ("AT=" & strAttribType))
                                PrintLine(1, ("AP=" & strPrompt))
                                ' AV is written from strDefault and AJ from strValue.
                                PrintLine(1, ("AV=" & strDefault))
                                PrintLine(1, ("AJ=" & strValue))
                            Next
                        Else

                            ' The 17-slot layout puts the catalog-based code on slot 3 and the
                            ' type and size labels on slots 16 and 17.
                            For AttrCounter = 1 To 17
                                PrintLine(1, "")
                                PrintLine(1, "[Attr_" & cnt & "_" & CInt(AttrCounter) & "]")

                                If AttrCounter = 3 Then
                                    PrintLine(1, ("LC=" & Panel2DCode))
                                    PrintLine(1, ("TH=100"))
                                    PrintLine(1, ("TW=0.5"))
                                    PrintLine(1, ("VI=0"))
                                ElseIf AttrCounter = 16 Then
                                    PrintLine(1, ("LC=TK2PNL_TYPE-005"))
                                    PrintLine(1, ("TH=100"))
                                    PrintLine(1, ("TW=0.5"))
                                    PrintLine(1, ("VI=1"))
                                ElseIf AttrCounter = 17 Then
                                    PrintLine(1, ("LC=TK2PNL_SIZE-005"))
                                    PrintLine(1, ("TH=100"))
                                    PrintLine(1, ("TW=0.5"))
                                    PrintLine(1, ("VI=1"))
                                Else
                                    PrintLine(1, ("LC=Specattr-003"))
                                    PrintLine(1, ("TH=0.7171"))
                                    PrintLine(1, ("TW=0.625"))
                                    PrintLine(1, ("VI=0"))
                                End If

                                TextAlignment = "0"
                                HAlign = "0"
                                VAlign = "0"
                                TextPlacementLocation(AttrCounter, Length, PDim, TextAlignment, HAlign, VAlign)
                                TextAlignPoint = Trim(TextAlignment) & "," & Trim(HAlign) & "," & Trim(VAlign)
                                PrintLine(1, ("TP=" & TextAlignPoint))

                                strAttribType = ""
                                strPrompt = ""
                                strDefault = ""
                                strValue = ""

                                FindAttribute(AttrCounter, strAttribType, strPrompt, strDefault, strValue, Length)

                                PrintLine(1, ("AT=" & strAttribType))
                                PrintLine(1, ("AP=" & strPrompt))
                                PrintLine(1, ("AV=" & strDefault))
                                PrintLine(1, ("AJ=" & strValue))
                            Next
                        End If
                    End If
                End If

            Next

        Catch ex As Exception
            ' Shows the message and the full exception text, then closes the file and resets the
            ' cursor.
            MsgBox(ex.Message & Chr(13) & ex.ToString, MsgBoxStyle.Information, "Save MSB file")
            FileClose(1)
            Me.Cursor = Cursors.Default
        End Try
        ' Closes file 1 after a normal run. It also runs after the Catch block, closing number 1 a
        ' second time.
        FileClose(1)
    End Sub


End Class
