Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    '*************************************************************************************
    'Import Base Panel/Panel Frame Info from the TEKSIF
    '*************************************************************************************
    Private Sub ImportBasePanelFrameFromTEKSif(ByVal fileName As String, ByVal typeName As String)
        Dim Done As Boolean
        Dim o As Integer, p As Integer
        'if type exist (returns true) then execute....
        If TypeExist(fileName) Then
            Dim SectionTitle As String, ImportLine As String
            Dim TypeInfoStream As System.IO.StreamReader
            Dim ACDone As Boolean, BCDone As Boolean
            Dim Equals As Integer
            Dim k As Integer
            Dim ONlocal As Integer
            Dim OperatorLocal As Integer
            Dim TypeOptionGTableCount As Integer
            Dim PZVariable As String
            Dim ImportData As String
            Dim IMdata As String
            Dim CGdata As String
            '3.4.0.0 11/23/2010 List DHS in panel builder
            Dim PanelHeightTotal As String
            Dim DHS_Switch_Value As String
            '3.6.0.0 02/16/2012
            Dim tempPN As String = ""
            Dim tempPD As String = ""
            Dim tempPL As String = ""
            Dim tempTKans As String = ""
            Dim tempTAC As String = ""

            'Count the number of options
            Dim TypeOptionCount As Integer = GetFrameOptionCountFromTekSif(fileName)
            TypeOptionGTableCount = GetFrameOptionGTableCountFromTekSif(fileName)

            Dim PanelFrameON(TypeOptionGTableCount, TypeOptionCount) As String
            Dim PanelFrameOD(TypeOptionGTableCount, TypeOptionCount) As String
            Dim PanelFrameOG(TypeOptionGTableCount, TypeOptionCount) As String
            Dim PanelFrameOL(TypeOptionGTableCount, TypeOptionCount) As String
            Dim PanelGTableFrameCount(TypeOptionGTableCount) As Integer 'Frame G

            Dim PanelTFR As String
            PanelTFR = ""
            Dim PanelTMC As String, PanelTHT As String
            Dim StringData As String

            PZVariable = ""
            IMdata = ""
            CGdata = ""

            'initialize temp variable
            StringData = ""
            PanelTMC = ""
            PanelTHT = ""
            '3.4.0.0 11/23/2010 List DHS in panel builder
            PanelHeightTotal = ""
            DHS_Switch_Value = ""

            Try
            TypeInfoStream = New System.IO.StreamReader(fileName)
            'skip lines until the TYPE= is found, identified by typename..
            'i.e.  get all the typeinfo from the type except the frame options...
            While Not Done
                ' The loop ends only at the TTH= line of the matching type. TPD=, TFR=, TMC= and
                ' THT= must come before it within that type, or the panel gets empty strings for
                ' them. If no matching type reaches TTH=, the method returns at the end of the file.
                ImportLine = TypeInfoStream.ReadLine()
                If ImportLine Is Nothing Then Exit Sub
                ' InStr is 1-based, so the title keeps the "=". For "THT=2000", Equals is 4,
                ' SectionTitle is "THT=" and ImportData is "2000". A line with no "=" gives an
                ' empty title and the whole line as data.
                Equals = InStr(ImportLine, "=")
                SectionTitle = ImportLine.Substring(0, Equals)
                ImportData = ImportLine.Substring(Equals, ImportLine.Length - Equals)
                Select Case SectionTitle
                    Case "TPN="
                        strPanelTypeName = ImportData
                        If ImportData = typeName Then
                            ACDone = True
                        End If
                End Select

                If ACDone Then
                    Select Case SectionTitle
                        Case "TPD="
                            StringData = ImportData
                        Case "TFR="
                            PanelTFR = ImportData
                            ' TFR codes in the first list mark a base panel and use slot 0. Codes
                            ' 4, 86, 87 and 19 mark an add-on and move to the next slot. p is
                            ' local and starts at 0, so an add-on loaded here goes into slot 1.
                            Select Case ImportData
                                Case "2", "3", "5", "7", "8", "9", "10", "11", "12", "16", "17", "18", "21", "22", "70", "71", "72", "73"
                                    p = 0
                                Case "4", "86", "87", "19" 'need to add value "87" = MP split 2nd rail, "19" = CDS fixed width semi-segemented, added OX-176
                                    p = p + 1
                            End Select
                        Case "TMC="
                            PanelTMC = ImportData
                        Case "THT="
                            PanelTHT = ImportData
                        Case "TTH="
                            PanelHeightTotal = ImportData
                            With cPanel(p)
                                'this is the description of the type, i.e. SD40 Single door...directly on the type card....
                                .TypeDescription = StringData
                                .TFR = PanelTFR
                                ConverteTFRtoPaneltypeFrameStyles(PanelTFR, p)
                                .Index = p

                                'Set the panel height	
                                .pHeight = ConvertPanelHeight_STR_PH(PanelTHT, p)
                                .pHeightTotal = ConvertPanelHeight_STR_PH(PanelHeightTotal, p)

                            End With

                            CatalogCode = PanelTMC

                            'report the name of the type to the paneltype label on side2 of the base panel
                            cboTypes.Text = strPanelTypeName
                            txtPanelTypeDescription.Text = cPanel(p).TypeDescription

                            ' The part number is built with an "xx" ending. The second pass
                            ' matches it against PN= lines while ignoring those last two
                            ' characters.
                            cPanel(p).PartNumber = FindPartNumber_Panel(cPanel(p).Type, PanelTHT, "xx", p)

                            If p = 0 Then
                                CheckTabG(0)
                                SetBaseFrameInfo(cPanel(0).Type, True)
                                SetPanelOptionLabel()
                            Else
                                ' The add-on's height and type are registered on base panel 0.
                                ' This method only writes cPanel(0) when loading a base type, so
                                ' the base keeps whatever was loaded into it before.
                                cPanel(0).AddOn_Add(cPanel(p).pHeight, cPanel(p).Type, False) 'add the add-on type to the base of 0
                                AddOn_Added(p)
                            End If

                            Done = True
                    End Select
                End If
            End While

            ' The file is read again from the start because the PN= block is located by the part
            ' number, and that is only known after the first pass. BCDone was never set in the
            ' first pass, so it starts out False.
            TypeInfoStream.Close()
            Done = False
            TypeInfoStream = New System.IO.StreamReader(fileName)
            ACDone = False
            While Not Done

                '3.6.0.0 02/16/2012
                ImportLine = TypeInfoStream.ReadLine()
                If ImportLine Is Nothing Then Exit Sub
                Equals = InStr(ImportLine, "=")
                SectionTitle = ImportLine.Substring(0, Equals)
                ImportData = ImportLine.Substring(Equals, ImportLine.Length - Equals)

                If SectionTitle = "TPN=" And ImportData = typeName Then
                    ACDone = True
                End If

                If ACDone Then
                    'skip to the section section that defines the PN...
                    '2/2/05 changed to only look at more left characters
                    Select Case SectionTitle
                        Case "PN="
                            tempPN = cPanel(p).PartNumber
                            ' All but the last two characters are compared, so a part number
                            ' "4711xx" matches PN=471103. Both values need at least two
                            ' characters, or Substring throws. Once set, BCDone stays set for the
                            ' rest of the file.
                            If tempPN.Substring(0, tempPN.Length - 2) = ImportData.Substring(0, ImportData.Length - 2) Then BCDone = True
                        Case Else
                    End Select

                    If BCDone Then
                        '3.6.0.0 02/16/2012
                        Select Case SectionTitle

                            Case "PD="
                                tempPD = ImportData
                            Case "WD="
                                DHS_Switch_Value = ImportData
                            Case "PL="
                                tempPL = ImportData
                            Case "WT="
                                '3.4.0.0 11/23/2010 List DHS in panel builder
                                tempTAC = ImportData
                            Case "VO="
                                tempTKans = ImportData
                            Case "OSL="
                                'begin a new level
                                If ImportData = "0" Then
                                    o = o + 1
                                    OperatorLocal = 0
                                End If
                            ' OG= opens the next option slot, and ON=, OD= and OP= fill the
                            ' current slot, so they must follow their OG=. More levels or slots
                            ' than the counts taken from the file raise IndexOutOfRangeException.
                            Case "OG="
                                OperatorLocal = OperatorLocal + 1
                                'set the level
                                PanelGTableFrameCount(o) = OperatorLocal
                                'Set the type/frame
                                PanelFrameOG(o, OperatorLocal) = ImportData
                            Case "ON="
                                PanelFrameON(o, OperatorLocal) = ImportData
                            Case "OD="
                                PanelFrameOD(o, OperatorLocal) = ImportData
                            Case "OP="
                                PanelFrameOL(o, OperatorLocal) = ImportData
                            ' TK= ends the read and copies everything into the panel. Without TK= in
                            ' the matched PN block the method returns at the end of the file.
                            Case "TK="
                                Done = True
                                With cPanel(p)
                                    'need these data for screens that use sifData
                                    .sifData.PL = tempPL
                                    .sifData.PD = tempPD
                                    .sifData.WT = tempTAC
                                    .sifData.PZ = PZVariable
                                    .sifData.IM = IMdata
                                    .sifData.CG = CGdata
                                    .sifData.VO = tempTKans

                                    'Set the ON COUNT based on count of the sif options ON data
                                    .FrameON_Counter = TypeOptionCount
                                    'set the GTABLE count based on the number of option gtables
                                    .GTable_Counter = TypeOptionGTableCount
                                    ' ReDim without Preserve drops the option arrays this panel
                                    ' held before, so a reload replaces its options rather than
                                    ' merging with them.
                                    ReDim .FrameON_Level(TypeOptionGTableCount)
                                    ReDim .sifData.ONs(TypeOptionGTableCount, TypeOptionCount)
                                    ReDim .sifData.ODs(TypeOptionGTableCount, TypeOptionCount)
                                    ReDim .sifData.OGs(TypeOptionGTableCount, TypeOptionCount)
                                    ReDim .sifData.OLs(TypeOptionGTableCount, TypeOptionCount)
                                    '11/20/12 OX 244
                                    ReDim .sifData.OriginalON(TypeOptionGTableCount, TypeOptionCount)
                                    'set the ONS based on reading up the sif options and filling all the ONS
                                    .Complete = True
                                    For k = 1 To .GTable_Counter
                                        .FrameON_Level(k) = PanelGTableFrameCount(k)
                                        For ONlocal = 1 To .FrameON_Level(k)
                                            .sifData.ONs(k, ONlocal) = PanelFrameON(k, ONlocal)

                                            'If one of the options is a "??" then check for "?" because grid had auto update
                                            If .sifData.ONs(k, ONlocal) = "??" Or .sifData.ONs(k, ONlocal) = "?" Then
                                                .Complete = False
                                            End If
                                            ' Kept for SwitchBaseFrameOptions, as the add-ons keep theirs.
                                            .sifData.OriginalON(k, ONlocal) = .sifData.ONs(k, ONlocal)

                                            .sifData.ODs(k, ONlocal) = PanelFrameOD(k, ONlocal)
                                            ' Each value is appended with a trailing space, so ON
                                            ' values A1 and B2 add "A1 B2 ".
                                            .FrameOptions = .FrameOptions + PanelFrameON(k, ONlocal) + " "
                                            .FrameOptionDescriptions = .FrameOptionDescriptions + PanelFrameOD(k, ONlocal) + " "
                                            .sifData.OGs(k, ONlocal) = PanelFrameOG(k, ONlocal)
                                            .sifData.OLs(k, ONlocal) = PanelFrameOL(k, ONlocal)

                                        Next
                                    Next

                                    'set the outside pictures for the green panels after finishing.....
                                    If .FrameON_Counter > 0 Then
                                        If .Complete = True Then
                                            outsidePic(p).Image = My.Resources.Complete
                                        Else
                                            outsidePic(p).Image = My.Resources.Incomplete
                                        End If
                                    Else
                                        .Complete = False
                                        outsidePic(p).Image = My.Resources.Incomplete
                                    End If
                                End With
                            Case Else

                        End Select
                    End If
                End If
            End While
            Finally
                If TypeInfoStream IsNot Nothing Then TypeInfoStream.Close()
            End Try
        End If

    End Sub
    'load the sif into the 2d arrays for the FrameOptions

    Private Sub ImportBasePanelFrameFromTEKSif(ByVal fileName As String)
        Dim Done As Boolean
        Dim PanelTN As Integer
        If TypeExist(fileName) Then
            'declare variables...
            Dim Equals As Integer 'vales for parsing the strings....
            Dim SectionTitle As String, ImportLine As String 'vales for importing ...... section titles and imports...
            Dim TypeInfoStream As System.IO.StreamReader
            Dim ONlocal As Integer, ODLocal As Integer
            Dim OperatorLocal As Integer
            Dim TypeOptionGTableCount As Integer
            Dim PanelTFR As String
            Dim PZVariable As String
            'define variables for the gtable counter
            Dim k As Integer
            Dim ImportData As String
            Dim IMdata As String
            Dim CGdata As String
            '3.4.0.0 11/23/2010 List DHS in panel builder
            Dim PanelHeightTotal As String
            '3.6.0.0 02/16/2012
            Dim tempPN As String = ""
            Dim tempPD As String = ""
            Dim tempPL As String = ""
            Dim tempTKans As String = ""
            Dim tempTAC As String = ""

            'Count the number of options
            Dim TypeOptionCount As Integer = GetFrameOptionCountFromTekSif(fileName)
            TypeOptionGTableCount = GetFrameOptionGTableCountFromTekSif(fileName)

            Dim PanelFrameON(TypeOptionGTableCount, TypeOptionCount) As String
            Dim PanelFrameOD(TypeOptionGTableCount, TypeOptionCount) As String
            Dim PanelFrameOG(TypeOptionGTableCount, TypeOptionCount) As String
            Dim PanelFrameOL(TypeOptionGTableCount, TypeOptionCount) As String
            Dim PanelGTableFrameCount(TypeOptionGTableCount) As Integer

            PanelTFR = ""
            Dim PanelTMC As String, PanelTHT As String
            Dim StringData As String
            PZVariable = ""
            IMdata = ""
            CGdata = ""

            'initialize temp variable
            StringData = ""
            PanelTMC = ""
            PanelTHT = ""
            '3.4.0.0 11/23/2010 List DHS in panel builder
            PanelHeightTotal = ""

            TypeInfoStream = New System.IO.StreamReader(fileName)

            Dim SplitPanelTypePhNow As Integer = -1
            ' The level before each type's first one, so each type takes only its own levels.
            Dim TypeLevelStart() As Integer = Nothing
            Do Until TypeInfoStream.EndOfStream
                ImportLine = TypeInfoStream.ReadLine()

                If ImportLine = "TP=TYPE" Then
                    '3.6.0.0 02/16/2012
                    SplitPanelTypePhNow = SplitPanelTypePhNow + 1
                    ReDim Preserve TypeLevelStart(SplitPanelTypePhNow)
                    TypeLevelStart(SplitPanelTypePhNow) = OperatorLocal

                End If

                ' The index starts at -1 and only grows at a TP=TYPE line. Any line before the
                ' first TP=TYPE would address element -1 and throw, so the file must begin with
                ' TP=TYPE.
                ReDim Preserve mImport.PanelTypeInfo(SplitPanelTypePhNow)

                Equals = InStr(ImportLine, "=")
                SectionTitle = ImportLine.Substring(0, Equals)
                ImportData = ImportLine.Substring(Equals, ImportLine.Length - Equals)
                With mImport.PanelTypeInfo(SplitPanelTypePhNow)
                    Select Case SectionTitle
                        Case "PN="
                            ' This pass ends before any panel is filled, so tempPN and the other
                            ' temp values hold the last value seen in the whole file. Each panel
                            ' below takes its own values from its PanelTypeInfo entry.
                            tempPN = ImportData
                            .PN = ImportData
                        Case "PD="
                            tempPD = ImportData
                            .PD = ImportData
                        Case "PL="
                            tempPL = ImportData
                            .PL = ImportData
                        Case "WT="
                            '3.4.0.0 11/23/2010 List DHS in panel builder
                            tempTAC = ImportData
                            .WT = ImportData
                        Case "VO="
                            tempTKans = ImportData
                            .VO = ImportData
                        Case "OSL="
                            'begin a new level
                            If ImportData = "0" Then
                                ' Levels are counted across the whole file and never reset per
                                ' type, so these tables hold every level of every type in file
                                ' order. Each panel filled below takes its own from TypeLevelStart.
                                OperatorLocal = OperatorLocal + 1
                                ODLocal = 0
                            End If
                        Case "OG="
                            ODLocal = ODLocal + 1
                            'set the level
                            PanelGTableFrameCount(OperatorLocal) = ODLocal
                            'Set the type/frame
                            PanelFrameOG(OperatorLocal, ODLocal) = ImportData
                        Case "ON="
                            PanelFrameON(OperatorLocal, ODLocal) = ImportData
                        Case "OD="
                            PanelFrameOD(OperatorLocal, ODLocal) = ImportData
                        Case "OP="
                            PanelFrameOL(OperatorLocal, ODLocal) = ImportData
                    End Select
                End With
            Loop
            TypeInfoStream.Close()

            ' The reset makes the TPN= count in this pass point at the same PanelTypeInfo entries
            ' the TP=TYPE count gave. Each type needs exactly one TPN=, placed ahead of its TPD=,
            ' TFR=, TMC=, THT= and TTH= lines.
            SplitPanelTypePhNow = -1
            TypeInfoStream = New System.IO.StreamReader(fileName)
            ' Reading stops only at END=GR, which must follow the last type, or ReadLine runs past
            ' the end of the file.
            Do Until Done
                ImportLine = TypeInfoStream.ReadLine()
                Equals = InStr(ImportLine, "=")
                SectionTitle = ImportLine.Substring(0, Equals)
                ImportData = ImportLine.Substring(Equals, ImportLine.Length - Equals)
                Select Case SectionTitle
                    Case "TPN="
                        strPanelTypeName = ImportData
                        '3.6.0.0 02/16/2012
                        SplitPanelTypePhNow = SplitPanelTypePhNow + 1
                        mImport.PanelTypeInfo(SplitPanelTypePhNow).TPN = ImportData

                    Case "TPD="
                        StringData = ImportData
                        mImport.PanelTypeInfo(SplitPanelTypePhNow).TPD = ImportData
                    Case "TFR="
                        PanelTFR = ImportData
                        mImport.PanelTypeInfo(SplitPanelTypePhNow).TFR = ImportData
                        Select Case ImportData
                            Case "2", "3", "5", "7", "8", "9", "10", "11", "12", "16", "17", "18", "21", "22", "70", "71", "72", "73"
                                '3.6.0.0 02/16/2012
                                PanelTN = 0
                            ' A base TFR code resets PanelTN to 0, and each add-on code takes the
                            ' next slot. The add-ons of a base therefore fill slots 1, 2, ...
                            ' after it, and a later base type overwrites slot 0.
                            Case "4", "86", "87", "19" 'need to add value "87" = MP split 2nd rail, "19" = CDS fixed width semi-segemented, added OX-176
                                PanelTN = PanelTN + 1
                        End Select
                    Case "TMC="
                        PanelTMC = ImportData
                        mImport.PanelTypeInfo(SplitPanelTypePhNow).TMC = ImportData
                    Case "THT="
                        PanelTHT = ImportData
                        mImport.PanelTypeInfo(SplitPanelTypePhNow).THT = ImportData
                    Case "TTH="
                        PanelHeightTotal = ImportData
                        mImport.PanelTypeInfo(SplitPanelTypePhNow).TTH = ImportData
                    Case "END="
                        Select Case ImportData
                            ' END=TP closes one type and copies what was gathered into
                            ' cPanel(PanelTN). PanelTHT, PanelTMC and the others are not reset
                            ' between types, so a type lacking one of those lines keeps the
                            ' previous type's value.
                            Case "TP"
                                tempPN = mImport.PanelTypeInfo(SplitPanelTypePhNow).PN
                                tempPD = mImport.PanelTypeInfo(SplitPanelTypePhNow).PD
                                tempPL = mImport.PanelTypeInfo(SplitPanelTypePhNow).PL
                                tempTAC = mImport.PanelTypeInfo(SplitPanelTypePhNow).WT
                                tempTKans = mImport.PanelTypeInfo(SplitPanelTypePhNow).VO
                                '3.6.0.0 02/16/2012
                                With cPanel(PanelTN)
                                    'this is the description if the type, i.e. SD40 single door...directly on the type card....
                                    .TypeDescription = StringData
                                    .TFR = PanelTFR
                                    ConverteTFRtoPaneltypeFrameStyles(PanelTFR, PanelTN)
                                    .Index = PanelTN


                                    .pHeight = ConvertPanelHeight_STR_PH(PanelTHT, PanelTN)
                                    'AC and CT height already set in base panel
                                    .pHeightTotal = ConvertPanelHeight_STR_PH(PanelHeightTotal, PanelTN)

                                End With

                                CatalogCode = PanelTMC

                                'report the name of the type to the paneltype label on side2 of the base panel
                                cboTypes.Text = strPanelTypeName
                                txtPanelTypeDescription.Text = cPanel(PanelTN).TypeDescription

                                ' The last two characters are replaced by "xx", so tempPN "123456"
                                ' gives "1234xx". tempPN needs at least two characters, or
                                ' Substring throws.
                                cPanel(PanelTN).PartNumber = tempPN.Substring(0, tempPN.Length - 2) + "xx"
                                With cPanel(PanelTN).sifData

                                    'need these data for screens that use sifData
                                    .PL = tempPL
                                    .PD = tempPD
                                    .WT = tempTAC
                                    .PZ = PZVariable
                                    .IM = IMdata
                                    .CG = CGdata
                                    .VO = tempTKans

                                End With

                                '3.6.0.0 02/16/2012
                                cPanel(PanelTN).FrameON_Counter = TypeOptionCount 'Count based previosly on TPN Count
                                Dim LevelStart As Integer = TypeLevelStart(SplitPanelTypePhNow)
                                cPanel(PanelTN).GTable_Counter = If(SplitPanelTypePhNow < UBound(TypeLevelStart), TypeLevelStart(SplitPanelTypePhNow + 1), OperatorLocal) - LevelStart
                                ReDim cPanel(PanelTN).FrameON_Level(TypeOptionGTableCount)
                                ReDim cPanel(PanelTN).sifData.ONs(TypeOptionGTableCount, TypeOptionCount)
                                ReDim cPanel(PanelTN).sifData.ODs(TypeOptionGTableCount, TypeOptionCount)
                                ReDim cPanel(PanelTN).sifData.OGs(TypeOptionGTableCount, TypeOptionCount)
                                ReDim cPanel(PanelTN).sifData.OLs(TypeOptionGTableCount, TypeOptionCount)
                                ReDim cPanel(PanelTN).sifData.OriginalON(TypeOptionGTableCount, TypeOptionCount)

                                cPanel(PanelTN).Complete = True
                                For k = 1 To cPanel(PanelTN).GTable_Counter
                                    cPanel(PanelTN).FrameON_Level(k) = PanelGTableFrameCount(LevelStart + k)
                                    For ONlocal = 1 To cPanel(PanelTN).FrameON_Level(k)
                                        cPanel(PanelTN).sifData.ONs(k, ONlocal) = PanelFrameON(LevelStart + k, ONlocal)

                                        'If one of the options is a "??" then check for "?" because grid had auto update
                                        If cPanel(PanelTN).sifData.ONs(k, ONlocal) = "??" Or cPanel(PanelTN).sifData.ONs(k, ONlocal) = "?" Then
                                            cPanel(PanelTN).Complete = False
                                        End If

                                        '3.1.1.0 07/21/09
                                        '5/11/10 fix to spec change 2010-ES-2007: used to store original ON=
                                        cPanel(PanelTN).sifData.OriginalON(k, ONlocal) = cPanel(PanelTN).sifData.ONs(k, ONlocal)

                                        cPanel(PanelTN).sifData.ODs(k, ONlocal) = PanelFrameOD(LevelStart + k, ONlocal)
                                        cPanel(PanelTN).FrameOptions = cPanel(PanelTN).FrameOptions + PanelFrameON(LevelStart + k, ONlocal) + " "
                                        cPanel(PanelTN).FrameOptionDescriptions = cPanel(PanelTN).FrameOptionDescriptions + PanelFrameOD(LevelStart + k, ONlocal) + " "

                                        cPanel(PanelTN).sifData.OGs(k, ONlocal) = PanelFrameOG(LevelStart + k, ONlocal)
                                        cPanel(PanelTN).sifData.OLs(k, ONlocal) = PanelFrameOL(LevelStart + k, ONlocal)

                                    Next
                                Next

                                'reset the item count in the type to add the first add on...
                                If PanelTN = 0 Then
                                    CheckTabG(0)
                                    SetBaseFrameInfo(cPanel(0).Type, True)
                                    SetPanelOptionLabel()
                                Else
                                    cPanel(0).AddOn_Add(cPanel(PanelTN).pHeight, cPanel(PanelTN).Type, False) 'add the add-on type to the base of 0
                                    '3.6.0.0 02/16/2012
                                    AddOn_Added(PanelTN)

                                End If

                                'set the outside pictures for the green panels after finishing.....
                                If cPanel(PanelTN).FrameON_Counter > 0 Then
                                    If cPanel(PanelTN).Complete = True Then
                                        outsidePic(PanelTN).Image = My.Resources.Complete
                                    Else
                                        outsidePic(PanelTN).Image = My.Resources.Incomplete
                                    End If
                                Else
                                    cPanel(PanelTN).Complete = False
                                    outsidePic(PanelTN).Image = My.Resources.Incomplete
                                End If
                            Case "GR"
                                Done = True

                            Case Else

                        End Select
                End Select
            Loop
            TypeInfoStream.Close()
        End If
    End Sub

    ''' <summary>
    ''' The four frame types listed select TabG_5 and their own tab page. Any other type selects
    ''' TabG_7 and leaves the selected tab page unchanged.
    ''' </summary>
    Private Sub CheckTabG(ByVal panelIndex As Integer)
        Select Case cPanel(panelIndex).Type
            Case cTLE_EuroPanel.PanelTypes.Standard
                TabG_5.Checked = True
                Tab_Page5.SelectedTab = tbstandard
            Case cTLE_EuroPanel.PanelTypes.Segmented
                TabG_5.Checked = True
                Tab_Page5.SelectedTab = tbSegmented
            Case cTLE_EuroPanel.PanelTypes.SegmentedRail
                TabG_5.Checked = True
                Tab_Page5.SelectedTab = tbSegmentedrail
            Case cTLE_EuroPanel.PanelTypes.Semi_Segmented
                TabG_5.Checked = True
                Tab_Page5.SelectedTab = tbSemi_Seg
            Case Else
                TabG_7.Checked = True
        End Select
    End Sub
End Class
