' Runs the external catalog reader for one part and loads the option data it writes into a frame,
' top trim or tile record. GetCatalogReader builds the full part number, prepares two empty
' temporary files and passes their paths to the native CatalogReader routine. It then hands the
' files to ReadCatalogTempFile. That routine first calls OptionCount and GTableCount, each of
' which rereads the first file, to size its arrays. It then parses the keyed lines into header
' fields and per-table option slots. The temporary files are deleted once the routine is done with
' them, including on its early exits.
Imports System.IO.File
Module mReadCatalog
    ''' <summary>
    ''' Native entry point. The paths passed as pX and pY are the two temporary files that
    ''' ReadCatalogTempFile later reads and deletes.
    ''' </summary>
    Private Declare Function CatalogReader Lib "catalogreaderdll.dll" (ByVal pM As String, ByVal pP As String, ByVal pT1 As String, ByVal pT2 As String, ByVal pT3 As String, ByVal pT4 As String, ByVal pT5 As String, ByVal pZ As String, ByVal pX As String, ByVal pY As String, ByVal bF As Boolean, ByVal bS As Boolean, ByVal pI As String, ByVal nPID As Integer, ByVal bPO As Boolean, ByVal chCallSeelctMfg As String, ByVal chCallSelectPartNum As String) As Long
    Public Sub GetCatalogReader(ByVal Index As Integer, ByVal sP As String, ByVal sW As String, Optional ByVal isFrame As Boolean = False, Optional ByVal isTopTrim As Boolean = False, Optional ByVal EditOption As Boolean = False)
        Dim CatalogReturnValue As Long
        Dim OSBStream As IO.FileStream
        Dim OBStream As IO.FileStream
        Dim PartNumber_Full As String
        ' GetTempFileName already creates an empty file. The FileStream opened with
        ' FileMode.Create truncates it and is closed again before the native call, so the reader
        ' is given existing, empty files.
        Dim TempfileNameX As String = IO.Path.GetTempFileName
        OSBStream = New IO.FileStream(TempfileNameX, IO.FileMode.Create)
        Dim TempfileNameY As String = IO.Path.GetTempFileName
        OBStream = New IO.FileStream(TempfileNameY, IO.FileMode.Create)
        PartNumber_Full = FindPartNumber_Full(sP, sW)
        OSBStream.Close()
        OBStream.Close()
        ' Only a Nothing part number stops the read; the two empty files are then removed so none
        ' are left behind.
        If PartNumber_Full Is Nothing Then
            Delete(TempfileNameX)
            Delete(TempfileNameY)
            Exit Sub
        End If
        ' Unused text arguments go in as empty strings. The call's result is kept but not
        ' inspected, and whatever the reader left in the first file is parsed next.
        CatalogReturnValue = CatalogReader(CatalogCode, PartNumber_Full, "", "", "", "", "", "", TempfileNameX, TempfileNameY, False, False, "", 301, True, "", "")
        ' Lets pending window messages run before the files are read.
        Application.DoEvents()
        ReadCatalogTempFile(Index, TempfileNameX, TempfileNameY, isFrame, isTopTrim, EditOption)

    End Sub
    ''' <summary>
    ''' Counts lines whose key, the first three characters upper-cased and trimmed, is ON=. Each
    ''' such line is one option slot, and the count becomes the second array dimension in
    ''' ReadCatalogTempFile. Every line needs at least three characters, since Substring(0, 3) is
    ''' taken before the test. An empty file gives 0.
    ''' </summary>
    Public Function OptionCount(ByVal sTempfilenameX As String) As Integer
        Dim OSBReader As New IO.StreamReader(sTempfilenameX)
        Do While OSBReader.Peek <> -1
            Select Case CStr(Trim(UCase(OSBReader.ReadLine.Substring(0, 3))))
                Case "ON="
                    OptionCount = OptionCount + 1
            End Select
        Loop
        OSBReader.Close()
    End Function
    ''' <summary>
    ''' Counts option-table header lines G0= through G9=. The inner loop tries each digit, and a
    ''' line can match at most one, so each header adds exactly one. Headers numbered 10 or above
    ''' are not counted.
    ''' </summary>
    Public Function GTableCount(ByVal sTempfilenameX As String) As Integer
        Dim OSBReader As New IO.StreamReader(sTempfilenameX)
        Do While OSBReader.Peek <> -1
            Dim I As Integer
            Dim InputString As String = OSBReader.ReadLine
            InputString = CStr(Trim(UCase(InputString.Substring(0, 3))))
            For I = 0 To 9
                Select Case InputString
                    Case "G" & I & "="
                        GTableCount = GTableCount + 1
                End Select
            Next
        Loop
        OSBReader.Close()
    End Function
    ''' <summary>
    ''' Fills the top trim of cPanel(0), the frame data of cPanel(Index) or cTile(Index) from the
    ''' first temporary file, chosen by isFrame and isTopTrim. sTempFileNameY is only deleted here,
    ''' never read.
    ''' </summary>
    Public Sub ReadCatalogTempFile(ByVal Index As Integer, ByVal sTempfilenameX As String, ByVal sTempFileNameY As String, ByVal isFrame As Boolean, Optional ByVal isTopTrim As Boolean = False, Optional ByVal editOption As Boolean = False)
        Dim InputString As String
        Dim TableIndex, pointer As Integer
        Dim NumOptions As Integer = OptionCount(sTempfilenameX)
        Dim NumGTables As Integer = GTableCount(sTempfilenameX)
        Dim tPartNumber_Full, PO, PL, WT, PZ, IM, CG, VO As String
        Dim ON1(,), OD(,), OG(,), OL(,), OB(,) As String
        Dim TileON_Level() As Integer
        Dim OSBReader As IO.StreamReader
        ' Options listed without any G header still need one table row. Example: a file with
        ' PO=/ON= pairs but no G lines gets arrays sized (1, n), and its first PO= line opens
        ' table 1.
        If NumOptions > 0 AndAlso NumGTables <= 0 Then NumGTables = 1
        OSBReader = New IO.StreamReader(sTempfilenameX)
        ' In edit mode a file with no ON= lines leaves the existing option data as it was and does
        ' not set Cancel.
        If editOption Then
            If NumOptions = 0 Then
                OSBReader.Close()
                Delete(sTempfilenameX)
                Delete(sTempFileNameY)
                Exit Sub
            End If
        Else
            ' Outside edit mode an empty file means nothing came back. For a tile (not a frame)
            ' the slot is cleared; in both cases the files are removed and the shared Cancel flag
            ' is raised.
            If OSBReader.Peek = -1 Then
                If Not isFrame Then
                    If OSBReader.Peek = -1 Then
                        ClearTile(Index)
                        If cTile(Index).Type = TSTPAD.TileTypes.Glazed Or cTile(Index).Type = TSTPAD.TileTypes.Open Or cTile(Index).Type = TSTPAD.TileTypes.Architectural_Glazed Then
                            CheckForStrays()
                        End If
                    End If
                End If
                OSBReader.Close()
                Delete(sTempfilenameX)
                Delete(sTempFileNameY)
                Cancel = True
                Exit Sub
            End If
        End If

        Dim InputOBString As String
        tPartNumber_Full = Nothing : PO = Nothing : PL = Nothing : WT = Nothing : PZ = Nothing : IM = Nothing : CG = Nothing : VO = Nothing
        ' ReDim (n, m) gives bounds 0..n and 0..m. Row and column 0 are never read by the copy
        ' loops below, which start at 1.
        ReDim ON1(NumGTables, NumOptions), OD(NumGTables, NumOptions), OG(NumGTables, NumOptions), OL(NumGTables, NumOptions), OB(NumGTables, NumOptions)
        Dim INDEXT As Integer
        Dim AnyUnchosen As Boolean
        ' Will hold the number of options per table. ReDim Preserve on the still unallocated array
        ' simply allocates NumGTables + 1 entries.
        ReDim Preserve TileON_Level(NumGTables)
        Try
            Do While OSBReader.Peek <> -1
                InputString = OSBReader.ReadLine()
                ' Each line is a three-character key followed by its value. The value is the
                ' trimmed rest of the line, and the key is compared upper-cased.
                InputOBString = Trim(InputString.Substring(3))
                InputString = CStr(Trim(UCase(InputString.Substring(0, 3))))
                Select Case InputString

                    Case "PN="
                        tPartNumber_Full = InputOBString
                    Case "PD="
                        ' The PD= value is kept in PO and later written to the PD fields.
                        PO = InputOBString
                    Case "PL="
                        PL = InputOBString
                    Case "WT="
                        WT = InputOBString
                    Case "PZ="
                        PZ = InputOBString
                    Case "IM="
                        IM = InputOBString
                    Case "CG="
                        CG = InputOBString
                    Case "VO="
                        VO = InputOBString
                    ' INDEXT is read when the case is tested, so only the next expected header
                    ' matches: G0= starts table 1, then G1= starts table 2, and so on. A header
                    ' out of that order falls through, and its options stay in the current table.
                    ' Each new table restarts pointer at 0.
                    Case "G" & INDEXT & "="
                        INDEXT += 1
                        TableIndex = INDEXT
                        pointer = 0
                    ' PO= opens the next option slot in the current table; if no header has been
                    ' seen yet, it opens table 1 instead of row 0. TileON_Level ends up holding
                    ' the number of PO= lines per table, which bounds the copy loops.
                    Case "PO="
                        pointer += 1
                        If TableIndex = 0 Then
                            INDEXT += 1
                            TableIndex = INDEXT
                        End If
                        TileON_Level(TableIndex) = pointer
                    ' OG=, ON=, OD= and OL= fill the slot opened by the most recent PO=. Such
                    ' lines before any PO= land in slot 0, which is never copied.
                    Case "OG="
                        OG(TableIndex, pointer) = InputOBString
                    Case "ON="
                        ON1(TableIndex, pointer) = InputOBString
                    Case "OD="
                        OD(TableIndex, pointer) = InputOBString
                    Case "OL="
                        OL(TableIndex, pointer) = InputOBString
                End Select
            Loop
        Catch ex As Exception
            ' A parse error is shown to the user and ends the loop. Whatever was read before it is
            ' still copied below.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Reading Catalog")
        Finally
            ' The reader is closed first because it holds the file open, and Delete needs it
            ' released.
            OSBReader.Close()
            Delete(sTempfilenameX)
            Delete(sTempFileNameY)
        End Try

        ' Each branch copies the header values and counters, then reallocates the option arrays
        ' without Preserve, so earlier options are discarded. It then copies slots 1..level of
        ' every table. The option and description strings are appended to rather than reset, each
        ' entry followed by a space.
        If isFrame = True Then
            If isTopTrim = True Then
                With cPanel(0)
                    .TopTrimOption.PD = PO
                    .TopTrimOption.PL = PL
                    .TopTrimOption.WT = WT
                    .TopTrimOption.PZ = PZ
                    .TopTrimOption.IM = IM
                    .TopTrimOption.CG = CG
                    .TopTrimOption.VO = VO
                    .TopTrimON_Counter = NumOptions
                    .TopTrim_Gtable_Counter = NumGTables
                    ReDim .TopTrimON_Level(NumGTables)
                    ReDim .TopTrimOption.ONs(NumGTables, NumOptions)
                    ReDim .TopTrimOption.ODs(NumGTables, NumOptions)
                    ReDim .TopTrimOption.OGs(NumGTables, NumOptions)
                    ReDim .TopTrimOption.OLs(NumGTables, NumOptions)
                    For TableIndex = 1 To .TopTrim_Gtable_Counter
                        .TopTrimON_Level(TableIndex) = TileON_Level(TableIndex)

                        For pointer = 1 To .TopTrimON_Level(TableIndex)
                            .TopTrimOption.ONs(TableIndex, pointer) = ON1(TableIndex, pointer)
                            ' An option name of "?" or "??" marks an unchosen option. One unchosen
                            ' option leaves the flag off for the rest of the options copied.
                            If .TopTrimOption.ONs(TableIndex, pointer) = "??" Or .TopTrimOption.ONs(TableIndex, pointer) = "?" Then
                                .TopTrimOptionComplete = False
                                AnyUnchosen = True
                            ElseIf Not AnyUnchosen Then
                                .TopTrimOptionComplete = True
                            End If
                            .TopTrimOption.ODs(TableIndex, pointer) = OD(TableIndex, pointer)
                            .TopTrimOption.OGs(TableIndex, pointer) = OG(TableIndex, pointer)
                            .TopTrimOption.OLs(TableIndex, pointer) = OL(TableIndex, pointer)
                            .TopTrimOptions = .TopTrimOptions & ON1(TableIndex, pointer) & " "
                            .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & OD(TableIndex, pointer) & " "
                        Next
                    Next
                End With
            Else
                With cPanel(Index)
                    .sifdata.PD = PO
                    .sifdata.PL = PL
                    .sifdata.WT = WT
                    .sifdata.PZ = PZ
                    .sifdata.IM = IM
                    .sifdata.CG = CG
                    .sifdata.VO = VO
                    .FrameON_Counter = NumOptions
                    .GTable_Counter = NumGTables
                    ReDim .FrameON_Level(NumGTables)
                    ReDim .sifdata.ONs(NumGTables, NumOptions)
                    ReDim .sifdata.ODs(NumGTables, NumOptions)
                    ReDim .sifdata.OGs(NumGTables, NumOptions)
                    ReDim .sifdata.OLs(NumGTables, NumOptions)


                    For TableIndex = 1 To .GTable_Counter
                        .FrameON_Level(TableIndex) = TileON_Level(TableIndex)

                        For pointer = 1 To .FrameON_Level(TableIndex)
                            .sifdata.ONs(TableIndex, pointer) = ON1(TableIndex, pointer)
                            ' AnyUnchosen is one flag shared across all tables. If every table has
                            ' level 0, Complete is left unchanged.
                            If .sifdata.ONs(TableIndex, pointer) = "??" Or .sifdata.ONs(TableIndex, pointer) = "?" Then
                                .Complete = False
                                AnyUnchosen = True
                            ElseIf Not AnyUnchosen Then
                                .Complete = True
                            End If
                            .sifdata.ODs(TableIndex, pointer) = OD(TableIndex, pointer)
                            .FrameOptions = .FrameOptions & ON1(TableIndex, pointer) & " "
                            .FrameOptionDescriptions = .FrameOptionDescriptions & OD(TableIndex, pointer) & " "
                            .sifdata.OGs(TableIndex, pointer) = OG(TableIndex, pointer)
                            .sifdata.OLs(TableIndex, pointer) = OL(TableIndex, pointer)
                        Next
                    Next
                End With
            End If
        Else

            With cTile(Index)
                .sifData.PD = PO
                .sifData.PL = PL
                .sifData.WT = WT
                .sifData.PZ = PZ
                .sifData.IM = IM
                .sifData.CG = CG
                .sifData.VO = VO
                .TileON_Counter = NumOptions
                .GTable_Counter = NumGTables
                ' A whiteboard with option NN and no options is handed to IncompleteOptions_Tile
                ' before its option arrays are rebuilt. The header fields and counters above are
                ' already written by then.
                If NumOptions = 0 And .Type = TSTPAD.TileTypes.Whiteboard And .WhiteBoardOption = TSTPAD.WhiteBoardOptions.NN Then
                    IncompleteOptions_Tile(Index)
                    Exit Sub
                End If
                ReDim .TileON_Level(NumGTables)
                ReDim .sifData.ONs(NumGTables, NumOptions)
                ReDim .sifData.ODs(NumGTables, NumOptions)
                ReDim .sifData.OGs(NumGTables, NumOptions)
                ReDim .sifData.OLs(NumGTables, NumOptions)
                For TableIndex = 1 To .GTable_Counter
                    .TileON_Level(TableIndex) = TileON_Level(TableIndex)
                    For pointer = 1 To TileON_Level(TableIndex)
                        .sifData.OGs(TableIndex, pointer) = OG(TableIndex, pointer)
                        .sifData.ONs(TableIndex, pointer) = ON1(TableIndex, pointer)
                        ' Example: option names A, ?, B set Complete to True, then False. It stays
                        ' False at B because AnyUnchosen is already set.
                        If .sifData.ONs(TableIndex, pointer) = "??" Or .sifData.ONs(TableIndex, pointer) = "?" Then
                            .Complete = False
                            AnyUnchosen = True
                        ElseIf Not AnyUnchosen Then
                            .Complete = True
                        End If
                        .sifData.ODs(TableIndex, pointer) = OD(TableIndex, pointer)
                        .sifData.OLs(TableIndex, pointer) = OL(TableIndex, pointer)
                        .TileOptions = .TileOptions & ON1(TableIndex, pointer) & " "
                        .TileOptionDescriptions = .TileOptionDescriptions & OD(TableIndex, pointer) & " "
                    Next
                Next
            End With
        End If
    End Sub

End Module
