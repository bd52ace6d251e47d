' Saves the current panel design as a set of .typ text files for the panel type, one file per
' width from 40 to 150 in steps of 10 that WidthOK accepts. Save_TYP first rebuilds and sorts the
' item type structure in typeItem. For each accepted width it writes a header, then the item
' types, then synthetic items for the panel and its top trim. It closes that section with END=TP
' and then writes the part lines for inside panels, tiles, top trim and raceway cover. Any
' exception closes the file, reports the error and returns False.
Imports VB = Microsoft.VisualBasic

Imports DragDrop.DragButton
Imports System.Data.OleDb


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Menu Subroutines "
    'To save panel as a new type.  Menu Save As BTO ...

    Private Function Save_TYP(ByVal filePath As String) As Boolean

        Dim typeFilePath As String  'to carry the whole path to the typ file
        ' One file number serves every width, so each file must be closed before the next width
        ' opens it again.
        Dim FileNum As Integer = FreeFile()
        Dim I, j, K As Integer
        Dim w As Integer
        Dim idx As Integer

        Try
            ' When replacing, all twelve possible width files are deleted first, including widths
            ' that WidthOK rejects below, so no file from an earlier save is left beside the new
            ' set.
            If ReplaceExistingFile Then
                For w = 40 To 150 Step 10
                    ' The width comes before the type name, so with a hypothetical filePath of
                    ' C:\T, w = 60 and strPanelTypeName of ABC the file is C:\T\60ABC.typ.
                    typeFilePath = filePath & "\" & w & strPanelTypeName & ".typ"
                    If Dir(typeFilePath) <> "" Then Kill(typeFilePath)
                Next w
            End If

            'Get a type structure and write Itemtype information into the file
            typeItem.itemTypeCount = -1
            ' itemTypeCount was set to -1 above so LoadElementTypes starts from an empty list, and
            ' SLCounter sets how many SO layers are scanned for each item type further down.
            typeItem.SLCounter = typeItem.FindSLCounter
            LoadElementTypes()

            ' Sorting happens once, before the width loop, so every width file gets the item types
            ' in the same order.
            typeItem.SortItemTypeStructure()

            For w = 40 To 150 Step 10

                ' Widths that fail WidthOK get no file, but FileClose at the end of the loop still
                ' runs for them.
                If WidthOK(w) Then
                    typeFilePath = filePath & "\" & w & strPanelTypeName & ".typ"
                    If typeFilePath = "" Then
                        MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, _
                            "  No Save Path Specified")
                        Return False
                    End If
                    'Delete the file if it is already exists
                    If (Dir$(typeFilePath) <> "") Then Kill(typeFilePath)

                    ' Closing first releases the shared file number if the previous width left it
                    ' open.
                    FileClose(FileNum)
                    FileOpen(FileNum, typeFilePath, OpenMode.Output)

                    ' Each record is a KEY=value line, and a blank line ends each block.
                    PrintLine(FileNum, "TP=TYPE")
                    PrintLine(FileNum, "TPN=" & strPanelTypeName)
                    PrintLine(FileNum, "TPD=" & cPanel(0).TypeDescription)
                    PrintLine(FileNum, "TMC=" & mDeclare.CatalogCode)
                    PrintLine(FileNum, "TMV=")
                    PrintLine(FileNum, "TME=")

                    'Add a condition for panels using outside finish sheets only
                    If cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None Then
                        ' With no base panel in cPanel(0), the frame, height and total height come
                        ' from cPanel(1), and an AddOn there is written as frame code 4 instead of
                        ' its own enum value.
                        If cPanel(1).Type = cGaldaLinPanel.PanelTypes.AddOn Then
                            PrintLine(FileNum, "TFR=4")
                        Else
                            PrintLine(FileNum, "TFR=" & CInt(cPanel(1).Type))
                        End If

                        PrintLine(FileNum, "THT=" & cPanel(1).pHeightSTR)      'cPanel(1)
                        PrintLine(FileNum, "TTH=" & ConvertStrToInt(cPanel(1).pHeightTotalSTR))     'cPanel(1)
                    Else

                        PrintLine(FileNum, "TFR=" & CInt(cPanel(0).Type))
                        PrintLine(FileNum, "THT=" & cPanel(0).pHeightSTR)
                        PrintLine(FileNum, "TTH=" & ConvertStrToInt(cPanel(0).pHeightTotalSTR))
                    End If

                    PrintLine(FileNum, "")


                    'Begin to write out ITem_type information
                    For I = 0 To typeItem.itemTypeCount
                        ' itemTypeCount is the last index, so an empty structure (-1) writes no
                        ' item type blocks.
                        With typeItem.iType(I)
                            PrintLine(FileNum, "IT=" & .IT)
                            PrintLine(FileNum, "ITP=" & .ITP)
                            PrintLine(FileNum, "ITD=" & .ITD)
                            PrintLine(FileNum, "IOR=" & .IOR)
                            PrintLine(FileNum, "ISD=" & .ISD)
                            PrintLine(FileNum, "IHT=" & .IHT)
                            PrintLine(FileNum, "IFR=" & .IFR)
                            PrintLine(FileNum, "IFS=" & .IFS)
                            PrintLine(FileNum, "IMG=" & .IMG)
                            PrintLine(FileNum, "ICG=" & .ICG)
                            'Begin to write out SO_Array, PANEL and Fabric
                            If (Not .SO Is Nothing) Then
                                For j = 1 To typeItem.SLCounter
                                    'Write the info of the first layer that has information
                                    If .SO(j).ISL Is Nothing = False Then

                                        ' Only layers whose ISL is set are written, and each
                                        ' written layer ends with its own END line before the item
                                        ' type's closing END.
                                        PrintLine(FileNum, "ISL=" & .SO(j).ISL)
                                        PrintLine(FileNum, "ION=" & .SO(j).ION)
                                        PrintLine(FileNum, "IOD=" & .SO(j).IOD)
                                        PrintLine(FileNum, "IOG=" & .SO(j).IOG)
                                        PrintLine(FileNum, "IOP=" & .SO(j).IOP)
                                        PrintLine(FileNum, "END=" & .SO(j).soEND)
                                    End If
                                Next j
                                PrintLine(FileNum, "END=" & .itEND)
                            Else
                                PrintLine(FileNum, "END=" & .itEND)
                            End If
                            PrintLine(FileNum, "")
                        End With
                    Next I

                    'Add item info to type file for the Panel item
                    If cPanel(0).Type <> cGaldaLinPanel.PanelTypes.PT_None Then
                        ' This ITEM block is added only when a base panel exists, and the top trim
                        ' or placeholder block after it depends on that too.
                        PrintLine(FileNum, "IT=ITEM")

                        ' The panel item sits one level above the highest occupied level. With no
                        ' add-ons that is the base top level. Otherwise it is the top level of the
                        ' add-on count, and the height comes from the topmost add-on panel,
                        ' cPanel(StackOnCount).
                        If cPanel(0).StackOnCount = 0 Then
                            PrintLine(FileNum, "IOR=" & FindBaseTopLevel() + 1)
                            PrintLine(FileNum, "ISD=2")
                            PrintLine(FileNum, "IHT=0")
                        Else    'At least one add-on
                            PrintLine(FileNum, "IOR=" & FindAddOnTopLevel(cPanel(0).StackOnCount) + 1)
                            PrintLine(FileNum, "IHT=" & cPanel(cPanel(0).StackOnCount).pHeightSTR)
                        End If

                        PrintLine(FileNum, "IFR=0")
                        PrintLine(FileNum, "IFS=0")
                        PrintLine(FileNum, "IMG=")
                        PrintLine(FileNum, "END=IT")
                        PrintLine(FileNum, "")

                        'Add item info to type file for the TopTrim item
                        If cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N Then
                            PrintLine(FileNum, "IT=ITEM")
                            ' The label text loses its last two characters before it is used as
                            ' the item type.
                            PrintLine(FileNum, "ITP=" & lblTopTrim.Text.Substring(0, lblTopTrim.Text.Length - 2))
                            PrintLine(FileNum, "ITD=" & mPanelInfo.ConvertTopTrim_STR(cPanel(0).TopTrim))
                            ' The top trim sits two levels above the add-on top level, one above
                            ' the panel item written just before.
                            PrintLine(FileNum, "IOR=" & FindAddOnTopLevel(cPanel(0).StackOnCount) + 2)
                            PrintLine(FileNum, "ISD=2")
                            PrintLine(FileNum, "IHT=4.00")       'Temporary set to 4 inch, until view is developed to include height location
                            PrintLine(FileNum, "IFR=")
                            PrintLine(FileNum, "IFS=")
                            PrintLine(FileNum, "IMG=")
                            PrintLine(FileNum, "ICG=")

                            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                                For j = 1 To cPanel(0).TopTrim_Gtable_Counter
                                    For K = 1 To cPanel(0).TopTrimON_Level(j)
                                        ' Layer numbers are written zero-based, so K = 1 gives
                                        ' ISL=0.
                                        PrintLine(FileNum, "ISL=" & K - 1)
                                        PrintLine(FileNum, "ION=" & cPanel(0).TopTrimOption.ONs(j, K))
                                        PrintLine(FileNum, "IOD=" & cPanel(0).TopTrimOption.ODs(j, K))
                                        PrintLine(FileNum, "IOG=" & cPanel(0).TopTrimOption.OGs(j, K))
                                        PrintLine(FileNum, "IOP=" & cPanel(0).TopTrimOption.OLs(j, K))
                                        PrintLine(FileNum, "END=ISL")
                                    Next K
                                Next j
                            End If

                            PrintLine(FileNum, "END=IT")
                        Else
                            ' Without a top trim, a fixed placeholder item is still written at the
                            ' same level, with the literal values shown.
                            PrintLine(FileNum, "IT=ITEM")
                            PrintLine(FileNum, "ITP=~")
                            PrintLine(FileNum, "ITD=None")
                            PrintLine(FileNum, "IOR=" & FindAddOnTopLevel(cPanel(0).StackOnCount) + 2)
                            PrintLine(FileNum, "ISD=2")
                            PrintLine(FileNum, "IHT=4.0")
                            PrintLine(FileNum, "IFR=1")
                            PrintLine(FileNum, "IFS=1")
                            PrintLine(FileNum, "IMG=00203244")
                            PrintLine(FileNum, "ICG=00203244")
                            PrintLine(FileNum, "END=IT")
                        End If
                    End If

                    ' END=TP closes the type section, and the part lines that follow are written
                    ' after it.
                    PrintLine(FileNum, "END=TP")
                    PrintLine(FileNum, "")

                    'Write Inside Panel element fabric information
                    If (Not cPanel(0).Type = cGaldaLinPanel.PanelTypes.PT_None) Or cPanel(0).Visible = True Then
                        ' Inside panel part lines start at index 1 when the base panel exists or
                        ' is visible, otherwise at 2. The For bounds are fixed when the loop
                        ' starts, so reusing K in the inner loops does not change the idx range.
                        K = 1
                    Else
                        K = 2
                    End If
                    For idx = K To 4
                        If Insidepanel(idx).Visible Then
                            With cPanel(idx)
                                ' The part number is completed for the width of the file being
                                ' written, so the same panel gets a different PN in each width
                                ' file.
                                PrintLine(FileNum, "PN=" & FindPartNumber_Full(.PartNumber, w))
                                PrintLine(FileNum, "MC=" & CatalogCode)
                                PrintLine(FileNum, "QT=1")
                                PrintLine(FileNum, "PL=" & .sifData.PL)
                                PrintLine(FileNum, "PZ=" & .sifData.PZ)
                                'Write out information about GTable
                                If .GTable_Counter > 0 Then
                                    For j = 1 To .GTable_Counter
                                        ' For each GTable row j, the row's FrameON_Level gives how
                                        ' many option number and description pairs to write.
                                        For K = 1 To .FrameON_Level(j)
                                            PrintLine(FileNum, "ON=" & .sifData.ONs(j, K))
                                            PrintLine(FileNum, "OD=" & .sifData.ODs(j, K))
                                        Next K
                                    Next j
                                End If
                                PrintLine(FileNum, "")
                            End With
                        End If
                    Next idx

                    'Write Tile element fabric information
                    For idx = 0 To 14
                        With cTile(idx)
                            If .Placed Then
                                ' Only placed tiles of the 15 slots are written, and the four back
                                ' tile types are skipped.
                                If Not .Type = GaldaLinPAD.TileTypes.Pass_Through_Back And Not .Type = GaldaLinPAD.TileTypes.Architectural_Glazed_Back _
                                And Not .Type = GaldaLinPAD.TileTypes.Glazed_Centered_Back And Not .Type = GaldaLinPAD.TileTypes.Glazed_Double_Back Then

                                    PrintLine(FileNum, "PN=" & FindPartNumber_Full(.PartNumber, w))
                                    PrintLine(FileNum, "MC=" & CatalogCode)
                                    PrintLine(FileNum, "QT=1")
                                    PrintLine(FileNum, "PZ=" & .sifData.PZ)

                                    'Write out information about GTable
                                    If .GTable_Counter > 0 Then
                                        For j = 1 To .GTable_Counter
                                            For K = 1 To .TileON_Level(j)
                                                PrintLine(FileNum, "ON=" & .sifData.ONs(j, K))
                                                PrintLine(FileNum, "OD=" & .sifData.ODs(j, K))
                                            Next K
                                        Next j
                                    End If
                                    PrintLine(FileNum, "")
                                End If
                            End If
                        End With
                    Next idx

                    'Write top trim fabric information
                    If cPanel(0).TopTrim <> cGaldaLinPanel.TopTrims.N Then
                        ' This part block has no blank line after it, so it runs straight into the
                        ' raceway lines when both are present.
                        PrintLine(FileNum, "PN=" & FindPartNumber_Full(cPanel(0).TopTrimPartnumber, w))
                        PrintLine(FileNum, "MC=" & CatalogCode)
                        PrintLine(FileNum, "QT=1")
                        PrintLine(FileNum, "PZ=" & cPanel(0).TopTrimOption.PZ)

                        'Write out information down gtable
                        If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                            For j = 1 To cPanel(0).TopTrim_Gtable_Counter
                                ' idx is reused as the column counter here. Its earlier loops are
                                ' done, so nothing depends on its value.
                                For idx = 1 To cPanel(0).TopTrimON_Level(j)
                                    PrintLine(FileNum, "ON=" & cPanel(0).TopTrimOption.ONs(j, idx))
                                    PrintLine(FileNum, "OD=" & cPanel(0).TopTrimOption.ODs(j, idx))
                                Next idx
                            Next j
                        End If
                    End If

                    'Write Raceway Cover Fabric Information
                    If cPanel(0).RacewayCover Then
                        ' The raceway cover writes only part number, catalog code and quantity,
                        ' with no size or options.
                        PrintLine(FileNum, "PN=" & FindPartNumber_Full(cPanel(0).RacewayPartNumber, w))
                        PrintLine(FileNum, "MC=" & CatalogCode)
                        PrintLine(FileNum, "QT=1")
                    End If
                End If

                ' The file is closed at the end of every width pass, accepted or not.
                FileClose(FileNum)
            Next w
        Catch ex As Exception
            ' The file is closed before the message so a half-written file is not left open. Files
            ' already written for earlier widths stay on disk.
            FileClose(FileNum)
            MsgBox(ex.Message & Chr(13) & ex.ToString, MsgBoxStyle.Information, "Save typ file")
            Return False
        End Try

        ' True means every accepted width was written without an exception.
        Return True

    End Function
#End Region

End Class
