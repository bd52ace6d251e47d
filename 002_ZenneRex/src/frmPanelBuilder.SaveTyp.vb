' Writes the panel type being built to TYP text files and supports the picture and completeness
' checks around that save. Save_TYP prepares and sorts the item-type structure, then calls
' Save_TYP_Parts once for a special width or once per width from 60 to 160 in steps of 10 that
' WidthOK accepts. Save_TYP_Parts writes a type header, the item records, and outside-panel base
' and top-trim items, then part lines for visible panels, placed tiles and the top trim. It opens
' the file on a shared file number that Save_TYP closes afterwards. The other routines hide option
' markers while the panel is captured as an image, save that image, detect baseboards, and check
' tile heights against the total height.
#Region "Imports"

Imports System.Math
Imports System.IO
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

#End Region

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region "Global V"

#End Region


#Region "Save to TYP file"

    ''' <summary>
    ''' Writes one complete TYP file at FileToSave for the given width; MC is the catalog code used
    ''' only for tiles marked special. The file is opened for Output on fileNumber and is left open
    ''' on return, so the caller must close it. Any exception, including a top-trim label shorter
    ''' than two characters, shows a message and returns False.
    ''' </summary>
    Private Function Save_TYP_Parts(ByVal fileNumber As Integer, ByVal FileToSave As String, ByVal theWidth As Integer, ByVal MC As String) As Boolean

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim c As Integer
        Dim firstPanel As Integer

        Try
            If FileToSave = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Return False
            End If
            ' Deleting first and closing the number before FileOpen keeps a handle left over from
            ' an earlier width from blocking the reopen.
            If File.Exists(FileToSave) = True Then Kill(FileToSave)
            FileClose(fileNumber)
            FileOpen(fileNumber, FileToSave, OpenMode.Output)


            '---Start of File  ----
            PrintLine(fileNumber, "TP=TYPE")
            PrintLine(fileNumber, "TPN=" & strPanelTypeName)
            PrintLine(fileNumber, "TPD=" & cPanel(0).TypeDescription)
            PrintLine(fileNumber, "TMC=" & CatalogCode)
            PrintLine(fileNumber, "TMV=")
            PrintLine(fileNumber, "TME=")
            ' An outside panel of type PT_None has no frame or height data of its own, so the
            ' header takes them from the first inner panel, cPanel(1).
            If cPanel(0).Type = cTLE_EuroPanel.PanelTypes.PT_None Then
                PrintLine(fileNumber, "TFR=" & cPanel(1).TFR)
                PrintLine(fileNumber, "THT=" & cPanel(1).pHeightSTR)
                PrintLine(fileNumber, "TTH=" & mComm.ConvertStrToInt(cPanel(1).pHeightTotalSTR))
            Else
                PrintLine(fileNumber, "TFR=" & cPanel(0).TFR)
                PrintLine(fileNumber, "THT=" & cPanel(0).pHeightSTR)
                PrintLine(fileNumber, "TTH=" & mComm.ConvertStrToInt(cPanel(0).pHeightTotalSTR))
            End If
            PrintLine(fileNumber, "")


            '----- Items (ITEM) ----
            For i = 0 To typeItem.itemTypeCount
                With typeItem.iType(i)
                    PrintLine(fileNumber, "IT=" & .IT)
                    PrintLine(fileNumber, "ITP=" & .ITP)
                    PrintLine(fileNumber, "ITD=" & .ITD)
                    If .SP.Special = True Then
                        PrintLine(fileNumber, "IXX=" & .SP.IXX)
                        PrintLine(fileNumber, "INL=" & .SP.INL)
                        PrintLine(fileNumber, "INE=" & .SP.INE)
                    End If
                    PrintLine(fileNumber, "IOR=" & CStr(.IOR))
                    PrintLine(fileNumber, "ISD=" & CStr(.ISD))
                    PrintLine(fileNumber, "IHT=" & .IHT)
                    PrintLine(fileNumber, "IFR=" & .IFR)
                    PrintLine(fileNumber, "IFS=" & .IFS) 'V1.8.8
                    PrintLine(fileNumber, "IMG=" & .IMG)
                    PrintLine(fileNumber, "ICG=" & .ICG)

                    'option go here
                    If Not (.SO Is Nothing) Then
                        ' Option slots are 1-based up to the shared SLCounter. Empty slots (ISL is
                        ' Nothing) are skipped, but the item's END line is written in both
                        ' branches.
                        For k = 1 To typeItem.SLCounter
                            If .SO(k).ISL IsNot Nothing Then
                                PrintOptionToTYP(fileNumber, .SO(k).ISL, .SO(k).ION, .SO(k).IOD, .SO(k).IOG, .SO(k).IOP, .SO(k).soEND)
                            End If
                        Next

                        PrintLine(fileNumber, "END=" & .itEND)
                    Else
                        PrintLine(fileNumber, "END=" & .itEND)
                    End If
                    PrintLine(fileNumber, "")
                End With
            Next i

            'Outside Panel (setting the base first)
            If cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.PT_None Then
                PrintLine(fileNumber, "IT=ITEM")
                ' With nothing stacked, the base height is 0 above the base top level. Otherwise
                ' its IHT is the height of the panel it stacks on.
                If cPanel(0).StackOnCount = 0 Then
                    PrintLine(fileNumber, "IOR=" & CStr(FindBaseTopLevel + 1))          ' Only first Item
                    PrintLine(fileNumber, "ISD=" & CStr(2))               ' Only first Item
                    PrintLine(fileNumber, "IHT=" & CStr(0))               ' Only first Item
                Else
                    PrintLine(fileNumber, "IOR=" & CStr(FindAddOnTopLevel(cPanel(0).StackOnCount) + 1))          ' Only first Item
                    PrintLine(fileNumber, "ISD=" & CStr(2))               ' Only first Item
                    PrintLine(fileNumber, "IHT=" & cPanel(cPanel(0).StackOnCount).pHeightSTR)               ' Only first Item
                End If
                PrintLine(fileNumber, "IFR=")
                PrintLine(fileNumber, "IFS=")
                PrintLine(fileNumber, "IMG=")
                PrintLine(fileNumber, "END=IT")
                PrintLine(fileNumber, "")

                'Outside Top Trim
                If cPanel(0).TopTrim <> cTLE_EuroPanel.PanelTopTrim.N Then
                    PrintLine(fileNumber, "IT=ITEM")
                    ' Drops the last two characters of the top-trim label to form the item type
                    ' code.
                    PrintLine(fileNumber, "ITP=" & lblTopTrim.Text.Substring(0, lblTopTrim.Text.Length - 2))
                    If cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.P Then
                        PrintLine(fileNumber, "ITD=Metal Top Trim")
                    ElseIf cPanel(0).TopTrim = cTLE_EuroPanel.PanelTopTrim.W Then
                        PrintLine(fileNumber, "ITD=Wood Top Trim")
                    End If

                    PrintLine(fileNumber, "IOR=" & CStr(FindAddOnTopLevel(cPanel(0).StackOnCount) + 2))

                    PrintLine(fileNumber, "ISD=" & CStr(2))                                    ' Only first Item
                    PrintLine(fileNumber, "IHT=" & "4.00")
                    PrintLine(fileNumber, "IFR=")
                    PrintLine(fileNumber, "IFS=")
                    'Option Start here
                    PrintLine(fileNumber, "IMG=")
                    PrintLine(fileNumber, "ICG=")
                    If (cPanel(0).TopTrim_Gtable_Counter > 0) Then

                        For j = 1 To cPanel(0).TopTrim_Gtable_Counter

                            ' Option levels are 1-based in the arrays but written 0-based as the
                            ' ISL value (i - 1).
                            For i = 1 To cPanel(0).TopTrimON_Level(j)
                                PrintOptionToTYP(fileNumber, CStr(i - 1), cPanel(0).TopTrimOption.ONs(j, i), _
                                cPanel(0).TopTrimOption.ODs(j, i), cPanel(0).TopTrimOption.OGs(j, i), cPanel(0).TopTrimOption.OLs(j, i), "ISL")
                            Next i

                        Next j
                    End If

                    PrintLine(fileNumber, "END=IT")
                Else

                    'When it is none
                    'V1.2.0
                    PrintLine(fileNumber, "IT=ITEM")
                    PrintLine(fileNumber, "ITP=~")
                    PrintLine(fileNumber, "ITD=None")
                    PrintLine(fileNumber, "IOR=" & CStr(FindAddOnTopLevel(cPanel(0).StackOnCount) + 2))                                    ' Only first Item
                    PrintLine(fileNumber, "ISD=" & CStr(2))
                    PrintLine(fileNumber, "IHT=" & "4.0")
                    PrintLine(fileNumber, "IFR=1")
                    PrintLine(fileNumber, "IFS=1")
                    PrintLine(fileNumber, "IMG=00203244")
                    PrintLine(fileNumber, "ICG=00203244")
                    PrintLine(fileNumber, "END=IT")
                End If
            End If

            PrintLine(fileNumber, "END=TP")
            PrintLine(fileNumber, "")

            'Lists all panels except the outside panel
            If cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.PT_None Or cPanel(0).Visible = True Then
                firstPanel = 1
            Else
                firstPanel = 2
            End If

            For i = firstPanel To 3
                If cPanel(i).Visible = True Then
                    With cPanel(i)
                        ' The part number is completed with the width code for this file, so each
                        ' width's file carries different part numbers.
                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, ConvertWidth_Code(theWidth)))
                        PrintLine(fileNumber, "MC=" & CatalogCode)
                        PrintLine(fileNumber, "QT=1")
                        PrintLine(fileNumber, "PL=" & .sifData.PL)
                        PrintLine(fileNumber, "PZ=" & .sifData.PZ)

                        If .GTable_Counter > 0 Then

                            For c = 1 To .GTable_Counter
                                For j = 1 To .FrameON_Level(c)
                                    PrintLine(fileNumber, "ON=" & .sifData.ONs(c, j))
                                    PrintLine(fileNumber, "OD=" & .sifData.ODs(c, j))
                                Next j
                            Next c
                        End If
                        PrintLine(fileNumber, "")
                    End With
                End If
            Next


            'Lists all the tiles in side panels
            For i = 0 To 14
                With cTile(i)
                    If .Placed = True AndAlso Not (.Type = TormeNex.TileTypes.Glazed_Back) And Not (.Type = TormeNex.TileTypes.Glazed_Corridor_Back) And Not (.Type = TormeNex.TileTypes.Double_Glazed_Back) And Not (.Type = TormeNex.TileTypes.Double_Glaze_Corridor_Back) And _
                    Not (.Type = TormeNex.TileTypes.Architectural_Glazed_Back) And Not (.Type = TormeNex.TileTypes.Architectural_Glazed_Corridor_Back) And Not (.Type = TormeNex.TileTypes.Double_Architectural_Glazed_Back) And Not (.Type = TormeNex.TileTypes.Double_Architectural_Glazed_Corridor_Back) Then ' V2.2.1.8

                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, ConvertWidth_Code(theWidth)))
                        ' Tiles flagged special take the caller's MC ("SPC" for a special-width
                        ' save). Others use the form's CatalogCode. Unlike panels, tiles write PZ
                        ' before PL, and PL comes from the special list price.
                        If .Specials.special = False Then 'V1.2.0
                            PrintLine(fileNumber, "MC=" & CatalogCode)
                        Else
                            PrintLine(fileNumber, "MC=" & MC)
                        End If

                        PrintLine(fileNumber, "QT=1")
                        PrintLine(fileNumber, "PZ=" & .sifData.PZ)
                        PrintLine(fileNumber, "PL=" & .Specials.sListPrice)

                        If .GTable_Counter > 0 Then

                            For c = 1 To .GTable_Counter
                                For j = 1 To .TileON_Level(c)
                                    PrintLine(fileNumber, "ON=" & .sifData.ONs(c, j))
                                    PrintLine(fileNumber, "OD=" & .sifData.ODs(c, j))
                                Next j
                            Next c
                        End If
                        PrintLine(fileNumber, "")
                    End If
                End With
            Next

            ' The top trim gets its own part line only when a trim is chosen. Its options repeat
            ' the same group/level arrays used for the trim item above, but in ON/OD form.
            If cPanel(0).TopTrim <> cTLE_EuroPanel.PanelTopTrim.N Then
                PrintLine(fileNumber, "PN=" & FindPartNumber_TopTrim(cPanel(0).TopTrim, ConvertWidth_Code(theWidth)))
                PrintLine(fileNumber, "MC=" & CatalogCode)
                PrintLine(fileNumber, "QT=1")

                PrintLine(fileNumber, "PZ=" & cPanel(0).TopTrimOption.PZ)

                If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                    For c = 1 To cPanel(0).TopTrim_Gtable_Counter
                        For j = 1 To cPanel(0).TopTrimON_Level(c)
                            PrintLine(fileNumber, "ON=" & cPanel(0).TopTrimOption.ONs(c, j))
                            PrintLine(fileNumber, "OD=" & cPanel(0).TopTrimOption.ODs(c, j))
                        Next j
                    Next c
                End If

            End If
            Return True
        Catch errs As Exception
            MsgBox(errs.Message & Chr(13) & errs.ToString, MsgBoxStyle.Information, "Save TYP File")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns False if any file written fails. If no width passes WidthOK, the result stays at
    ''' the Boolean default, False.
    ''' </summary>
    Private Function Save_TYP(ByVal filePath As String) As Boolean
        ' Save_TYP writes its result through the function name, so it stays False if no file is
        ' written.
        Dim FileToSave As String = ""
        Dim anyFailed As Boolean = False
        Dim fileNumber As Integer
        Dim i As Integer
        fileNumber = FreeFile()
        Try
            ' The returned path is used only by the special-width branch. The per-width loop
            ' builds its own file names.
            FileToSave = KillExistingFile(filePath, ".typ")

            ' Resetting the count before LoadElementTypes rebuilds the item list from empty.
            ' Sorting must follow loading so items are written in order.
            typeItem.itemTypeCount = -1
            typeItem.SLCounter = typeItem.FindSLCounter()
            'Add or modify the information in item structure for typ file.
            LoadElementTypes()
            typeItem.SortItemTypeStructure()

            ' A special panel produces a single file at its own width and skips the standard width
            ' loop entirely.
            If mPanelBuilder.MakeSpecial() = True Then
                Save_TYP = Save_TYP_Parts(fileNumber, FileToSave, CInt(mPanelBuilder.SpecialWidth()), "SPC")
                FileClose(fileNumber)
                Exit Function
            End If

            ' Eleven candidate widths. Example: width 80 with type name ABC gives
            ' filePath\80ABC.typ.
            For i = 60 To 160 Step 10

                If WidthOK(i) = True Then
                    FileToSave = filePath & "\" & i & strPanelTypeName & ".typ"
                    If Not Save_TYP_Parts(fileNumber, FileToSave, i, CatalogCode) Then anyFailed = True
                    ' anyFailed only ever turns on, so once one width fails the result stays False
                    ' even if later widths succeed.
                    Save_TYP = Not anyFailed
                End If

                ' Closes the handle after every candidate width, because Save_TYP_Parts returns
                ' with its file still open.
                FileClose(fileNumber)
            Next i

        Catch errs As Exception
            FileClose(fileNumber)
            MsgBox(errs.Message & Chr(13) & errs.ToString, MsgBoxStyle.Information, "Save TYP File")
            Return False
        End Try
    End Function

#End Region


#Region "Finds Base Board Placed"

    ''' <summary>
    ''' True as soon as one placed baseboard or corridor baseboard tile is on the outside face. Only
    ''' frame styles X and Y are searched; any other style returns False.
    ''' </summary>
    Private Function BaseboardPlacedOutside() As Boolean

        ' ---------------------------------------------------
        ' Finds Base Board Placed
        ' ---------------------------------------------------

        Dim i As Integer

        BaseboardPlacedOutside = False

        If (cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X) Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
            For i = 0 To 14
                If cTile(i).Placed = True Then
                    If cTile(i).Type = TormeNex.TileTypes.BaseBoard Or cTile(i).Type = TormeNex.TileTypes.BaseBoard_Corridor Then
                        If cTile(i).PanelLocation = TormeNex.PanelLocations.PanelOutside Then
                            BaseboardPlacedOutside = True
                            Exit Function
                        End If
                    End If
                End If
            Next
        End If
    End Function

    ''' <summary>
    ''' Mirror of BaseboardPlacedOutside for tiles on the inside face, with the same X/Y frame-style
    ''' restriction.
    ''' </summary>
    Private Function BaseboardPlacedInside() As Boolean

        ' ---------------------------------------------------
        ' Finds Base Board Placed
        ' ---------------------------------------------------

        Dim i As Integer

        BaseboardPlacedInside = False

        If cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLE_EuroPanel.PanelFrameStyles.Y Then
            For i = 0 To 14
                If cTile(i).Placed = True And cTile(i).PanelLocation = TormeNex.PanelLocations.PanelInside Then
                    If cTile(i).Type = TormeNex.TileTypes.BaseBoard Or cTile(i).Type = TormeNex.TileTypes.BaseBoard_Corridor Then
                        BaseboardPlacedInside = True
                        Exit Function
                    End If
                End If
            Next
        End If
    End Function

#End Region


#Region "Picture Panel Type"

    ''' <summary>
    ''' Order matters here: markers are hidden and the panel narrowed, DoEvents lets the form
    ''' repaint, and only then is pnlType captured. The image is scaled to 85% and the markers
    ''' restored after capture.
    ''' </summary>
    Private Sub PicturePanelType()

        Call OptionCheckMarkerOff(False)

        Application.DoEvents()

        bmpPanelType = cCopy.GetFormImage(pnlType)

        bmpPanelType = cPB.ResizedBitmap(0.85, bmpPanelType)

        Call OptionCheckMarkerOff(True)

    End Sub

#End Region


#Region "Save the Panel Type as a BMP"

    ''' <summary>
    ''' Captures the panel image and writes it as JPEG. The extension comes from the format's name,
    ''' so the file becomes filePath.Jpeg.
    ''' </summary>
    Private Sub SavePanelBMP(ByVal filePath As String)

        ' ---------------------------------------------------
        ' Save the Panel Type picture
        ' ---------------------------------------------------

        Dim strPic As String
        Dim strCompletePhysicalPath As String

        Dim fm As System.Drawing.Imaging.ImageFormat
        On Error Resume Next
        fm = Imaging.ImageFormat.Jpeg

        'V2.0.0.8

        PicturePanelType()

        strCompletePhysicalPath = filePath
        strPic = strCompletePhysicalPath & "." & fm.ToString
        ' Written through a file stream: the image library itself would take a path with '\'
        ' separators as one file name.
        Using fs As New IO.FileStream(strPic, IO.FileMode.Create)
            bmpPanelType.Save(fs, fm)
        End Using

    End Sub

#End Region


#Region "Options Markers & Panel Size Reduce"

    ''' <summary>
    ''' taking False hides the option markers on placed tiles and the top-trim marker, and narrows
    ''' pnlType to 245 when any outside-panel control is visible. True restores them and the 325
    ''' width. Unplaced tiles are not touched.
    ''' </summary>
    Private Sub OptionCheckMarkerOff(ByVal taking As Boolean)
        Dim i As Integer

        For i = 0 To 14
            If cTile(i).Placed Then
                cTile(i).picOption.Visible = taking
            End If
        Next

        'V2.2.3.0
        'Reduce size of Panel
        For i = 0 To 3
            If Outsidepanel(i).Visible = True Then
                If taking = False Then
                    pnlType.Width = 245
                Else
                    pnlType.Width = 325
                End If
            End If
        Next

        If cPanel(0).TopTrim <> cTLE_EuroPanel.PanelTopTrim.N Then
            picTopTrimOption.Visible = taking
        End If
    End Sub

    ''' <summary>
    ''' Non-door panels need the summed heights of placed tiles to reach twice (total height - 6).
    ''' Example: total height 30 gives tR = 48; tiles adding to 40 return False, and 48 or more
    ''' return True. Doors get tR = 0 and always pass. A total height of 6 gives tR = 0 and passes,
    ''' and one below 6 gives a negative tR that any tile sum meets.
    ''' </summary>
    Private Function CheckIfPanelComplete() As Boolean
        Dim tTH As Integer
        Dim bR As Integer 'Base Requirement
        Dim tR As Integer 'TotalRequirement
        Dim i As Integer

        'Requirements for the panel is 6"
        tR = 0 : tTH = 0
        bR = ConvertStrToInt(lblTotalHeight.Text)

        If cPanel(0).Type <> cTLE_EuroPanel.PanelTypes.Door Then
            tR = (bR - 6) * 2
        End If

        If tR <> 0 Then
            For i = 0 To 14
                If cTile(i).Placed = True Then
                    tTH = tTH + ConvertStrToInt(ConvertTileHeight_TH_STR(cTile(i).TileHeight))
                End If
            Next
        End If

        If tTH < tR Then

            Return False

        Else

            Return True

        End If
    End Function


#End Region


End Class
