' Prepares the data for print preview and keeps the results in public module fields.
' SetupPanelOptionStructure flattens the current panel's top trim, visible frames, raceway cover
' and placed front tiles into rows of part number, option codes, descriptions and UL values in
' PanelOptionPreview(m). ShowPrintPreview joins each panel's tile colour labels with ';' and
' passes them to GetColorText, which splits them back into the four three-dimensional colour
' tables. The option rows depend on cPanel and cTile already being filled in, and GetColorText
' rebuilds the colour tables from scratch on every call.
Option Explicit On

Module mPrint
    ''' <summary>
    ''' Indexed as (panel, half, tile). GetColorText fills half 0 only in the two Outside tables and
    ''' half 1 only in the two Inside tables.
    ''' </summary>
    Public InsideColorTextLabel As String(,,)
    Public OutsideColorTextLabel As String(,,)
    Public InsideColorTextTop As String(,,)
    Public OutsideColorTextTop As String(,,)

    Public PanelTypeDocument() As Bitmap
    ''' <summary>
    ''' One entry per panel index m. PN, OC, OD, UL, Side and IndexLevel are parallel arrays in
    ''' which element k describes row k. ItemCount holds the last valid row index, not the number of
    ''' rows.
    ''' </summary>
    Public Structure PanelOptionPreviewType
        Dim ItemCount As Integer
        Dim PN() As String
        Dim OC() As String
        Dim OD() As String
        Dim UL() As String
        Dim Side() As String
        Dim IndexLevel() As Integer
    End Structure

    Public PanelOptionPreview() As PanelOptionPreviewType
    Public CurrentPage As Integer

    ''' <summary>
    ''' Rows are appended in a fixed order: top trim, frames 0 to 4, raceway cover, then tiles 0 to
    ''' 14. ISub is the last row index, so it starts at -1 and each new row increments it before the
    ''' arrays grow.
    ''' </summary>
    Private Sub SetupPanelOptionStructure(ByVal m As Integer)
        Dim i As Integer, t As Integer
        Dim ISub As Integer = -1
        Dim w As Integer
        ' beginning of the top trim
        If (cPanel(0).TopTrim_Gtable_Counter > 0) And (Not cPanel(0).TopTrim = cGaldaLinPanel.TopTrims.N) Then
            ISub += 1
            ' ReDim Preserve sets the outer upper bound to m and keeps the other entries. The six
            ' inner arrays are grown together, so a single index addresses the same row in all of
            ' them.
            ReDim Preserve PanelOptionPreview(m)
            ReDim Preserve PanelOptionPreview(m).PN(ISub)
            ReDim Preserve PanelOptionPreview(m).OC(ISub)
            ReDim Preserve PanelOptionPreview(m).OD(ISub)
            ReDim Preserve PanelOptionPreview(m).UL(ISub)
            ReDim Preserve PanelOptionPreview(m).Side(ISub)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(ISub)
            With PanelOptionPreview(m)
                .PN(ISub) = cPanel(0).TopTrimPartnumber
                .Side(ISub) = " "
                ' IndexLevel values are fixed per source: 12 for the top trim, w+8 (8 to 12) for
                ' frames, 7 for the raceway cover, and the vertical position for tiles.
                .IndexLevel(ISub) = 12
                For i = 1 To cPanel(0).TopTrim_Gtable_Counter
                    For t = 1 To cPanel(0).TopTrimON_Level(i)
                        ' A newly added slot is Nothing, which VB compares equal to "", so the
                        ' first value is assigned and later values are appended after a line
                        ' break. For example, ONs A then B gives "A" + NewLine + "B". Each of OC,
                        ' OD and UL is checked on its own.
                        If .OC(ISub) = "" Then
                            .OC(ISub) = cPanel(0).TopTrimOption.ONs(i, t)
                        Else
                            .OC(ISub) &= Environment.NewLine & cPanel(0).TopTrimOption.ONs(i, t)
                        End If
                        If .OD(ISub) = "" Then
                            .OD(ISub) = cPanel(0).TopTrimOption.ODs(i, t)
                        Else
                            .OD(ISub) &= Environment.NewLine & cPanel(0).TopTrimOption.ODs(i, t)
                        End If
                        If .UL(ISub) = "" Then
                            .UL(ISub) = cPanel(0).TopTrimOption.OLs(i, t)
                        Else
                            .UL(ISub) &= Environment.NewLine & cPanel(0).TopTrimOption.OLs(i, t)
                        End If
                    Next t
                Next i
            End With
        End If
        'beginning of the Frame
        For w = 0 To 4
            If cPanel(w).Visible Then
                If cPanel(w).GTable_Counter > 0 Then
                    ISub += 1
                    ReDim Preserve PanelOptionPreview(m)
                    ReDim Preserve PanelOptionPreview(m).PN(ISub)
                    ReDim Preserve PanelOptionPreview(m).OC(ISub)
                    ReDim Preserve PanelOptionPreview(m).OD(ISub)
                    ReDim Preserve PanelOptionPreview(m).UL(ISub)
                    ReDim Preserve PanelOptionPreview(m).Side(ISub)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(ISub)
                    With PanelOptionPreview(m)
                        .PN(ISub) = cPanel(w).PartNumber
                        .Side(ISub) = " "
                        .IndexLevel(ISub) = w + 8
                        For i = 1 To cPanel(w).GTable_Counter
                            For t = 1 To cPanel(w).FrameON_Level(i)
                                ' Frame rows skip table entries whose option code is empty; the
                                ' top trim and tile loops take every entry.
                                If cPanel(w).sifData.ONs(i, t) <> "" Then
                                    If .OC(ISub) = "" Then
                                        .OC(ISub) = cPanel(w).sifData.ONs(i, t)
                                    Else
                                        .OC(ISub) &= Environment.NewLine & cPanel(w).sifData.ONs(i, t)
                                    End If
                                    If .OD(ISub) = "" Then
                                        .OD(ISub) = cPanel(w).sifData.ODs(i, t)
                                    Else
                                        .OD(ISub) &= Environment.NewLine & cPanel(w).sifData.ODs(i, t)
                                    End If
                                    If .UL(ISub) = "" Then
                                        .UL(ISub) = cPanel(w).sifData.OLs(i, t)
                                    Else
                                        .UL(ISub) &= Environment.NewLine & cPanel(w).sifData.OLs(i, t)
                                    End If
                                End If
                            Next t
                        Next i
                    End With
                End If
            End If
        Next w

        'Add RacewayCover Partnumber for Preview
        If cPanel(0).RacewayCover Then
            ' The raceway row carries only a part number, a blank side and level 7, so its OC, OD
            ' and UL slots stay Nothing.
            ISub += 1
            ReDim Preserve PanelOptionPreview(m)
            ReDim Preserve PanelOptionPreview(m).PN(ISub)
            ReDim Preserve PanelOptionPreview(m).OC(ISub)
            ReDim Preserve PanelOptionPreview(m).OD(ISub)
            ReDim Preserve PanelOptionPreview(m).UL(ISub)
            ReDim Preserve PanelOptionPreview(m).Side(ISub)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(ISub)
            With PanelOptionPreview(m)
                .PN(ISub) = cPanel(0).RacewayPartNumber
                .Side(ISub) = " "
                .IndexLevel(ISub) = 7
            End With
        End If

        ' beginning of the TILE
        For w = 0 To 14
            With cTile(w)
                ' TILE
                If .Placed Then
                    'Don't want back tiles in the pricing/sub sheet
                    If Not .Type = GaldaLinPAD.TileTypes.Pass_Through_Back And Not .Type = GaldaLinPAD.TileTypes.Architectural_Glazed_Back And Not .Type = GaldaLinPAD.TileTypes.Glazed_Centered_Back And Not .Type = GaldaLinPAD.TileTypes.Glazed_Double_Back Then
                        ' A tile needs an option table to produce a row. Side comes from the
                        ' tile's panel location, converted to text, and IndexLevel comes from its
                        ' vertical position.
                        If .GTable_Counter > 0 Then
                            ISub += 1
                            ReDim Preserve PanelOptionPreview(m)
                            ReDim Preserve PanelOptionPreview(m).PN(ISub)
                            ReDim Preserve PanelOptionPreview(m).OC(ISub)
                            ReDim Preserve PanelOptionPreview(m).OD(ISub)
                            ReDim Preserve PanelOptionPreview(m).UL(ISub)
                            ReDim Preserve PanelOptionPreview(m).Side(ISub)
                            ReDim Preserve PanelOptionPreview(m).IndexLevel(ISub)
                            PanelOptionPreview(m).PN(ISub) = .PartNumber
                            PanelOptionPreview(m).Side(ISub) = ConvertTileLocation_Str(.PanelLocation)
                            PanelOptionPreview(m).IndexLevel(ISub) = .VeritcalPosition
                            For i = 1 To .GTable_Counter
                                For t = 1 To .TileON_Level(i)
                                    If PanelOptionPreview(m).OC(ISub) = "" Then
                                        PanelOptionPreview(m).OC(ISub) = .sifData.ONs(i, t)
                                    Else
                                        PanelOptionPreview(m).OC(ISub) &= Environment.NewLine & .sifData.ONs(i, t)
                                    End If
                                    If PanelOptionPreview(m).OD(ISub) = "" Then
                                        PanelOptionPreview(m).OD(ISub) = .sifData.ODs(i, t)
                                    Else
                                        PanelOptionPreview(m).OD(ISub) &= Environment.NewLine & .sifData.ODs(i, t)
                                    End If
                                    If PanelOptionPreview(m).UL(ISub) = "" Then
                                        PanelOptionPreview(m).UL(ISub) = .sifData.OLs(i, t)
                                    Else
                                        PanelOptionPreview(m).UL(ISub) &= Environment.NewLine & .sifData.OLs(i, t)
                                    End If
                                Next t
                            Next i
                        End If
                    End If
                End If
            End With
        Next w

        ' Makes sure entry m exists even when no row was added, in which case ItemCount ends as
        ' -1.
        ReDim Preserve PanelOptionPreview(m)
        PanelOptionPreview(m).ItemCount = ISub
    End Sub


    ''' <summary>
    ''' Joins the labels of panels 1 through pnlIndex with ';' so that GetColorText gets one piece
    ''' per panel. For example, pnlIndex 2 with labels "a|b" and "c|d" gives "a|b;c|d". Any
    ''' exception raised here or in GetColorText is shown in a critical message box instead of
    ''' propagating.
    ''' </summary>
    Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)
        Dim w As Integer
        Dim TextLabel As String, TextLabelTop As String
        Try

            TextLabel = ""
            TextLabelTop = ""
            For w = 1 To pnlIndex
                ' The separator is added only once TextLabel is non-empty, and TextLabelTop
                ' follows the same test, so the two strings stay aligned piece for piece.
                If TextLabel = "" Then
                    TextLabel = TileColorTextLabel(w)
                    TextLabelTop = TileColorTextLabelTop(w)
                Else
                    TextLabel &= ";" & TileColorTextLabel(w)
                    TextLabelTop &= ";" & TileColorTextLabelTop(w)
                End If
            Next w
            GetColorText(TextLabel, TextLabelTop, pnlIndex)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Preview - Error")
        End Try

    End Sub

    ''' <summary>
    ''' The label and top strings are split in parallel at every level: ';' per panel, '|' into two
    ''' halves, ',' per tile. The top string therefore needs at least as many pieces as the label
    ''' string at each level, or the indexing fails.
    ''' </summary>
    Private Sub GetColorText(ByVal colorText As String, ByVal colorTextLabelTop As String, ByVal typeIndex As Integer)
        Dim colTL As String()
        Dim colTLT As String()
        Dim colLTInTemp() As String, colLTInTempTop() As String
        Dim col_index As Integer
        Dim TotalTiles As Integer
        Dim colTL_In() As String
        Dim colTL_Out() As String
        Dim colTL_UB As Integer
        Dim colT_Ins() As String
        Dim colT_Outs() As String
        Dim TL_Ind As Integer, TLT_Ind As Integer
        Dim colTLUB As Integer
        Dim j As Integer

        ' Two slots, one for each '|' half of the current panel piece.
        ReDim colTL(1)
        ReDim colTLT(1)
        TotalTiles = 9 ' this is based on Euro panel only
        ReDim colLTInTemp(typeIndex - 1)
        ReDim colLTInTempTop(typeIndex - 1)
        ' Re-created without Preserve on every call, with room for typeIndex panels, two halves
        ' and tile indices 0 to 9. A half with more than ten comma-separated values would exceed
        ' the third bound.
        ReDim OutsideColorTextLabel(typeIndex - 1, 1, TotalTiles)
        ReDim OutsideColorTextTop(typeIndex - 1, 1, TotalTiles)
        ReDim InsideColorTextLabel(typeIndex - 1, 1, TotalTiles)
        ReDim InsideColorTextTop(typeIndex - 1, 1, TotalTiles)

        ' With no ';', only one panel piece exists, and it is stored at col_index, which is still
        ' 0.
        If InStr(colorText, ";") > 0 Then
            colTL_In = Split(colorText, ";")
            colTL_Out = Split(colorTextLabelTop, ";")
            ' Only the first typeIndex pieces are copied; any further pieces are ignored.
            For TL_Ind = 0 To (typeIndex - 1)
                colLTInTemp(TL_Ind) = colTL_In(TL_Ind)
                colLTInTempTop(TL_Ind) = colTL_Out(TL_Ind)
            Next TL_Ind
        Else
            colLTInTemp(col_index) = colorText
            colLTInTempTop(col_index) = colorTextLabelTop
        End If
        For TL_Ind = 0 To (typeIndex - 1)
            colT_Ins = Split(colLTInTemp(TL_Ind), "|")
            colT_Outs = Split(colLTInTempTop(TL_Ind), "|")
            TLT_Ind = 0
            ' The loop runs exactly twice, for TLT_Ind 0 and 1, so every panel piece must contain
            ' a '|' to provide both halves.
            Do
                colTL(TLT_Ind) = colT_Ins(TLT_Ind)
                colTLT(TLT_Ind) = colT_Outs(TLT_Ind)
                colTL_In = Split(colTL(TLT_Ind), ",")
                colTL_Out = Split(colTLT(TLT_Ind), ",")
                ' Despite its name, colTL_UB is the lower bound of the Split result, which is 0.
                colTL_UB = colTL_In.GetLowerBound(0)
                colTLUB = colTL_In.GetUpperBound(0)
                ' For a piece "r,g|b" with top "x,y|z", this stores
                ' OutsideColorTextLabel(p,0,0)="r" and (p,0,1)="g" with tops "x" and "y", then on
                ' the second pass InsideColorTextLabel(p,1,0)="b" with top "z".
                If TLT_Ind = 0 Then
                    For j = colTL_UB To colTLUB
                        OutsideColorTextLabel(TL_Ind, TLT_Ind, j) = colTL_In(j)
                        OutsideColorTextTop(TL_Ind, TLT_Ind, j) = colTL_Out(j)
                    Next j
                Else
                    For j = colTL_UB To colTLUB
                        InsideColorTextLabel(TL_Ind, TLT_Ind, j) = colTL_In(j)
                        InsideColorTextTop(TL_Ind, TLT_Ind, j) = colTL_Out(j)
                    Next j
                End If
                TLT_Ind += 1
            Loop While TLT_Ind <= 1
        Next TL_Ind
    End Sub
End Module
