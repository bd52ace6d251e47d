' Fetches catalog data for one frame, top trim or tile and loads it into that component.
' getCatalogReader makes two empty temp files, in edit mode writes the component's current option
' string into the second, passes both paths to cCatalogReader, and then calls ReadCatalogTempFile
' to parse the first file as three-character PREFIX= lines. OptionCount and GTableCount pre-scan
' that same file so the parser can size its arrays before the real pass. isFrame and isTopTrim
' pick the target: top trim always lives on cPanel(0), frames on cPanel(Index), tiles on
' cTile(Index).
Option Strict Off
Option Explicit On

Imports ProjectMelreRa_Euro
Imports System.IO

Namespace Global.ProjectPanelRenneNia
Module mReadCatalog
	
	Private theWidth As String


    ''' <summary>
    ''' In edit mode only options already loaded are sent back, meaning the matching counter is
    ''' above zero and the option string is not empty; otherwise file Y stays empty.
    ''' </summary>
    Public Sub getCatalogReader(ByVal Index As Integer, ByVal pm As String, ByVal pP As String, Optional ByVal isFrame As Boolean = False, Optional ByVal isTopTrim As Boolean = False, Optional ByVal EditOption As Boolean = False)
        'get a file to write part number and descriptions
        Dim stempFileNameX As String = Path.GetTempFileName
        ' create the stream and close
        Dim F As FileStream = New FileStream(stempFileNameX, FileMode.Create)

        'get a file to write part number and descriptions
        Dim stempFileNameY As String = Path.GetTempFileName
        ' create the stream and close
        Dim G As FileStream = New FileStream(stempFileNameY, FileMode.Create)
        ' Path.GetTempFileName already creates each file; opening with FileMode.Create and closing
        ' at once leaves both at zero length before anything is written.
        F.Close()
        G.Close()
        Dim strOption As String = ""
        If EditOption Then
            If isFrame Then

                If isTopTrim Then

                    ' Top trim reads its options from cPanel(0) whatever Index is passed, matching
                    ' where ReadCatalogTempFile stores them.
                    If cPanel(0).TopTrimON_Counter > 0 And cPanel(0).TopTrimOptions <> "" Then
                        strOption = cPanel(0).TopTrimOptions
                    End If
                Else
                    If cPanel(Index).FrameON_Counter > 0 And cPanel(Index).FrameOptions <> "" Then
                        strOption = cPanel(Index).FrameOptions
                    End If
                End If

            Else
                If cTile(Index).TileON_Counter > 0 And cTile(Index).TileOptions <> "" Then
                    strOption = cTile(Index).TileOptions
                End If
            End If

            If strOption <> "" Then
                ' The stored string is the space-terminated list that ReadCatalogTempFile builds,
                ' e.g. "RD BL "; each space becomes character 160, a non-breaking space, before
                ' writing.
                strOption = strOption.Replace(" ", Convert.ToChar(160))
                ' A failed write is ignored and the lookup still runs, with Y as it was left.
                Try
                    cCatalogReader.WriteOptionToTempFile(strOption, stempFileNameY)
                Catch
                End Try

            End If
        End If


        'get and read the catalog lines - option part, number and descriptions
        cCatalogReader.GetCatalogReader(pm, pP, stempFileNameX, stempFileNameY, False)
        ' Lets pending UI messages be handled before the result file is parsed.
        Application.DoEvents()
        
        ReadCatalogTempFile(Index, stempFileNameX, stempFileNameY, isFrame, isTopTrim, EditOption)

    End Sub

    ''' <summary>
    ''' Counts PO= lines, one per option across all tables. A line shorter than three characters
    ''' does not match.
    ''' </summary>
    Function OptionCount(ByVal sTempfilenameX As String) As Integer

        Dim strBuffer As String
        Dim iOptions As Integer
        Dim sw As StreamReader

        sw = New StreamReader(sTempfilenameX)

        While sw.Peek <> -1
            strBuffer = sw.ReadLine
            ' Uppercasing means "po=" also counts; trimming acts on the three-character prefix
            ' only, so a line indented by one space gives " PO" → "PO" and is not counted.
            strBuffer = Trim(UCase(Left$(strBuffer, 3)))

            Select Case strBuffer
                Case "PO="
                    iOptions = iOptions + 1
            End Select
        End While

        sw.Close()
        Return (iOptions)

    End Function

	''' <summary>
	''' Counts table-header lines, from G0= to G9=, in the result file; ReadCatalogTempFile uses the
	''' count as the first array bound.
	''' </summary>
	Function GTableCount(ByVal sTempfilenameX As String) As Integer
		
		Dim strBuffer As String
		Dim strGtables As Integer
		Dim sw As StreamReader
		Dim intCounter As Integer
		
		
		sw = New StreamReader(sTempfilenameX)
		
		Do While sw.Peek <> - 1
			
			strBuffer = sw.ReadLine
			' Only the first three characters are compared, so a two-digit header such as G10=
			' never matches.
			strBuffer = Trim(UCase(Left$(strBuffer, 3)))
			intCounter = 0
			' Tries each digit 0 to 9 in turn; a line can equal at most one of the ten strings, so
			' each header adds exactly one.
			Do 
				Select Case strBuffer
					Case "G" & intCounter & "="
						strGtables = strGtables + 1
				End Select
				intCounter = intCounter + 1
			Loop Until intCounter > 9
		Loop 
		
		sw.Close()
		
		GTableCount = strGtables
		
		
		
	End Function
	''' <summary>
	''' Parses file X into part fields and per-table option arrays, then copies them onto the frame,
	''' top trim or tile. Both temp files are deleted before the method returns.
	''' </summary>
	Public Sub ReadCatalogTempFile(ByVal Index As Integer, ByVal sTempfilenameX As String, ByVal sTempFileNameY As String, ByVal isFrame As Boolean, Optional ByVal isTopTrim As Boolean = False, Optional ByVal editOption As Boolean = False)
				
		Dim strBuffer As String
		Dim strDummy As String
        Dim iOpCounter, iGCounter As Integer
		Dim strONS(,) As String
		Dim strODS(,) As String
		Dim strOGS(,) As String
		Dim strOLS(,) As String
		Dim strPO_Counter() As Integer
		Dim sw As StreamReader
		
		Dim strPN As String
		Dim strPD As String
		Dim strPZ As String
		Dim strPL As String
		Dim strIM As String
		Dim strCG As String
		Dim strVO As String
        Dim strWT As String
        Dim strON(,) As String

        Dim iGTableCount As Integer
        Dim iOptionCount As Integer

        Dim iGTableIndex As Integer
        Dim iOptionIndex As Integer

        iOptionCount = OptionCount(sTempfilenameX)
        iGTableCount = GTableCount(sTempfilenameX)
        ' Options with no header at all are treated as one table; the parser matches this by
        ' opening table 1 at the first PO= when no header has been seen.
        If iOptionCount > 0 AndAlso iGTableCount <= 0 Then iGTableCount = 1


        sw = New StreamReader(sTempfilenameX)

        ' Outside edit mode an empty result means the code is unknown; only a tile is cleared, but
        ' the shared Cancel flag is set for frames too.
        If editOption = False Then
            If sw.Peek = -1 Then
                'No information returned about this component code
                If isFrame = False Then
                    ClearTile(Index)

                    CheckForStrays()
                End If
                Cancel = True
                sw.Close()
                File.Delete(sTempfilenameX)
                File.Delete(sTempFileNameY)
                Exit Sub
            End If
        Else
            ' In edit mode a result with no options leaves the component as it was; the temp files
            ' are still removed.
            If iOptionCount = 0 Then
                sw.Close()
                File.Delete(sTempfilenameX)
                File.Delete(sTempFileNameY)
                Exit Sub
            End If
        End If

        strPN = ""
        strPD = ""
        strPL = ""
        strWT = ""
        strPZ = ""
        strIM = ""
        strCG = ""
        strVO = ""

        ' Each table's second bound is the total option count, so even one table holding every
        ' option fits. Slot 0 in either dimension only receives lines read before the first header
        ' or PO=, and the copy loops below start at 1.
        ReDim strONS(iGTableCount, iOptionCount)
        ReDim strODS(iGTableCount, iOptionCount)
        ReDim strOGS(iGTableCount, iOptionCount)
        ReDim strOLS(iGTableCount, iOptionCount)
        ReDim strON(iGTableCount, iOptionCount)

        ReDim Preserve strPO_Counter(iGTableCount)



        Try

            Do While sw.Peek <> -1
                strBuffer = sw.ReadLine
                ' strDummy is the value after the three-character prefix, trimmed.
                strDummy = Trim(Mid$(strBuffer, 4))
                strBuffer = Trim(UCase(Left$(strBuffer, 3)))
                Select Case strBuffer
                    Case "PN="
                        strPN = strDummy

                    Case "PD="
                        strPD = strDummy

                    Case "PL="
                        strPL = strDummy

                    Case "WT="
                        strWT = strDummy

                    Case "PZ="
                        strPZ = strDummy

                    Case "IM="
                        strIM = strDummy

                    Case "CG="
                        strCG = strDummy

                    Case "VO="
                        strVO = strDummy

                    ' Headers only match in sequence because iGTableIndex holds the number
                    ' expected next: G0= opens table 1, then G1= opens table 2. A header out of
                    ' sequence matches no case, so its options stay in the previous table.
                    ' Example: G0=, PO=, ON=RD, PO=, ON=BL, G1=, PO=, ON=?? gives strPO_Counter =
                    ' {0, 2, 1} and arrays sized (2, 3).
                    Case "G" & iGTableIndex & "="
                        iGTableIndex = iGTableIndex + 1
                        iGCounter = iGTableIndex
                        iOpCounter = 0
                    Case "PO="

                        iOpCounter = iOpCounter + 1
                        ' First PO= with no header yet: open table 1 implicitly.
                        If iGCounter = 0 Then
                            iGTableIndex = iGTableIndex + 1
                            iGCounter = iGTableIndex
                        End If

                        'stocked each option number to operate with corresponding OG, OD, OL
                        strPO_Counter(iGCounter) = iOpCounter

                    ' OG=, ON=, OD= and OL= attach to the most recent PO= in the current table.
                    Case "OG="
                        strOGS(iGCounter, iOpCounter) = strDummy

                    Case "ON="
                        strONS(iGCounter, iOpCounter) = strDummy

                    Case "OD="
                        strODS(iGCounter, iOpCounter) = strDummy

                    ' AN= and AD= write the same slots as ON= and OD=, so whichever line comes
                    ' later wins.
                    Case "AN="       'special (blueprint only) options

                        strONS(iGCounter, iOpCounter) = strDummy

                    Case "AD="
                        strODS(iGCounter, iOpCounter) = strDummy

                    Case "OL="
                        strOLS(iGCounter, iOpCounter) = strDummy

                End Select
            Loop

        Catch e As Exception

            ' The error is only shown; whatever was parsed before it is still applied to the
            ' component below.
            MsgBox(e.Message, MsgBoxStyle.Information, "Reading Catalog")


        Finally
            ' Runs on success and on error alike, so both temp files are gone before the results
            ' are copied.
            sw.Close()
            File.Delete(sTempfilenameX)
            File.Delete(sTempFileNameY)
        End Try

        If isFrame Then

            If isTopTrim Then

                With cPanel(0)

                    .TopTrimOption.PD = strPD
                    .TopTrimOption.PL = strPL
                    .TopTrimOption.WT = strWT
                    .TopTrimOption.PZ = strPZ
                    .TopTrimOption.IM = strIM
                    .TopTrimOption.CG = strCG
                    .TopTrimOption.VO = strVO

                    .TopTrimON_Counter = iOptionCount
                    .TopTrim_Gtable_Counter = iGTableCount

                    ' Rebuilt as space-terminated lists of option numbers and descriptions;
                    ' getCatalogReader sends this option string back in edit mode.
                    .TopTrimOptions = ""
                    .TopTrimOptiondescriptions = ""

                    ' Index 0 is never filled; levels are read from 1 to the table count.
                    ReDim .TopTrimON_Level(iGTableCount)

                    ReDim .TopTrimOption.ONs(iGTableCount, iOptionCount)
                    ReDim .TopTrimOption.ODs(iGTableCount, iOptionCount)
                    ReDim .TopTrimOption.OGs(iGTableCount, iOptionCount)
                    ReDim .TopTrimOption.OLs(iGTableCount, iOptionCount)

                    ' Stays True unless some option number is "?" or "??", which marks an
                    ' unresolved choice.
                    .TopTrimOptionComplete = True
                    For iGTableIndex = 1 To .TopTrim_Gtable_Counter

                        .TopTrimON_Level(iGTableIndex) = strPO_Counter(iGTableIndex)

                        For iOptionIndex = 1 To .TopTrimON_Level(iGTableIndex)
                            .TopTrimOption.ONs(iGTableIndex, iOptionIndex) = strONS(iGTableIndex, iOptionIndex)
                            If .TopTrimOption.ONs(iGTableIndex, iOptionIndex) = "??" Or .TopTrimOption.ONs(iGTableIndex, iOptionIndex) = "?" Then
                                .TopTrimOptionComplete = False
                            End If
                            .TopTrimOption.ODs(iGTableIndex, iOptionIndex) = strODS(iGTableIndex, iOptionIndex)
                            .TopTrimOption.OGs(iGTableIndex, iOptionIndex) = strOGS(iGTableIndex, iOptionIndex)
                            .TopTrimOption.OLs(iGTableIndex, iOptionIndex) = strOLS(iGTableIndex, iOptionIndex)
                            .TopTrimOptions = .TopTrimOptions & strONS(iGTableIndex, iOptionIndex) & " "
                            .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & strODS(iGTableIndex, iOptionIndex) & " "

                        Next iOptionIndex
                    Next iGTableIndex

                End With

            Else
                With cPanel(Index)

                    .sifData.PD = strPD
                    .sifData.PL = strPL
                    .sifData.WT = strWT
                    .sifData.PZ = strPZ
                    .sifData.IM = strIM
                    .sifData.CG = strCG
                    .sifData.VO = strVO

                    .FrameON_Counter = iOptionCount
                    .GTable_Counter = iGTableCount

                    .FrameOptions = ""
                    .FrameOptionDescriptions = ""

                    ReDim .FrameON_Level(iGTableCount)

                    ReDim .sifData.ONs(iGTableCount, iOptionCount)
                    ReDim .sifData.ODs(iGTableCount, iOptionCount)
                    ReDim .sifData.OGs(iGTableCount, iOptionCount)
                    ReDim .sifData.OLs(iGTableCount, iOptionCount)
                    ' OriginalON receives each catalog number before the edit-mode override below
                    ' can replace it.
                    ReDim .sifData.OriginalON(iGTableCount, iOptionCount)

                    .Complete = True
                    For iGTableIndex = 1 To .GTable_Counter

                        .FrameON_Level(iGTableIndex) = strPO_Counter(iGTableIndex)
                        For iOptionIndex = 1 To .FrameON_Level(iGTableIndex)
                            .sifData.ONs(iGTableIndex, iOptionIndex) = strONS(iGTableIndex, iOptionIndex)
                            If .sifData.ONs(iGTableIndex, iOptionIndex) = "??" Or .sifData.ONs(iGTableIndex, iOptionIndex) = "?" Then
                                .Complete = False
                            End If
                            .sifData.OriginalON(iGTableIndex, iOptionIndex) = .sifData.ONs(iGTableIndex, iOptionIndex)
                            .sifData.ODs(iGTableIndex, iOptionIndex) = strODS(iGTableIndex, iOptionIndex)
                            .sifData.OGs(iGTableIndex, iOptionIndex) = strOGS(iGTableIndex, iOptionIndex)
                            .sifData.OLs(iGTableIndex, iOptionIndex) = strOLS(iGTableIndex, iOptionIndex)

                            'If comes from the edit option , frame types should keep the saved frame types'
                            If editOption = True AndAlso .Flattened = False Then
                                ' The override applies to frame 0, or to frame 1 when panel 0 has
                                ' type PT_None or is hidden: the Panel Type option described as
                                ' Bare Frame takes strPanelTypeName.
                                If Index = 0 Then
                                    If .sifData.OGs(iGTableIndex, iOptionIndex) = "Panel Type" And .sifData.ODs(iGTableIndex, iOptionIndex) = "Bare Frame" Then
                                        .sifData.ONs(iGTableIndex, iOptionIndex) = strPanelTypeName
                                    End If
                                Else
                                    If Index = 1 AndAlso (cPanel(0).Type = cRenneNiaPanel.PanelTypes.PT_None _
                                        Or Not cPanel(0).Visible) Then
                                        If .sifData.OGs(iGTableIndex, iOptionIndex) = "Panel Type" And .sifData.ODs(iGTableIndex, iOptionIndex) = "Bare Frame" Then
                                            .sifData.ONs(iGTableIndex, iOptionIndex) = strPanelTypeName
                                        End If
                                    End If

                                End If
                            End If

                            ' Built from strONS rather than from ONs, so FrameOptions keeps the
                            ' catalog number even where ONs was replaced above.
                            .FrameOptions = .FrameOptions & strONS(iGTableIndex, iOptionIndex) & " "
                            .FrameOptionDescriptions = .FrameOptionDescriptions & strODS(iGTableIndex, iOptionIndex) & " "

                        Next
                    Next
                End With


            End If

        Else
            With cTile(Index)

                ' A whiteboard with option NN and no catalog options goes to
                ' IncompleteOptions_Tile, and none of the catalog fields are copied.
                If iOptionCount = 0 And .Type = TormeNex.TileTypes.Whiteboard And .WhiteBoardOption = TormeNex.WhiteBoardOptions.NN Then
                    IncompleteOptions_Tile(Index)

                Else
                    ' Special tiles keep their existing PD and PL; the other fields are always
                    ' replaced.
                    If Not .Specials.special Then
                        .sifData.PD = strPD
                        .sifData.PL = strPL
                    End If

                    .sifData.WT = strWT
                    .sifData.PZ = strPZ
                    .sifData.IM = strIM
                    .sifData.CG = strCG
                    .sifData.VO = strVO

                    .TileON_Counter = iOptionCount
                    .GTable_Counter = iGTableCount

                    .TileOptions = ""
                    .TileOptionDescriptions = ""

                    ReDim .TileON_Level(iGTableCount)

                    ReDim .sifData.ONs(iGTableCount, iOptionCount)
                    ReDim .sifData.ODs(iGTableCount, iOptionCount)
                    ReDim .sifData.OGs(iGTableCount, iOptionCount)
                    ReDim .sifData.OLs(iGTableCount, iOptionCount)

                    .Complete = True
                    For iGTableIndex = 1 To .GTable_Counter
                        ' TileON_Level gets each table's option count, the same value that bounds
                        ' the inner loop.
                        .TileON_Level(iGTableIndex) = strPO_Counter(iGTableIndex)

                        For iOptionIndex = 1 To strPO_Counter(iGTableIndex)
                            .sifData.OGs(iGTableIndex, iOptionIndex) = strOGS(iGTableIndex, iOptionIndex)

                            .sifData.ONs(iGTableIndex, iOptionIndex) = strONS(iGTableIndex, iOptionIndex)
                            If .sifData.ONs(iGTableIndex, iOptionIndex) = "??" Or .sifData.ONs(iGTableIndex, iOptionIndex) = "?" Then
                                .Complete = False
                            End If
                            .sifData.ODs(iGTableIndex, iOptionIndex) = strODS(iGTableIndex, iOptionIndex)
                            .sifData.OLs(iGTableIndex, iOptionIndex) = strOLS(iGTableIndex, iOptionIndex)
                            .TileOptions = .TileOptions & strONS(iGTableIndex, iOptionIndex) & " "
                            .TileOptionDescriptions = .TileOptionDescriptions & strODS(iGTableIndex, iOptionIndex) & " "

                        Next
                    Next
                End If
            End With
        End If 'Isframe
    End Sub

End Module
End Namespace
