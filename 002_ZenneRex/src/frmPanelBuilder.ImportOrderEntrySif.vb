' Imports panel designs from a sif text file into the panel builder form, and switches the base
' panel between two option formats. The menu handler reads the file twice: first to find a line
' matching the catalogue code, then to list the types. It shows a picker dialog, and for each
' chosen type it clears the form and runs the base frame, top trim, add-on and element importers
' in that order, then assigns part numbers and saves. Each importer reopens the file, splits every
' line at its first "=" into a label and a value, skips ahead to the TPN= line naming the type,
' and fills cPanel or cTile entries until an END= marker. Option data is gathered into
' group-by-option arrays indexed from 1 and then copied into the panel, with a completion icon
' that depends on whether any option number is still "?" or "??".
Option Strict Off
Option Explicit On
Imports ZenneRex.mDeclare
Imports ZenneRex.cTLE_EuroPanel
Imports ZenneRex.mComm
Imports ZenneRex.mTileInfo
Imports ZenneRex.mPanelInfo
Imports ZenneRex.mXpressPanelTypeData


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Declaration"
#End Region

#Region "Import Open Order Entry Basic panel"
    ''' <summary>
    ''' Reads the top trim options of one type into the base panel cPanel(0). The counts from the
    ''' module helpers size the scratch arrays before the file is read, so those helpers and this
    ''' read must agree on how many groups and options the type holds.
    ''' </summary>
    Private Sub ImportToptrimFromTEKSif(ByVal fileName As String, ByVal typeName As String)
        'each passing panel state
        Dim keyComplete, complete As Boolean

        Dim stat As System.IO.StreamReader
        Dim ITLN_Counter As Integer
        Dim comma As Integer
        Dim Label, Data As String
        Dim have_TopTrimOption As Boolean
        Dim ONn1, ODn1, OGn, OLn, ITPn As String
        Dim i, counterN As Integer
        Dim OGn1 As Integer
        Dim iStart, iEnd As Integer
        Dim J_Counter, N_Counter As Integer
        Dim Pass_True As Boolean


        If TypeExist(fileName) Then
            ' J_Counter, from the option count helper, bounds the second dimension and N_Counter,
            ' from the group count helper, the first; arrays declared (N, J) allow indices 0..N
            ' and 0..J, and index 0 stays unused because groups and options are numbered from 1.
            J_Counter = mImportTEKSIF.GetToptrimOptionCountFromTekSif(fileName, typeName)

            N_Counter = mImportTEKSIF.GetTopTrimOptionGTableCountFromTekSif(fileName, typeName)

            Dim ONT(N_Counter, J_Counter) As String
            Dim ODT(N_Counter, J_Counter) As String
            Dim OGT(N_Counter, J_Counter) As String
            Dim OriginalON(N_Counter, J_Counter) As String
            ' ONC(g) keeps the number of IOG= lines seen in group g, which later bounds the copy
            ' loop for that group.
            Dim ONC(N_Counter) As Integer

            'Open sif file
            stat = New System.IO.StreamReader(fileName)

            With cPanel(0)
                Try
                'read the file's details
                Do Until keyComplete
                    Data = stat.ReadLine 'reads line

                    'get seperate name of line
                    comma = InStr(Data, "=")
                    ' InStr is 1-based and returns the position of "=", so Substring(0, comma)
                    ' keeps the "=" in the label; for "TPN=ABC" comma is 4, Label is "TPN=" and
                    ' Data is "ABC". A line with no "=" gives comma 0, an empty label and the
                    ' whole line as data.
                    Label = Data.Substring(0, comma)
                    Data = Data.Substring(comma, Data.Length - comma)

                    ' Lines before the matching TPN= are ignored; Pass_True stays set for the rest
                    ' of the read, so the loop is bounded only by the END=TP check, which the
                    ' type's block must contain.
                    If Label = "TPN=" And Data = typeName Then
                        'mark the starting point
                        Pass_True = True
                    End If

                    If Pass_True Then
                        ' The type ends at END=TP also when the panel has no top trim.
                        If Label = "END=" And Data = "TP" Then keyComplete = True

                        If Label = "ITP=" Then
                            ' The comparison is case-insensitive through UCase; once a KTRXX or
                            ' KTRDXX item is met the flag is never cleared, so every later option
                            ' line up to END=TP is collected as top trim data.
                            If UCase(Data) = "KTRXX" Or UCase(Data) = "KTRDXX" Then
                                have_TopTrimOption = True
                            End If
                        End If

                        ' .TopTrim is read from the base panel as it stands when this runs; the
                        ' click handler imports the base frame first and calls this only when
                        ' ToptrimExist reports a top trim.
                        If .TopTrim <> PanelTopTrim.N And have_TopTrimOption Then
                            Select Case Label

                                Case "ITD="
                                    .TopTrimOption.PD = Data

                                Case "ISL="
                                    ' An ISL= value of "0" opens a new group: ITLN_Counter moves
                                    ' to the next group and the option counter restarts, so the
                                    ' next IOG= becomes option 1 of that group.
                                    If Data = "0" Then
                                        'ITL level 0
                                        'gtable number start with 1
                                        ITLN_Counter = ITLN_Counter + 1
                                        'ON start with 1 also    
                                        counterN = 0
                                    End If
                                Case "IOG="
                                    ' Each IOG= opens a new option, so ION=, IOD= and IOP= lines
                                    ' are stored against the option most recently opened; the
                                    ' sequence ISL=0, IOG=x, ION=y gives OGT(1,1)=x and
                                    ' ONT(1,1)=y. A value arriving before any IOG= in a group
                                    ' lands at option index 0.
                                    counterN = counterN + 1
                                    'ITL level 0
                                    ONC(ITLN_Counter) = counterN
                                    OGT(ITLN_Counter, counterN) = Data
                                Case "ION="
                                    'ITL level 0
                                    ONT(ITLN_Counter, counterN) = Data
                                Case "IOD="
                                    'ITL level 0
                                    ODT(ITLN_Counter, counterN) = Data
                                Case "IOP="
                                    'ITL level 0
                                    OriginalON(ITLN_Counter, counterN) = Data
                                Case "END="
                                    If Data = "TP" Then
                                        keyComplete = True
                                    End If
                            End Select
                        End If
                    End If
                Loop

                Finally
                    'close stream
                    stat.Close()
                End Try

                ' The scratch arrays are copied into the panel only after the stream is closed and
                ' only if the panel has a top trim; otherwise the option icon is cleared.
                If .TopTrim <> PanelTopTrim.N Then

                    .TopTrimPartnumber = FindPartNumber_TopTrim(.TopTrim, "xx")

                    ' The stored counters are the helper counts; the copy loop instead bounds each
                    ' group by ONC(i), the number of IOG= lines actually read for it.
                    .TopTrimON_Counter = J_Counter
                    .TopTrim_Gtable_Counter = N_Counter

                    'TopTrim
                    ReDim .TopTrimON_Level(N_Counter)
                    ' ReDim without Preserve discards any top trim options the panel held before.
                    ReDim .TopTrimOption.ONs(N_Counter, J_Counter)
                    ReDim .TopTrimOption.ODs(N_Counter, J_Counter)
                    ReDim .TopTrimOption.OGs(N_Counter, J_Counter)
                    ReDim .TopTrimOption.OLs(N_Counter, J_Counter)
                    ' The option text follows the imported options alone, as the catalogue's do.
                    .TopTrimOptions = ""
                    .TopTrimOptiondescriptions = ""
                    For i = 1 To .TopTrim_Gtable_Counter
                        .TopTrimON_Level(i) = ONC(i)
                        For m As Integer = 1 To .TopTrimON_Level(i)
                            .TopTrimOption.ONs(i, m) = ONT(i, m)
                            ' The first option sets the flag, and any unset option clears it.
                            If .TopTrimOption.ONs(i, m) = "??" Or .TopTrimOption.ONs(i, m) = "?" Then
                                .TopTrimOptionComplete = False
                            ElseIf Not complete Then
                                .TopTrimOptionComplete = True
                            End If
                            ' With option numbers "A", "?", "B" the flag goes True, then False,
                            ' and stays False; with no options at all the flag keeps whatever
                            ' value it already had.
                            complete = True
                            .TopTrimOption.ODs(i, m) = ODT(i, m)
                            ' Option numbers are joined with a trailing space, so "A" and "B" give
                            ' "A B ".
                            .TopTrimOptions &= ONT(i, m) & " "
                            .TopTrimOptiondescriptions &= ODT(i, m) & " "
                            .TopTrimOption.OGs(i, m) = OGT(i, m)
                            ' OLs takes the IOP= value gathered in OriginalON.
                            .TopTrimOption.OLs(i, m) = OriginalON(i, m)
                        Next
                    Next

                    If .TopTrimOptionComplete Then
                        picTopTrimOption.Image = My.Resources.Complete
                    Else
                        picTopTrimOption.Image = My.Resources.Incomplete
                    End If

                Else
                    picTopTrimOption.Image = Nothing
                End If
            End With
        End If

    End Sub

    ''' <summary>
    ''' Reads the elements of one type into cTile. Each IT=ITEM claims a free tile index, and the
    ''' lines after it fill that tile until END=IT places it. Reading stops at END=TP or at the
    ''' first tile whose ISD= value is "2".
    ''' </summary>
    Private Sub ImportElementFromTEKSif(ByVal fileName As String, ByVal typeName As String)
        'each passing panel state
        Dim keyComplete, complete As Boolean
        Dim Data As String
        Dim stat As System.IO.StreamReader
        Dim comma As Integer
        Dim Label As String
        Dim i As Integer
        Dim j As Integer 'element index
        Dim have_panel_type As Boolean

        If TypeExist(fileName) Then
            'Open sif file
            stat = New System.IO.StreamReader(fileName)
            Try

            Do Until keyComplete
                Data = stat.ReadLine 'reads line

                'get seperate name of line
                comma = InStr(Data, "=")
                Label = Data.Substring(0, comma)
                Data = Data.Substring(comma, Data.Length - comma)

                If Label = "TPN=" And Data = typeName Then
                    have_panel_type = True
                End If

                If have_panel_type Then
                    Select Case Label
                        Case "IT="
                            If UCase(Data) = "ITEM" Then
                                ' j always refers to the most recently claimed tile, so field
                                ' lines appearing before the first IT=ITEM are written to tile 0.
                                j = FindAvailableTileIndex()
                                cTile(j).Index = CShort(j)

                            End If
                        Case "ITP="
                            ' The setup gets the value minus its last two characters, while the
                            ' stored part number is the full value with "xx" appended; a value
                            ' "ABCD12" sets up "ABCD" and stores "ABCD12xx".
                            SetupElementFromImport(Data.Substring(0, Data.Length - 2), j)
                            cTile(j).PartNumber = Data & "xx"
                            cTile(j).PartNumber = Data & "xx"
                        Case "INL="
                            cTile(j).Specials.sSIFNote = Data

                        Case "INE="
                            cTile(j).Specials.sReportNote = Data

                        Case "ITD="
                            cTile(j).sifData.PD = Data

                        Case "IOR="
                            ' IOR= counts from 0 in the file and Level from 1, so "0" gives Level
                            ' 1; CShort raises an error on non-numeric text.
                            cTile(j).Level = CShort(CShort(Data) + 1)

                        Case "ISD="
                            cTile(j).PanelLocation = ConvertLocation_STR_PL(Data)

                            ' For location "2" the tile just claimed is cleared and the whole read
                            ' ends here, so no element after the first such piece is imported.
                            Select Case Data
                                Case "2" 'Top
                                    keyComplete = True
                                    ClearTile(j)
                            End Select

                        Case "IHT="
                            cTile(j).TileHeight = ConvertTileHeight_STR_TH(Data)

                        Case "END="
                            Select Case Data
                                Case "IT"
                                    ' Only a completed item is snapped to its location, flagged as
                                    ' imported and shown; a tile cleared at ISD=2 never reaches
                                    ' this.
                                    SnapTileIntoPlace(j, cTile(j).PanelLocation)
                                    cTile(j).Imported = True
                                    cTile(j).Visible = True

                                Case "TP"
                                    keyComplete = True
                            End Select
                    End Select
                End If
            Loop

            Finally
                'close stream
                stat.Close()
            End Try

            ' Options are then read by the module routine for every tile index from 0 up to the
            ' last one claimed, one file pass each; if no item was claimed j is 0 and only index 0
            ' is asked.
            For a As Integer = 0 To j
                mImportTEKSIF.GetElementOptionsFromTekSif(fileName, a, typeName)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads the option groups of the Index-th add-on of a type into cPanel(Index). Add-ons are
    ''' counted in file order by their ITP= part numbers, so Index 1 is the first KPOW, KPOBW, KPOBF
    ''' or KPOF item after the type header, matching the numbering in ImportAddOnFromTEKSif.
    ''' </summary>
    Private Sub GetAddonOptionsFromTekSif(ByVal fileName As String, ByVal Index As Integer, ByVal typename As String)
        'each passing panel state
        Dim keyComplete, complete As Boolean
        Dim stat As System.IO.StreamReader
        Dim ITLN_Counter As Integer
        Dim Pass_True As Boolean
        Dim Label, ItemData As String
        Dim D, T As Integer 'this is for a center panel, just pull a lot of dorr into one to save space by extending sif out
        Dim PartNumber As String
        Dim counterN As Integer
        Dim iStart, iEnd As Integer
        Dim J_Counter, N_Counter As Integer
        Dim ONn1, ODn1, OGn, OLn, ITPn As String 'ONComplete
        Dim OGn1 As Integer
        Dim ISL1 As String
        Dim have_Addon, have_TopTrimOption, all_read As Boolean
        Dim SIF_number As Integer 'the number of Sif of the option/gtable in it'
        Dim ITLN_ON_Counter As Integer


        Dim comma As Integer
        Dim InputString_MR_Number As String 'easier to read
        J_Counter = mImportTEKSIF.GetAddOnOptionCountFromTekSif(fileName, Index, typename)

        N_Counter = mImportTEKSIF.GetAddOnOptionGTableCountFromTekSif(fileName, Index, typename)

        ' Same (group, option) layout as the top trim import: index 0 unused, groups opened by
        ' ISL=0, options opened by IOG=.
        Dim ONT(N_Counter, J_Counter) As String
        Dim ODT(N_Counter, J_Counter) As String
        Dim OGT(N_Counter, J_Counter) As String
        Dim OLT(N_Counter, J_Counter) As String
        Dim ONC(N_Counter) As Integer

        'Open sif file
        stat = New System.IO.StreamReader(fileName)
        Try

        Do Until all_read

            ItemData = stat.ReadLine 'reads line

            'get seperate name of line
            comma = InStr(ItemData, "=")
            Label = ItemData.Substring(0, comma)
            ItemData = ItemData.Substring(comma, ItemData.Length - comma)

            If Label = "TPN=" And ItemData = typename Then
                'mark the starting point
                Pass_True = True
            End If
            If Pass_True Then
                Select Case Label

                    Case "ITP="

                        ' The last two characters are dropped before comparing, so any value that
                        ' starts with one of the four codes and has two more characters counts as
                        ' an add-on.
                        PartNumber = ItemData.Substring(0, ItemData.Length - 2)
                        Select Case PartNumber

                            Case "KPOW", "KPOBW", "KPOBF", "KPOF"

                                have_Addon = True
                                ' SIF_number is the ordinal of the add-on currently being passed;
                                ' for Index 2, lines of the first add-on are skipped because
                                ' SIF_number is then 1.
                                SIF_number = SIF_number + 1

                        End Select

                End Select

                If have_Addon Then
                    ' Once an add-on is active, a new IT=ITEM ends it, and reading stops once
                    ' the wanted add-on has been passed.
                    If Label = "IT=" Then
                        If UCase(ItemData) = "ITEM" Then
                            have_Addon = False
                            If SIF_number >= Index Then all_read = True
                        End If
                    End If
                End If

                ' Lines are collected only inside the wanted add-on, and END=IT closes it; the
                ' ElseIf ends the read once a later add-on has started, so the file is not read to
                ' its end.
                If have_Addon And (SIF_number = Index) Then


                    Select Case Label

                        Case "ISL="
                            'ITL level 0
                            If ItemData = "0" Then
                                'ITL level 0
                                'gtable number start with 1
                                ITLN_Counter = ITLN_Counter + 1
                                'ON start with 1 also    
                                counterN = 0
                            End If
                        Case "IOG="
                            counterN = counterN + 1

                            'ITL level 0
                            ONC(ITLN_Counter) = counterN
                            OGT(ITLN_Counter, counterN) = ItemData
                        Case "ION="
                            'ITL level 0
                            ONT(ITLN_Counter, counterN) = ItemData
                        Case "IOD="
                            'ITL level 0
                            ODT(ITLN_Counter, counterN) = ItemData
                        Case "IOP="
                            'ITL level 0
                            OLT(ITLN_Counter, counterN) = ItemData
                        Case "END="
                            If ItemData = "IT" Then
                                all_read = True
                            End If
                    End Select
                ElseIf SIF_number > Index Then
                    all_read = True
                End If
            End If
        Loop

        Finally
            'close stream
            stat.Close()
        End Try
        ' Counts and option arrays are replaced, but FrameOptions and FrameOptionDescriptions are
        ' appended to whatever text the panel already holds.
        With cPanel(Index)
            .FrameON_Counter = J_Counter
            .GTable_Counter = N_Counter
            ReDim .FrameON_Level(N_Counter)
            ReDim .sifData.ONs(N_Counter, J_Counter)
            ReDim .sifData.ODs(N_Counter, J_Counter)
            ReDim .sifData.OGs(N_Counter, J_Counter)
            ReDim .sifData.OLs(N_Counter, J_Counter)
            ReDim .sifData.OriginalON(N_Counter, J_Counter)
            For I As Integer = 1 To .GTable_Counter
                .FrameON_Level(I) = ONC(I)
                For J As Integer = 1 To .FrameON_Level(I)
                    .sifData.ONs(I, J) = ONT(I, J)
                    ' The first option sets the flag, and any unset option clears it.
                    If .sifData.ONs(I, J) = "??" Or .sifData.ONs(I, J) = "?" Then
                        .Complete = False
                    ElseIf Not complete Then
                        .Complete = True
                    End If
                    complete = True

                    ' OriginalON starts as a copy of the imported option number, while OLs keeps
                    ' the IOP= value; SwitchBaseFrameOptions reads OriginalON when restoring the
                    ' flattened format.
                    .sifData.OriginalON(I, J) = .sifData.ONs(I, J)

                    .sifData.ODs(I, J) = ODT(I, J)
                    .FrameOptions &= ONT(I, J) & " "
                    .FrameOptionDescriptions &= ODT(I, J) & " "

                    .sifData.OGs(I, J) = OGT(I, J)
                    .sifData.OLs(I, J) = OLT(I, J)
                Next
            Next

            ' A panel whose helper count is 0 is always marked incomplete, whatever the loop above
            ' set.
            If .FrameON_Counter > 0 Then
                If .Complete Then
                    outsidePic(Index).Image = My.Resources.Complete
                Else
                    outsidePic(Index).Image = My.Resources.Incomplete
                End If
            Else
                .Complete = False
                outsidePic(Index).Image = My.Resources.Incomplete
            End If

        End With

    End Sub

    'import of ADDON ONLY In Options Dialog
    Private Sub ImportAddOnFromTEKSif(ByVal fileName As String, ByVal typeName As String)
        'each passing panel state
        Dim keyComplete, complete As Boolean
        Dim Data As String
        Dim stat As System.IO.StreamReader
        Dim comma As Integer
        Dim i As Integer 'add on index
        Dim have_addon As Boolean
        Dim Label As String
        Dim have_panel_type As Boolean
        Dim partnumber As String
        Dim addon_item As Boolean

        ' Walks the type's items and creates one add-on panel in cPanel(i) for each KPOW, KPOBW,
        ' KPOBF or KPOF part number; i counts from 1 because cPanel(0) is the base panel. Reading
        ' stops at END=GR or at an IHT= of 4 inside an add-on block.
        If TypeExist(fileName) Then
            'Open sif file
            stat = New System.IO.StreamReader(fileName)
            Try

            Do Until keyComplete

                Data = stat.ReadLine 'reads line

                'get seperate name of line
                comma = InStr(Data, "=")
                Label = Data.Substring(0, comma)
                Data = Data.Substring(comma, Data.Length - comma)

                If Label = "TPN=" And Data = typeName Then
                    have_panel_type = True
                End If

                If have_panel_type Then

                    Select Case Label

                        Case "ITP="
                            partnumber = Data.Substring(0, Data.Length - 2)
                            Select Case partnumber

                                Case "KPOW", "KPOBW", "KPOBF", "KPOF"
                                    ' i grows with each add-on part seen, so the first add-on goes
                                    ' to cPanel(1) and the second to cPanel(2); this ordinal
                                    ' matches SIF_number in GetAddonOptionsFromTekSif.
                                    i = i + 1
                                    'add partnumber xx
                                    cPanel(i).PartNumber = Data & "xx"
                                    Select Case partnumber

                                        Case "KPOW", "KPOBW"
                                            cPanel(i).Type = PanelTypes.Symmetric

                                        Case "KPOF", "KPOBF"
                                            cPanel(i).Type = PanelTypes.Non_Symmetric

                                    End Select
                                    have_addon = True
                                    addon_item = True
                            End Select
                    End Select

                    If have_addon Then
                        Select Case Label

                            Case "IHT="
                                ' "4", "4.0" and "4.00" are treated as the same height. Clearing
                                ' have_addon before the block below means this height is never
                                ' stored, and the read ends.
                                If Data = "4" Or Data = "4.0" Or Data = "4.00" Then
                                    'it's from the panel self
                                    'we don't need it
                                    have_addon = False
                                    keyComplete = True
                                End If

                        End Select

                    End If


                    ' After END=IT addon_item is False but have_addon stays True, so between
                    ' add-ons only END= lines pass; this lets END=GR end the read while the fields
                    ' of other items are skipped.
                    If have_addon And (addon_item Or Label = "END=") Then

                        Select Case Label

                            Case "ITD="
                                cPanel(i).sifData.PD = Data

                            Case "IHT="
                                cPanel(i).pHeight = ConvertPanelHeight_STR_PH(Data, i)

                            Case "END="
                                If Data = "IT" And addon_item Then
                                    cPanel(i).Visible = True
                                    ' The add-on is registered on the base panel with its height
                                    ' and symmetry before AddOn_Added updates the form for index
                                    ' i.
                                    cPanel(0).AddOn_Add(cPanel(i).pHeight, cPanel(i).Type, False)
                                    AddOn_Added(i)
                                    addon_item = False

                                ElseIf Data = "GR" Then
                                    keyComplete = True
                                End If
                        End Select
                    End If
                End If
            Loop

            Finally
                'close stream
                stat.Close()
            End Try

            For a As Integer = 1 To i '1 to allow for the baseform in the array index, as addon index starts at 1
                ' Options are read after the stream is closed, one pass of the file per add-on.
                GetAddonOptionsFromTekSif(fileName, a, typeName)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Maps the given number to an add-on index through SetAddonIndex and passes that index, with
    ''' False, to SetAddOnNumberInfo.
    ''' </summary>
    Private Sub SetAddonNumber(ByVal I As Integer)
        Dim J As Integer
        J = SetAddonIndex(I)
        SetAddOnNumberInfo(J, False)

    End Sub


    Private Sub mnuImport_OrderEntry_Sif_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuImport_SIF.Click
        Dim file As String
        Dim Data, Label As String
        Dim comma As Integer
        Dim stat As System.IO.StreamReader
        Dim complete As Boolean
        Dim find_type As Boolean

        ' An empty string from the picker means no file was chosen, and the handler does nothing.
        file = ImportFile("sif", "Select sif file for importing", "sif files (*. sif) |*.sif|All files (*.*)|*.*", False)
        If file <> "" Then


            If TypeExist(file) Then
                ImportPanelType = ImportInfo.TEKSif

                stat = New IO.StreamReader(file)
                Dim typeCounter As Integer = -1
                'find the panel type

                Do Until stat.EndOfStream

                    Data = stat.ReadLine 'reads line

                    'get seperate name of line
                    comma = InStr(Data, "=")
                    Label = Data.Substring(0, comma)

                    Data = Data.Substring(comma, Data.Length - comma)

                    Select Case Label

                        Case "TMC="
                            ' The first pass reads the whole file and checks only whether any TMC=
                            ' value, trimmed, equals the current catalogue code; a file without
                            ' one is rejected as an invalid sif.
                            If Data.Trim = CatalogCode Then
                                find_type = True
                            End If


                    End Select
                Loop
                stat.Close()
                If find_type Then
                    'finding all the type on the sif
                    stat = New IO.StreamReader(file)
                    Try

                    Do Until complete

                        Data = stat.ReadLine 'reads line

                        'get seperate name of line
                        comma = InStr(Data, "=")
                        Label = Data.Substring(0, comma)

                        Data = Data.Substring(comma, Data.Length - comma)

                        Select Case Label

                            Case "TP="
                                If Data = "TYPE" Then
                                    ' typeCounter starts at -1, so the first TP=TYPE makes it 0
                                    ' and grows PanelTypeName to one entry; ReDim Preserve keeps
                                    ' the names already read, and each TPN= line must follow its
                                    ' TP=TYPE line.
                                    typeCounter = typeCounter + 1

                                    ReDim Preserve PanelTypeName(typeCounter)
                                End If

                            Case "TPN="
                                PanelTypeName(typeCounter) = Data

                            Case "END="
                                ' The second pass stops at the first END=GR, so types after it are
                                ' not listed.
                                If Data = "GR" Then
                                    complete = True

                                End If
                        End Select

                    Loop
                    Finally
                        stat.Close()
                    End Try

                    importFileName = file
                    If typeCounter >= 0 Then

                        Dim importForm As New frmImporting
                        ' importFileName is set before the dialog opens; after it closes, the
                        ' checks below read ImportPanelTypeIndex, ImportPanelTypeName and Cancel.
                        importForm.ShowDialog()
                    Else
                        MsgBox("No panel type found in file - '" & importFileName & "'", MsgBoxStyle.Critical, "Importing panel types")
                        Exit Sub
                    End If


                    If ImportPanelTypeIndex < 0 Or Cancel Then
                        'no type selected from Pick type to import To
                        Cancel = False
                        Exit Sub
                    End If

                    Status_Text_Icon(StatusBar, "Importing panel type from " & file, My.Resources.Button_Green)
                    Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                    Wait = True
                    'import the panels type
                    For I As Integer = 0 To ImportPanelTypeIndex
                        'see if type selected is the same as type in sif
                        If ImportPanelTypeName(I) = PanelTypeName(I) Then
                            ' Order matters: ClearAll empties the form, the base frame comes first
                            ' so the top trim and add-on steps see the base panel, and part
                            ' numbers are assigned only after every piece is in place, just before
                            ' saving.
                            ClearAll()
                            ImportBasePanelFrameFromTEKSif(file, PanelTypeName(I))
                            If ToptrimExist(file, PanelTypeName(I)) Then
                                ImportToptrimFromTEKSif(file, PanelTypeName(I))
                            End If
                            If AddOnExist(file, PanelTypeName(I)) Then
                                ImportAddOnFromTEKSif(file, PanelTypeName(I))
                            End If
                            ImportElementFromTEKSif(file, PanelTypeName(I))
                            AssignAllPartNumber()
                            SaveFiles(True)
                        End If
                    Next

                    ' Shared import state is reset so the next import starts with no file, no
                    ' selection and no type list.
                    importFileName = Nothing
                    ImportPanelTypeIndex = -1
                    ImportPanelTypeName = Nothing

                    PanelTypeName = Nothing

                    Status_Text_Icon(StatusBar, "", Nothing)

                    Me.Cursor = System.Windows.Forms.Cursors.Default
                    Wait = False
                Else
                    MsgBox("Invalid sif file.", MsgBoxStyle.Information, "Importing")
                End If
            Else
                MsgBox("Panel Type Not Found.", MsgBoxStyle.Information, "Importing panel type")
            End If
        End If
    End Sub

#End Region


    Private Sub mnuFlattened_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFlattened.Click
        SetFormatSwitch(True)
    End Sub
    Private Sub mnuPanelMatrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPanelMatrix.Click


        ' Acts only when Panel Matrix is not already checked.
        If Not mnuPanelMatrix.Checked Then
            ' OkCancel (1) Or AbortRetryIgnore (2) gives style value 3, the Yes/No/Cancel button
            ' set, so Yes is a possible reply, and only Yes switches the format.
            Dim msg As MsgBoxResult = MsgBox("Attention:" & Chr(13) &
                               "Effective Sept. 1, 2012, you must use the new Selrilia Flattened SIF for all orders transmitted to Selrilia." & Chr(13) &
                               "Please contact Project Matrix help desk or your Selrilia Order Entry Representative for assistance." & Chr(13) & Chr(13) &
                               "Are you sure you want to switch panel format from 'Flattened' to 'Panel Matrix'?", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Information, "Panel Design")
            If msg = MsgBoxResult.Yes Then
                SetFormatSwitch(False)
            End If
        End If

    End Sub

    Private Sub SetFormatSwitch(ByVal _Flattened As Boolean)

        Dim pIndex As Integer

        ' The flag is set on the base form and then copied to the visible stacked panels.
        pIndex = BaseFormIndex()

        cPanel(pIndex).Flattened = _Flattened
        If cPanel(pIndex).StackOnCount > 0 Then
            ' The range runs from pIndex + 1 up to StackOnCount itself; with pIndex 0 and
            ' StackOnCount 2 it covers panels 1 and 2. Hidden panels keep their old value.
            For I As Integer = pIndex + 1 To cPanel(pIndex).StackOnCount
                If cPanel(I).Visible Then
                    cPanel(I).Flattened = cPanel(pIndex).Flattened
                End If
            Next
        End If
        If _Flattened Then
            mnuFlattened.Checked = True
            mnuPanelMatrix.Checked = False 'new item added 10/01/2009

            stbFormate.Text = "Flattened (Mandatory)"
        Else
            mnuFlattened.Checked = False
            mnuPanelMatrix.Checked = True 'new item added 10/01/2009

            stbFormate.Text = "Panel Matrix"
        End If

        ' Base frame options are rewritten after the menus so they follow the new flag.
        SwitchBaseFrameOptions(pIndex)
    End Sub
    Private Sub SwitchBaseFrameOptions(ByVal index As Integer)
        Dim i, j, k, l As Integer
        Dim tp As cTLE_EuroPanel
        tp = cPanel(index)
        ' For the flattened format, each "Bare Frame" option in the "Panel Type" group with a
        ' non-empty number gets back its OriginalON; an empty OriginalON is first set to "~", so
        ' the restored number is never empty.
        If tp.Flattened Then
            If tp.GTable_Counter > 0 Then
                For i = 1 To tp.GTable_Counter
                    For j = 1 To tp.FrameON_Level(i)
                        If tp.sifData.OGs(i, j) = "Panel Type" _
                        And tp.sifData.ODs(i, j) = "Bare Frame" _
                        And tp.sifData.ONs(i, j) <> "" Then
                            If tp.sifData.OriginalON(i, j) = "" Then
                                tp.sifData.OriginalON(i, j) = "~"
                            End If
                            tp.sifData.ONs(i, j) = tp.sifData.OriginalON(i, j)

                        End If
                    Next
                Next
            End If
        Else
            ' For Panel Matrix, every "Bare Frame" option in the "Panel Type" group, empty or not,
            ' takes strPanelTypeName as its number, while OriginalON is left as it was for a later
            ' switch back.
            If tp.GTable_Counter > 0 Then
                For k = 1 To tp.GTable_Counter
                    For l = 1 To tp.FrameON_Level(k)
                        If tp.sifData.OGs(k, l) = "Panel Type" And tp.sifData.ODs(k, l) = "Bare Frame" Then
                            tp.sifData.ONs(k, l) = strPanelTypeName
                        End If
                    Next
                Next
            End If
        End If

        boolFlattened = tp.Flattened
        ' The choice is kept in the shared boolFlattened and written to the INI "Options" section
        ' under "Flattened" as "True" or "False".
        cPB.INI_Write("Options", "Flattened", CStr(tp.Flattened), strPathINI)
        tp = Nothing
    End Sub

End Class
