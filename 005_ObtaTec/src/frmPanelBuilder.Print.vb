' Captures images of the panel being built, gathers its label text and option rows, and fills the
' per-type arrays that the print preview reads. DoPrint and DoPrintPreview decide which saved
' types to output and set SelectedListIndex. SetPrintVariables then sizes every output array from
' SelectedListIndex, loads each named .pty file in turn, and calls the label, option, legend and
' image builders for that type. Those builders read the shared form state that Load_PTY fills:
' cTile(0..14), cPanel(0..4), Outsidepanel and bmpPanelType. SelectedListIndex must therefore be
' set before SetPrintVariables runs.
Imports DragButtonLib.ctl_Clickable_PictureBox
Imports PanelBuilderLib.cTile_TT_Convert
Imports PanelBuilderLib.cPanelTypePreview
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    '* Top Trim flag
    '***************
    '* Accessory, Grill, Veneer, and Whiteboard holder
    '************************************************

    Private Sub PicturePanelType()
        ' Hides the option markers and narrows pnlType, then calls DoEvents so the panel repaints
        ' before GetFormImage captures it. The markers come back afterwards, so they never appear
        ' in the stored image.
        OptionCheckMarkerOff(False)
        Application.DoEvents()
        ' The old bitmap is kept here so it can be disposed once bmpPanelType points at the new
        ' one.
        Dim previousImage As IDisposable = bmpPanelType
        bmpPanelType = cCopy.GetFormImage(pnlType)
        Dim capturedImage As IDisposable = bmpPanelType
        'this method() will resize the bmpPanelType to 85% of it's original size.
        bmpPanelType = cPB.ResizedBitmap(0.85, bmpPanelType)
        ' Each dispose is guarded by IsNot checks, so an object that is still referenced by
        ' bmpPanelType is never disposed, even if ResizedBitmap hands back the bitmap it was
        ' given.
        If capturedImage IsNot Nothing AndAlso capturedImage IsNot bmpPanelType Then capturedImage.Dispose()
        If previousImage IsNot Nothing AndAlso previousImage IsNot bmpPanelType AndAlso previousImage IsNot capturedImage Then previousImage.Dispose()
        'return the check markers to view
        OptionCheckMarkerOff(True)
    End Sub

    ''' <summary>
    ''' Writes a fresh capture of pnlType to disk as a JPEG, whatever the method name says.
    ''' </summary>
    Private Sub SavePanelBMP(ByVal filePath As String)

        ' Any error, such as a path that cannot be created, jumps to the next statement, so the
        ' caller never sees an exception and gets no sign that the save failed.
        On Error Resume Next
        Dim imageFmt As System.Drawing.Imaging.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg

        PicturePanelType()

        ' ImageFormat.Jpeg.ToString() gives "Jpeg", so a filePath of "C:\Proj\TypeA" is written as
        ' "C:\Proj\TypeA.Jpeg".
        Dim pnlPic As String = (filePath & "." & imageFmt.ToString())
        ' Written through a file stream: the image library itself would take a path with '\'
        ' separators as one file name.
        Using fs As New IO.FileStream(pnlPic, IO.FileMode.Create)
            bmpPanelType.Save(fs, imageFmt)
        End Using

    End Sub

    ''' <summary>
    ''' A taking value of True shows the markers and False hides them. The True call undoes the
    ''' False call exactly.
    ''' </summary>
    Private Sub OptionCheckMarkerOff(ByVal taking As Boolean)
        Dim i As Integer

        ' Only placed tiles are touched, so an unplaced tile's option picture keeps whatever
        ' visibility it had.
        For i = 0 To 14
            If cTile(i).Placed Then
                cTile(i).picOption.Visible = taking
            End If
        Next i

        ' Each visible outside panel writes the same width, so the result is 245 or 325 if at
        ' least one is visible, and the width is left unchanged otherwise.
        For i = 0 To 4
            If Outsidepanel(i).Visible Then

                If taking = False Then
                    pnlType.Width = 245
                Else
                    pnlType.Width = 325
                End If

            End If
        Next i

        ' The top trim marker is only toggled when a top trim is set, so with TopTrims.N it keeps
        ' its current state.
        If cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N Then
            picTopTrimOption.Visible = taking
        End If

    End Sub
    ''' <summary>
    ''' Returns False only when the summed height of the placed tiles is below a limit derived from
    ''' lblTotalHeight. It returns True whenever no limit applies.
    ''' </summary>
    Private Function CheckIfPanelComplete() As Boolean
        Dim m As Integer
        Dim TotalHeight_Int As Integer = ConvertStrToInt(lblTotalHeight.Text)
        Dim TotalTileHeight_Int As Integer
        Dim Total_Tiles_Max_Height As Integer

        If cPanel(0).Type = cGaldaLinPanel.PanelTypes.Door_Panel Then
            If Outsidepanel(1).Visible Then
                ' Example: a door panel with Outsidepanel(1) showing and a total height of 90
                ' gives a limit of (90 - 81) * 2 = 18.
                Total_Tiles_Max_Height = (TotalHeight_Int - 81) * 2
            Else
                Total_Tiles_Max_Height = 0
            End If

        ElseIf cPanel(cPanel(0).StackOnCount).Type <> cGaldaLinPanel.PanelTypes.Over_Panel Then

            ' Example: a total of 40 gives (40 - 4) * 2 = 72, so tiles summing to 70 return False
            ' and 72 returns True. When the top stacked panel is an Over_Panel, neither branch
            ' sets a limit and it stays 0.
            Total_Tiles_Max_Height = (TotalHeight_Int - 4) * 2

        End If

        ' A zero limit skips the sum, and 0 < 0 is false, so the method returns True.
        If Total_Tiles_Max_Height <> 0 Then
            'look at each tile
            For m = 0 To 14
                'if that tile has been processed then
                If cTile(m).Placed = True Then
                    ' Each tile height is turned into a string by ConvertTileHeight_TH_STR and
                    ' then parsed back, so the sum uses that converter's units, not raw Height
                    ' values.
                    TotalTileHeight_Int = (TotalTileHeight_Int + ConvertStrToInt(ConvertTileHeight_TH_STR(cTile(m).Height)))

                End If
            Next
        End If

        If TotalTileHeight_Int < Total_Tiles_Max_Height Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Printing needs a saved type. newType blocks it until the type has been saved.
    ''' </summary>
    Private Sub DoPrint()

        If newType = True Then
            MsgBox("To print, You must save this panel type.", MsgBoxStyle.Information)
        Else

            Dim LclPrint As Boolean
            LclPrint = cPrint.DoPrint()
            ' SelectedListIndex is updated even when the print dialog returns False, so it may
            ' change without a print run.
            SelectedListIndex = cPB.SelectedListIndexToPrint
            If LclPrint Then
                SetPrintVariables(cPB.TotalPanelTypeToPrint, cPB.SelectedTypesToPrint)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds one option table for type slot m in PanelOptionPreview(m). Each row stores its part
    ''' number, newline-joined option codes (OC), descriptions (OD) and UL values, a side label and
    ''' an IndexLevel. ItemCount starts at -1 and goes up by one per row.
    ''' </summary>
    Private Sub SetupPanelOptionStructure(ByVal m As Integer)
        'This routine sets the structure which will show the Options.
        Dim j, i As Integer, ItemCount As Integer = -1
        Dim PanelIndex As Integer
        'Need to look a the options to read for this type. 2 column grid 1 has side the other does not

        'TopTrim
        If (cPanel(0).TopTrim_Gtable_Counter > 0) And (cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N) Then
            ' Each new row grows all six parallel arrays to ItemCount together, so every row index
            ' is valid in each of them.
            ItemCount = ItemCount + 1
            ' ReDim Preserve on the outer array resizes it to exactly m, so m must not be lower
            ' than an index already filled; SetPrintVariables calls it with 0, 1, 2… in order.
            ReDim Preserve PanelOptionPreview(m)

            ReDim Preserve PanelOptionPreview(m).PN(ItemCount)
            ReDim Preserve PanelOptionPreview(m).OC(ItemCount)
            ReDim Preserve PanelOptionPreview(m).OD(ItemCount)
            ReDim Preserve PanelOptionPreview(m).UL(ItemCount)
            ReDim Preserve PanelOptionPreview(m).Side(ItemCount)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(ItemCount)


            With PanelOptionPreview(m)
                .PN(ItemCount) = cPanel(0).TopTrimPartnumber
                .Side(ItemCount) = " "
                ' The top trim row gets IndexLevel 12, and raceway gets 7 further down.
                .IndexLevel(ItemCount) = 12
                For i = 1 To cPanel(0).TopTrim_Gtable_Counter
                    For j = 1 To cPanel(0).TopTrimON_Level(i)
                        ' A new string array element is Nothing, and in VB Nothing = "" is True.
                        ' The first value is therefore stored without a leading newline.
                        If (.OC(ItemCount) = "") Then
                            .OC(ItemCount) = cPanel(0).TopTrimOption.ONs(i, j)
                        Else
                            .OC(ItemCount) += Environment.NewLine & cPanel(0).TopTrimOption.ONs(i, j)
                        End If
                        If (.OD(ItemCount) = "") Then
                            .OD(ItemCount) = cPanel(0).TopTrimOption.ODs(i, j)
                        Else
                            .OD(ItemCount) += Environment.NewLine & cPanel(0).TopTrimOption.ODs(i, j)
                        End If
                        If (.UL(ItemCount) = "") Then
                            .UL(ItemCount) = cPanel(0).TopTrimOption.OLs(i, j)
                        Else
                            .UL(ItemCount) = .UL(ItemCount) & Environment.NewLine & cPanel(0).TopTrimOption.OLs(i, j)
                        End If
                    Next
                Next
            End With
        End If

        'Top, Bottom, Door, Over
        For PanelIndex = 0 To 4
            ' One row for each visible panel that has option table entries, with IndexLevel =
            ' PanelIndex + 8, giving 8 for panel 0 up to 12 for panel 4.
            If cPanel(PanelIndex).Visible Then
                If cPanel(PanelIndex).GTable_Counter > 0 Then
                    ItemCount = ItemCount + 1  'Check Against there being a a Frame
                    ReDim Preserve PanelOptionPreview(m)

                    ReDim Preserve PanelOptionPreview(m).PN(ItemCount)
                    ReDim Preserve PanelOptionPreview(m).OC(ItemCount)
                    ReDim Preserve PanelOptionPreview(m).OD(ItemCount)
                    ReDim Preserve PanelOptionPreview(m).UL(ItemCount)
                    ReDim Preserve PanelOptionPreview(m).Side(ItemCount)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(ItemCount)

                    With PanelOptionPreview(m)
                        .PN(ItemCount) = cPanel(PanelIndex).PartNumber
                        .Side(ItemCount) = " "
                        .IndexLevel(ItemCount) = PanelIndex + 8
                        For i = 1 To cPanel(PanelIndex).GTable_Counter
                            For j = 1 To cPanel(PanelIndex).FrameON_Level(i)
                                ' Empty option codes are skipped, so an empty ON adds no blank
                                ' lines to OC, OD or UL.
                                If cPanel(PanelIndex).sifData.ONs(i, j) <> "" Then
                                    If (.OC(ItemCount) = "") Then
                                        .OC(ItemCount) = cPanel(PanelIndex).sifData.ONs(i, j)
                                    Else
                                        .OC(ItemCount) = .OC(ItemCount) & Environment.NewLine & cPanel(PanelIndex).sifData.ONs(i, j)
                                    End If
                                    If (.OD(ItemCount) = "") Then
                                        .OD(ItemCount) = cPanel(PanelIndex).sifData.ODs(i, j)
                                    Else
                                        .OD(ItemCount) = .OD(ItemCount) & Environment.NewLine & cPanel(PanelIndex).sifData.ODs(i, j)
                                    End If
                                    If (.UL(ItemCount) = "") Then
                                        .UL(ItemCount) = cPanel(PanelIndex).sifData.OLs(i, j)
                                    Else
                                        .UL(ItemCount) = .UL(ItemCount) & Environment.NewLine & cPanel(PanelIndex).sifData.OLs(i, j)
                                    End If
                                End If
                            Next
                        Next
                    End With

                End If
            End If
        Next

        ' The raceway row carries only a part number, a blank side and IndexLevel 7. Its OC, OD
        ' and UL stay Nothing.
        If cPanel(0).RacewayCover Then
            ItemCount = ItemCount + 1
            ReDim Preserve PanelOptionPreview(m)

            ReDim Preserve PanelOptionPreview(m).PN(ItemCount)
            ReDim Preserve PanelOptionPreview(m).OC(ItemCount)
            ReDim Preserve PanelOptionPreview(m).OD(ItemCount)
            ReDim Preserve PanelOptionPreview(m).UL(ItemCount)
            ReDim Preserve PanelOptionPreview(m).Side(ItemCount)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(ItemCount)

            With PanelOptionPreview(m)
                .PN(ItemCount) = cPanel(0).RacewayPartNumber
                .Side(ItemCount) = " "
                .IndexLevel(ItemCount) = 7
            End With

        End If

        Dim t As Integer

        For t = 0 To 14
            With cTile(t)
                If .Placed Then
                    'if the tile is a window frame or pass through, do not gather Custom table options
                    'because we do not have any options set for them nor print any options for them
                    If (.Type <> GaldaLinPAD.TileTypes.Pass_Through_Back) And (.Type <> GaldaLinPAD.TileTypes.Architectural_Glazed_Back) And (.Type <> GaldaLinPAD.TileTypes.Glazed_Centered_Back) And (.Type <> GaldaLinPAD.TileTypes.Glazed_Double_Back) Then
                        ' Tile rows take their side text from ConvertTileLocation_Str and their
                        ' IndexLevel from the tile's vertical position, unlike panel rows, which
                        ' use fixed levels.
                        If cTile(t).GTable_Counter > 0 Then
                            ItemCount = ItemCount + 1
                            ReDim Preserve PanelOptionPreview(m)

                            ReDim Preserve PanelOptionPreview(m).PN(ItemCount)
                            ReDim Preserve PanelOptionPreview(m).OC(ItemCount)
                            ReDim Preserve PanelOptionPreview(m).OD(ItemCount)
                            ReDim Preserve PanelOptionPreview(m).UL(ItemCount)
                            ReDim Preserve PanelOptionPreview(m).Side(ItemCount)
                            ReDim Preserve PanelOptionPreview(m).IndexLevel(ItemCount)

                            PanelOptionPreview(m).PN(ItemCount) = cTile(t).PartNumber
                            PanelOptionPreview(m).Side(ItemCount) = ConvertTileLocation_Str(cTile(t).PanelLocation)
                            PanelOptionPreview(m).IndexLevel(ItemCount) = cTile(t).VeritcalPosition


                            For i = 1 To cTile(t).GTable_Counter
                                For j = 1 To cTile(t).TileON_Level(i)
                                    If (PanelOptionPreview(m).OC(ItemCount) = "") Then
                                        PanelOptionPreview(m).OC(ItemCount) = cTile(t).sifData.ONs(i, j)
                                    Else
                                        PanelOptionPreview(m).OC(ItemCount) = PanelOptionPreview(m).OC(ItemCount) & Environment.NewLine & cTile(t).sifData.ONs(i, j)
                                    End If
                                    If (PanelOptionPreview(m).OD(ItemCount) = "") Then
                                        PanelOptionPreview(m).OD(ItemCount) = cTile(t).sifData.ODs(i, j)
                                    Else
                                        PanelOptionPreview(m).OD(ItemCount) = PanelOptionPreview(m).OD(ItemCount) & Environment.NewLine & cTile(t).sifData.ODs(i, j)
                                    End If
                                    If (PanelOptionPreview(m).UL(ItemCount) = "") Then
                                        PanelOptionPreview(m).UL(ItemCount) = cTile(t).sifData.OLs(i, j)
                                    Else
                                        PanelOptionPreview(m).UL(ItemCount) = PanelOptionPreview(m).UL(ItemCount) & Environment.NewLine & cTile(t).sifData.OLs(i, j)
                                    End If
                                Next
                            Next
                        End If
                    End If
                End If
            End With


        Next t

        ' Ensures slot m exists even when no rows were added. In that case ItemCount stays -1,
        ' which marks an empty table.
        If PanelOptionPreview Is Nothing OrElse PanelOptionPreview.Length <= m Then ReDim Preserve PanelOptionPreview(m)
        PanelOptionPreview(m).ItemCount = ItemCount

    End Sub
    Private Sub DoPrintPreview()
        ' Preview needs panel 0 or 1 visible, and nothing happens otherwise.
        If cPanel(0).Visible Or cPanel(1).Visible Then
            If newType = True Then
                MsgBox("To preview, You must save this panel type.", MsgBoxStyle.Information, "Panel Type Preview")
            Else

                ' SelectedTypes matches the list one to one. Only the entry whose text equals the
                ' combo text plus ".pty" is filled, and every other entry stays Nothing, which
                ' SetPrintVariables skips.
                ReDim SelectedTypes(lstTypesList.Items.Count - 1)
                Dim SelectedIndex As Integer
                Dim SelectedValue As String = cboTypes.Text & ".pty"
                For SelectedIndex = 0 To (lstTypesList.Items.Count - 1)
                    If SelectedValue = CType(lstTypesList.Items(SelectedIndex), String) Then
                        SelectedTypes(SelectedIndex) = SelectedValue
                        Exit For
                    End If
                Next

                ' A preview always covers one type, so the output arrays are sized for a single
                ' slot. If no list entry matched, no type is loaded.
                SelectedListIndex = 1
                Application.DoEvents()
                SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the placed tiles' Top values less 55 as "outside|inside", each side comma-joined in
    ''' tile order. Example: inside tiles at Top 100 and 160 and an outside tile at 80 give
    ''' "25|45,105".
    ''' </summary>
    Private Function ColorTextLabelTop() As String
        'Color Labels

        ColorTextLabelTop = ""

        Dim tileIndex, bottomLabelIndex, topLabelIndex As Integer
        Dim toplabel(14) As Integer
        Dim bottomLabel(14) As Integer
        Dim bottomText As String = ""
        Dim TopText As String = ""

        For tileIndex = 0 To 14


            ' At most 15 tiles exist, so the two 15-slot arrays cannot overflow.
            If cTile(tileIndex).Placed Then

                If cTile(tileIndex).PanelLocation = GaldaLinPAD.PanelLocations.PanelInside Then

                    toplabel(topLabelIndex) = cTile(tileIndex).Top - 55

                    If TopText = "" Then
                        TopText = CType(toplabel(topLabelIndex), String)
                    Else
                        TopText = TopText & "," & CType(toplabel(topLabelIndex), String)
                    End If
                    topLabelIndex = topLabelIndex + 1

                Else

                    ' Every location other than PanelInside lands in the bottom list here.
                    bottomLabel(bottomLabelIndex) = cTile(tileIndex).Top - 55

                    If bottomText = "" Then
                        bottomText = CType(bottomLabel(bottomLabelIndex), String)
                    Else
                        bottomText = bottomText & "," & CType(bottomLabel(bottomLabelIndex), String)
                    End If
                    bottomLabelIndex = bottomLabelIndex + 1

                End If

            End If
        Next
        'ColorTextLabel is being sent to the printform 
        'that will print the text in which it was checked
        ColorTextLabelTop = bottomText & "|" & TopText
    End Function
    ''' <summary>
    ''' Builds the matching "outside|inside" string of colour or type labels from
    ''' FindTileColorLabel. Unlike ColorTextLabelTop, it places only tiles that are exactly
    ''' PanelInside or PanelOutside.
    ''' </summary>
    Private Function ColorTextLabel() As String
        'Color Labels
        Dim tileIndex, topLabelIndex, bottomLabelIndex As Integer
        Dim toplabel(14) As String
        Dim bottomLabel(14) As String
        Dim bottomText As String = ""
        Dim TopText As String = ""

        For tileIndex = 0 To 14

            If cTile(tileIndex).Placed Then
                If cTile(tileIndex).PanelLocation = GaldaLinPAD.PanelLocations.PanelInside Then

                    toplabel(topLabelIndex) = FindTileColorLabel(cTile(tileIndex).ButtonColor, tileIndex)

                    If TopText = "" Then
                        TopText = toplabel(topLabelIndex)
                    Else
                        TopText = TopText & "," & toplabel(topLabelIndex)
                    End If

                    topLabelIndex = topLabelIndex + 1

                End If

                ' A tile at any other location is left out of both lists.
                If cTile(tileIndex).PanelLocation = GaldaLinPAD.PanelLocations.PanelOutside Then
                    bottomLabel(bottomLabelIndex) = FindTileColorLabel(cTile(tileIndex).ButtonColor, tileIndex)

                    If bottomText = "" Then
                        bottomText = bottomLabel(bottomLabelIndex)
                    Else
                        bottomText = bottomText & "," & bottomLabel(bottomLabelIndex)
                    End If

                    bottomLabelIndex += 1
                End If

            End If
        Next
        'ColorTextLabel is being sent to the printform 
        'that will print the text in which it was checked
        ColorTextLabel = bottomText & "|" & TopText
    End Function
    ''' <summary>
    ''' Loads each named type from pnlTypeName(0..pnlIndex) and stores its images, labels, option
    ''' table, legend and notes in slots that fill in order of the non-empty names. It then hides
    ''' the form while ShowPrintPreview runs.
    ''' </summary>
    Public Sub SetPrintVariables(ByVal pnlIndex As Integer, ByVal pnlTypeName() As String)

        Dim i, PanelTypeIndex As Integer
        ' The zero-based arrays have SelectedListIndex slots, so the number of non-empty names
        ' must not exceed SelectedListIndex. The two colour label arrays are indexed by TypeCount
        ' from 1 and leave slot 0 unused.
        ReDim str_Prj_Pnl_Name(SelectedListIndex - 1)
        ReDim TileColorTextLabel(SelectedListIndex)
        ReDim TileColorTextLabelTop(SelectedListIndex)
        ReDim PanelTypeBitmap(SelectedListIndex - 1)
        ReDim strFabricLegend(SelectedListIndex - 1, 1)
        ReDim Text_Notes(SelectedListIndex - 1, 2)
        ReDim TypeDescription(SelectedListIndex - 1)


        ' Resets the option tables so the sequential calls to SetupPanelOptionStructure start from
        ' slot 0.
        ReDim PanelOptionPreview(0)

        Preview = True
        Dim TypeCount As Integer = 1
        For PanelTypeIndex = 0 To pnlIndex

            ' Nothing entries compare equal to "", so unselected list positions are skipped.
            If Not (pnlTypeName(PanelTypeIndex) = "") Then
                ' A file that fails to load ends the whole run here, before the form is hidden,
                ' with Preview still True.
                If Load_PTY(strTheProjectPath & "\" & pnlTypeName(PanelTypeIndex)) = False Then
                    Exit Sub
                End If

                Application.DoEvents()

                str_Prj_Pnl_Name(TypeCount - 1) = strTheProjectPath & "\" & strPanelTypeName & ".bmp"
                TypeDescription(TypeCount - 1) = cPanel(0).TypeDescription
                TileColorTextLabel(TypeCount) = ColorTextLabel()
                TileColorTextLabelTop(TypeCount) = ColorTextLabelTop()
                ' The stored picture is of pnlDesign. bmpPanelType is refreshed separately by
                ' PicturePanelType below.
                PanelTypeBitmap(TypeCount - 1) = cCopy.GetFormImage(pnlDesign)
                SetupPanelOptionStructure(TypeCount - 1)
                ' Both legend columns receive the same FabricColorLegend() result.
                For i = 0 To 1
                    strFabricLegend(TypeCount - 1, i) = FabricColorLegend()
                Next
                For i = 0 To 2
                    Text_Notes(TypeCount - 1, i) = Text_Note(i)
                Next i
                TypeCount = TypeCount + 1

                ' Runs after the other builders, so the markers it hides and shows again do not
                ' affect the data already stored for this type.
                PicturePanelType()

            End If
        Next
        ' Preview stays True while ShowPrintPreview runs and is cleared only after it returns.
        Me.Visible = False
        ShowPrintPreview(SelectedListIndex)          'Actually print here 7-27-05
        Me.Visible = True

        Preview = False
    End Sub
    ''' <summary>
    ''' Fabric tiles are named by looking up their colour. Every other tile gets a short type code.
    ''' </summary>
    Private Function FindTileColorLabel(ByVal TilesColor As Color, ByVal Index As Integer) As String

        Dim i As Short
        Dim s_Type As GaldaLinPAD.TileTypes
        s_Type = cTile(Index).Type

        If cTile(Index).Tag.ToString = "Fabric" Then

            Dim strColor As String = ""
            For i = 1 To 10

                ' The match compares Color.ToString() text, so a named colour and an equal ARGB
                ' colour built from components do not match. An unmatched colour returns "".
                If TilesColor.ToString() = ColorColor(i).ToString Then
                    strColor = ColorText(i)
                    Exit For
                End If
            Next
            Return strColor
        Else

            ' Types not listed, and fabric-less tiles of unknown type, return "", which still
            ' takes a place in the comma list.
            Select Case s_Type
                Case GaldaLinPAD.TileTypes.Glazed_Centered, GaldaLinPAD.TileTypes.Glazed_Double
                    Return ("Glzd")
                Case GaldaLinPAD.TileTypes.Pass_Through
                    Return ("Pass_Through")
                Case GaldaLinPAD.TileTypes.Accessory
                    Return ("Accsy")
                Case GaldaLinPAD.TileTypes.Grill
                    Return ("Grill")
                Case GaldaLinPAD.TileTypes.Whiteboard
                    Return ("Whtbd")
                Case GaldaLinPAD.TileTypes.Veneer
                    Return ("Veneer")
                Case GaldaLinPAD.TileTypes.Architectural_Glazed
                    Return ("Glzd")
                Case GaldaLinPAD.TileTypes.Architectural
                    Return ("Arch")
                Case GaldaLinPAD.TileTypes.Architectural_Access_Door
                    Return ("Arch")
                Case GaldaLinPAD.TileTypes.Glazed_Centered_Back, GaldaLinPAD.TileTypes.Glazed_Double_Back
                    Return ("GlzBk")
                Case GaldaLinPAD.TileTypes.Pass_Through_Back
                    Return ("OpnBk")
                Case GaldaLinPAD.TileTypes.Architectural_Glazed_Back
                    Return ("GlzBk")
                Case Else
                    Return ("")
            End Select
        End If
    End Function


End Class
