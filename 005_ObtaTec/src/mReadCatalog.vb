' Fetches catalog data for a part from an external reader library and loads the parsed option data
' onto a tile, a panel frame or the first panel's top trim. GetCatalogReader creates two empty
' temp files and resolves the full part number. It then closes the files so the library can write
' to them, calls the library with both paths and hands them to ReadCatalogTempFile. The parser
' first sizes its arrays with OptionCount and GTableCount, then reads the X file once, switching
' on the first three characters of each line. Results go into the shared cTile and cPanel arrays.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Module mReadCatalog
    
    ''' <summary>
    ''' Every string parameter is passed ByVal, so the runtime marshals it as an ANSI string.
    ''' GetCatalogReader fills only the catalog code, part number, X and Y file paths, 301 and True,
    ''' and passes empty strings or False for the rest.
    ''' </summary>
    Private Declare Function CatalogReader Lib "catalogreaderdll.dll" (ByVal pM As String, ByVal pP As String, ByVal pT1 As String, ByVal pT2 As String, ByVal pT3 As String, ByVal pT4 As String, ByVal pT5 As String, ByVal pZ As String, ByVal pX As String, ByVal pY As String, ByVal bF As Boolean, ByVal bS As Boolean, ByVal pI As String, ByVal nPID As Integer, ByVal bPO As Boolean, ByVal chCallSeelctMfg As String, ByVal chCallSelectPartNum As String) As Long
    
    ''' <summary>
    ''' sP and sW are used only to resolve the part number. Index, isFrame, isTopTrim and EditOption
    ''' pass straight through to the parser, which works only from what the library wrote to the X
    ''' file.
    ''' </summary>
    Public Sub GetCatalogReader(ByVal Index As Integer, ByVal sP As String, ByVal sW As String, Optional ByVal isFrame As Boolean = False, Optional ByVal isTopTrim As Boolean = False, Optional ByVal EditOption As Boolean = False)
        
        
        Dim sTempfilenameX As String
        Dim fsX As System.IO.FileStream
        Dim sTempFileNameY As String
        Dim fsY As System.IO.FileStream
        Dim dllResult As Long
        Dim sPartnumber As String
        ' GetTempFileName creates a zero-byte file and returns its path, and FileMode.Create opens
        ' it again truncated, so the library starts from an empty file.
        sTempfilenameX = System.IO.Path.GetTempFileName
        
        fsX = New IO.FileStream(sTempfilenameX, IO.FileMode.Create)
        
        sTempFileNameY = System.IO.Path.GetTempFileName
        
        fsY = New IO.FileStream(sTempFileNameY, IO.FileMode.Create)
        
        
        sPartnumber = FindPartNumber_Full(sP, sW)
        
        fsX.Close()
        fsY.Close() 'Must close these so the dll can open and read them.
        
        dllResult = CatalogReader(CatalogCode, sPartnumber, "", "", "", "", "", "", sTempfilenameX, sTempFileNameY, False, False, "", 301, True, "", "")
        ' Lets pending UI messages run after the library call returns and before parsing starts.
        Application.DoEvents()
        
        ReadCatalogTempFile(Index, sTempfilenameX, sTempFileNameY, isFrame, isTopTrim, EditOption)
        
    End Sub
    
    ''' <summary>
    ''' Counts lines whose trimmed, uppercased three-character key is "PO=". Each such line opens
    ''' one option slot, so the total bounds the option dimension of the parser's arrays. The
    ''' function's return variable starts at 0 and rises by one per match.
    ''' </summary>
    Public Function OptionCount(ByVal sTempfilenameX As String) As Integer
        
        Dim s As String
        
        Dim srLine As System.IO.StreamReader
        
        srLine = New System.IO.StreamReader(sTempfilenameX)
        
        Do While srLine.Peek <> -1
            s = srLine.ReadLine
            s = Trim(UCase(s.Substring(0, 3)))
            Select Case s
                Case "PO="
                    OptionCount = OptionCount + 1
            End Select
        Loop
        srLine.Close()
        
    End Function
    
    ''' <summary>
    ''' The inner loop tries "G0=" through "G9=", so at most one value matches a given line and each
    ''' table header adds one. A line starting "G3=" matches when i1 is 3. Only three characters are
    ''' kept, so a two-digit table number never matches.
    ''' </summary>
    Public Function GTableCount(ByVal sTempfilenameX As String) As Integer
        Dim s As String
        Dim i1 As Integer
        Dim srLine As System.IO.StreamReader
        srLine = New System.IO.StreamReader(sTempfilenameX)
        
        Do While srLine.Peek <> -1
            s = srLine.ReadLine
            s = Trim(UCase(s.Substring(0, 3)))
            For i1 = 0 To 9
                Select Case s
                    Case "G" & i1 & "="
                        GTableCount = GTableCount + 1
                End Select
            Next
        Loop
        srLine.Close()
        
    End Function
    
    ''' <summary>
    ''' Parses the X file, with one KEY=value line per entry, and stores the result on the top trim,
    ''' frame or tile. Both temp files are deleted afterward, including on the early exits below.
    ''' </summary>
    Public Sub ReadCatalogTempFile(ByVal Index As Integer, ByVal sTempfilenameX As String, ByVal sTempFileNameY As String, ByVal isFrame As Boolean, Optional ByVal isTopTrim As Boolean = False, Optional ByVal editOption As Boolean = False)
        Dim Countx, z1 As String
        Dim k, n As Integer
        Dim ONCounter As Integer
        Dim ODCounter As Integer
        Dim gTableCounter As Integer
        Dim counter As Integer
        Dim optionIncomplete As Boolean
        
        ' ODCounter copies ONCounter, so the description array has the same shape as the
        ' option-number array.
        ONCounter = OptionCount(sTempfilenameX)
        ODCounter = ONCounter
        gTableCounter = GTableCount(sTempfilenameX)
        ' With options present but no G header, one table is assumed. This matches the "PO=" case
        ' below, which opens table 1 when no table is open yet.
        If ONCounter > 0 AndAlso gTableCounter <= 0 Then
            gTableCounter = 1 'If only one Gtable ,then Gtable can set =0 only
        End If
        
        
        Dim srLine As System.IO.StreamReader
        
        Dim tmpPN As String
        Dim tmpPLGA As String
        
        
        
        srLine = New System.IO.StreamReader(sTempfilenameX)
        
        ' Outside edit mode, an empty X file means the library returned nothing. A tile is then
        ' cleared, the glazed and pass-through types also run CheckForStrays, and Cancel is set
        ' for frames and tiles alike. In edit mode, the file is dropped only when it has no "PO="
        ' lines.
        If Not editOption Then
            If srLine.Peek = -1 Then
                If Not isFrame AndAlso srLine.Peek = -1 Then
                    ClearTile(Index)
                    If cTile(Index).Type = GaldaLinPAD.TileTypes.Pass_Through Or cTile(Index).Type = GaldaLinPAD.TileTypes.Architectural_Glazed Or cTile(Index).Type = GaldaLinPAD.TileTypes.Glazed_Centered Or cTile(Index).Type = GaldaLinPAD.TileTypes.Glazed_Double Then
                        CheckForStrays()
                    End If
                End If
                Cancel = True
                srLine.Close()
                System.IO.File.Delete(sTempfilenameX)
                System.IO.File.Delete(sTempFileNameY)
                Exit Sub
            End If
        ElseIf ONCounter = 0 Then
            srLine.Close()
            System.IO.File.Delete(sTempfilenameX)
            System.IO.File.Delete(sTempFileNameY)
            Exit Sub
        End If
        
        Dim substrX As String
        Dim strX As String
        Dim tmpPZS, tmpIM, tmpCG, tmpVO As String
        
        tmpPN = Nothing
        substrX = Nothing
        tmpPLGA = Nothing
        strX = Nothing
        tmpPZS = Nothing
        tmpIM = Nothing
        tmpCG = Nothing
        tmpVO = Nothing
        
        'Allocate memory for string arrays to avoid error
        'Since managed code allocate memory automatically,just count error between strY and ONCounter
        'if this error occur,just allocate memory like c
        Dim ONs(,) As String
        Dim ODs(,) As String
        Dim OGs(,) As String
        Dim GOLs(,) As String
        Dim GON_Level() As Integer
        ' Rows are tables and columns are options. Index 0 of each dimension is left for stray
        ' lines, because k and counter reach 1 before real data is stored. For 2 tables and 5
        ' options, each array is 3 by 6. counter restarts for each table, so no table can need
        ' more columns than the total option count.
        ReDim ONs(gTableCounter, ONCounter)
        ReDim ODs(gTableCounter, ODCounter)
        ReDim OGs(gTableCounter, ONCounter)
        ReDim GOLs(gTableCounter, ONCounter)
        Dim strY(gTableCounter, ONCounter) As String
        ' GON_Level(k) ends up holding the number of options read for table k.
        ReDim Preserve GON_Level(gTableCounter)
        
        Try
            
            Do While srLine.Peek <> -1
                
                Countx = srLine.ReadLine
                ' Only the key is uppercased, and the value after the first three characters keeps
                ' its case.
                z1 = Trim(Countx.Substring(3))
                Countx = Trim(UCase(Countx.Substring(0, 3)))
                
                'Cannot implement case 'G0'= , but has to do this , since G table can't be many (assume: between 0-255) because
                'The below code is extremely slow when G table up to 20!
                'If OptionCount=0 then differenct kind of Catalog parts(pan with and without Frames)
                'Since "PN=" and "PD=" "Catalog information appear before OG GON and GD, they are dealled with frist partion
                
                Select Case Countx
                    Case "PN="
                        tmpPN = z1
                    Case "PD="
                        substrX = z1
                    Case "PL="
                        tmpPLGA = z1
                    Case "WT="
                        strX = z1
                    Case "PZ="
                        tmpPZS = z1
                    Case "IM="
                        tmpIM = z1
                    Case "CG="
                        tmpCG = z1
                    Case "VO="
                        tmpVO = z1
                    ' Only the next expected header matches. While n is 0 only "G0=" matches, and
                    ' after that n is 1 and only "G1=" matches. Table G0 is therefore stored at
                    ' row 1, and each header restarts option numbering at 1.
                    Case "G" & n & "="
                        n = n + 1
                        'If there is no "PO=", but only "G0="...like this
                        k = n
                        counter = 0
                    ' Each "PO=" advances to the next option column. If no header has opened a
                    ' table yet, table 1 is opened here. Writing the running counter leaves the
                    ' table's final option count in GON_Level.
                    Case "PO="
                        counter = counter + 1
                        If k = 0 Then
                            n = n + 1
                            k = n
                        End If
                        GON_Level(k) = counter 'Use as Temporary
                    ' Option fields fill the column of the latest "PO=". A field seen before any
                    ' "PO=" lands in column 0, which the copy loops below never read.
                    Case "OG="
                        OGs(k, counter) = z1  'TileOptionGroup
                    Case "ON="
                        ONs(k, counter) = z1 'TileOptionNumber
                    Case "OD="
                        ODs(k, counter) = z1 'TileOptionDescription
                    Case "OL="
                        GOLs(k, counter) = z1 'TileOptionLevel
                End Select
                
            Loop
            
        Catch x As Exception
            ' A read error shows a message and ends parsing. Whatever was stored up to that point
            ' is still copied below.
            MsgBox(x.Message, MsgBoxStyle.Information, "Reading Catalog")
        Finally
            srLine.Close()
            System.IO.File.Delete(sTempfilenameX)
            System.IO.File.Delete(sTempFileNameY)
        End Try
        
        ' The destination is chosen here. isFrame with isTopTrim writes to cPanel(0) whatever
        ' Index is, isFrame alone writes to cPanel(Index), and otherwise the data goes to
        ' cTile(Index).
        If isFrame Then
            If isTopTrim = True Then
                With cPanel(0)
                    'Set PL,PD,PZ VO IM WT CG PN for Tiles'
                    .TopTrimOption.PD = substrX
                    .TopTrimOption.PL = tmpPLGA
                    .TopTrimOption.WT = strX
                    .TopTrimOption.PZ = tmpPZS
                    .TopTrimOption.IM = tmpIM
                    .TopTrimOption.CG = tmpCG
                    .TopTrimOption.VO = tmpVO
                    .TopTrimON_Counter = ONCounter
                    .TopTrim_Gtable_Counter = gTableCounter
                    ReDim .TopTrimON_Level(gTableCounter)
                    
                    ReDim .TopTrimOption.ONs(gTableCounter, ONCounter)
                    ReDim .TopTrimOption.ODs(gTableCounter, ONCounter)
                    ReDim .TopTrimOption.OGs(gTableCounter, ONCounter)
                    ReDim .TopTrimOption.OLs(gTableCounter, ONCounter)
                    ' Copies tables 1 to the table count and options 1 to each table's level. An
                    ' option number of "?" or "??" sets optionIncomplete, which is never reset, so
                    ' the complete flag ends False if any option matched. Option text is appended
                    ' to whatever these strings already held, one trailing space per value.
                    For k = 1 To .TopTrim_Gtable_Counter
                        .TopTrimON_Level(k) = GON_Level(k)
                        For n = 1 To .TopTrimON_Level(k)
                            .TopTrimOption.ONs(k, n) = ONs(k, n)
                            '<<<<<<<<<<<<<added 3/06/07 for cartbuilder'
                            If .TopTrimOption.ONs(k, n) = "??" Or .TopTrimOption.ONs(k, n) = "?" Then
                                optionIncomplete = True
                            End If
                            .TopTrimOptionComplete = Not optionIncomplete
                            .TopTrimOption.ODs(k, n) = ODs(k, n)
                            .TopTrimOption.OGs(k, n) = OGs(k, n)
                            .TopTrimOption.OLs(k, n) = GOLs(k, n)
                            .TopTrimOptions &= ONs(k, n) & " "
                            .TopTrimOptiondescriptions &= ODs(k, n) & " "
                        Next
                    Next
                    
                End With
            Else
                With cPanel(Index)
                    'Set PL,PD,PZ VO IM WT CG PN for Tiles'
                    .sifData.PD = substrX
                    .sifData.PL = tmpPLGA
                    .sifData.WT = strX
                    .sifData.PZ = tmpPZS
                    .sifData.IM = tmpIM
                    .sifData.CG = tmpCG
                    .sifData.VO = tmpVO
                    .FrameON_Counter = ONCounter
                    .GTable_Counter = gTableCounter
                    ReDim .FrameON_Level(gTableCounter)
                    
                    ReDim .sifData.ONs(gTableCounter, ONCounter)
                    ReDim .sifData.ODs(gTableCounter, ONCounter)
                    ReDim .sifData.OGs(gTableCounter, ONCounter)
                    ReDim .sifData.OLs(gTableCounter, ONCounter)
                    ' Same copy as the top-trim branch, but into the frame fields of
                    ' cPanel(Index).
                    For k = 1 To .GTable_Counter
                        .FrameON_Level(k) = GON_Level(k)
                        For n = 1 To .FrameON_Level(k)
                            .sifData.ONs(k, n) = ONs(k, n)
                            '<<<<<<<<<<<<added 3/06/07 for cartbuilder'
                            If .sifData.ONs(k, n) = "??" Or .sifData.ONs(k, n) = "?" Then
                                optionIncomplete = True
                            End If
                            .Complete = Not optionIncomplete
                            .sifData.ODs(k, n) = ODs(k, n)
                            .FrameOptions &= ONs(k, n) & " "
                            .FrameOptionDescriptions &= ODs(k, n) & " "
                            .sifData.OGs(k, n) = OGs(k, n)
                            .sifData.OLs(k, n) = GOLs(k, n)
                        Next
                    Next
                    
                End With
            End If
        Else
            With cTile(Index)
                'Set PL,PD,PZ VO IM WT CG PN for Tiles'
                .sifData.PD = substrX
                .sifData.PL = tmpPLGA
                .sifData.WT = strX
                .sifData.PZ = tmpPZS
                .sifData.IM = tmpIM
                .sifData.CG = tmpCG
                .sifData.VO = tmpVO
                .TileON_Counter = ONCounter
                .GTable_Counter = gTableCounter
                'N whiteboard needs special handling
                If .TileON_Counter >= 0 And .Type = GaldaLinPAD.TileTypes.Whiteboard And (.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.NN Or .WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.SN) Then
                    IncompleteOptions_Tile(Index)
                    Exit Sub
                End If
                ReDim .TileON_Level(gTableCounter)
                
                ReDim .sifData.ONs(gTableCounter, ONCounter)
                ReDim .sifData.ODs(gTableCounter, ONCounter)
                ReDim .sifData.OGs(gTableCounter, ONCounter)
                ReDim .sifData.OLs(gTableCounter, ONCounter)
                ' Same copy into the tile's fields. The inner bound reads GON_Level directly,
                ' which equals the TileON_Level just stored.
                For k = 1 To .GTable_Counter
                    .TileON_Level(k) = GON_Level(k)
                    For n = 1 To GON_Level(k)
                        .sifData.OGs(k, n) = OGs(k, n)
                        .sifData.ONs(k, n) = ONs(k, n)
                        '<<<<<<<<<<<<added 3/06/07 for cartbuilder'
                        If .sifData.ONs(k, n) = "??" Or .sifData.ONs(k, n) = "?" Then
                            optionIncomplete = True
                        End If
                        .Complete = Not optionIncomplete
                        .sifData.ODs(k, n) = ODs(k, n)
                        .sifData.OLs(k, n) = GOLs(k, n)
                        .TileOptions &= ONs(k, n) & " "
                        .TileOptionDescriptions &= ODs(k, n) & " "
                    Next
                Next
                
            End With
        End If
        
        
    End Sub
    
End Module
