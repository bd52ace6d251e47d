' Imports panel types from SIF order files into the panel builder form, and switches the base
' panel between the flattened and panel-matrix option formats. The import menu handler picks a
' file, checks its catalog code and collects the type names. It lets the user choose types, then
' for each chosen type clears the form and runs the base-frame, top-trim, add-on and element
' importers in that order before assigning part numbers and saving. Each importer reopens the file
' and skips lines until a TPN= line matches the type name. Option blocks go into temporary arrays
' sized from counts read ahead by mImportTEKSIF, and are then copied into cPanel.
Option Strict Off
Option Explicit On

Imports System.IO
Imports DragButtonLib

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the top-trim item of the named type into cPanel(0) and sets the top-trim status
    ''' picture. Records are used only after the matching TPN= line and after an ITP= value of KTRXX
    ''' or KTRDXX, compared without regard to case. Reading ends at END=TP or at the end of the
    ''' stream.
    ''' </summary>
    Private Sub ImportToptrimFromBELTARASif(ByVal fileName As String, ByVal typeName As String)

        If mImportTEKSIF.TypeExist(fileName) Then
            Dim s, ProperType, completeFile As Boolean

            Dim ts, i, j, k, TopTrimGTableCount, TopTrimOptionCount As Integer
            Dim tempString As String
            Dim sLine As String
            completeFile = False
            ProperType = False

            ' The option and group-table counts size the temporary arrays. Slot 0 of each
            ' dimension stays unused because i and j are incremented before the first write.
            TopTrimOptionCount = mImportTEKSIF.GetToptrimOptionCountFromBeltaraSif(fileName, typeName)


            TopTrimGTableCount = mImportTEKSIF.GetTopTrimOptionGTableCountFromBeltaraSif(fileName, typeName)
            Dim tempODs(TopTrimGTableCount, TopTrimOptionCount), tempONs(TopTrimGTableCount, TopTrimOptionCount), _
            tempOGs(TopTrimGTableCount, TopTrimOptionCount), tempOPs(TopTrimGTableCount, TopTrimOptionCount) As String
            Dim tempOLs(TopTrimGTableCount) As Integer

            Using sr As New StreamReader(fileName)

            With cPanel(0)


                While completeFile = False And sr.EndOfStream = False

                    sLine = sr.ReadLine
                    ' InStr is 1-based, so Substring(0, ts) keeps the key with its "=": "TPN=ABC"
                    ' gives ts=4, key "TPN=" and value "ABC". A line without "=" gives ts=0, an
                    ' empty key and the whole line as value, so no case matches.
                    ts = InStr(sLine, "=")
                    tempString = sLine.Substring(0, ts)
                    sLine = sLine.Substring(ts, sLine.Length - ts)


                    ' ProperType is never cleared, so once the type is found every later line is
                    ' examined until the loop ends.
                    If tempString = "TPN=" And sLine = typeName Then
                        ProperType = True
                    End If

                    If Not ProperType Then GoTo cont

                    ' s is never reset, so after the top-trim ITP= line every remaining record of
                    ' the type is processed.
                    If tempString = "ITP=" Then If UCase(sLine) = "KTRXX" Or UCase(sLine) = "KTRDXX" Then s = True

                    ' When the panel has top trim N, the loop still reads on to END=TP but stores
                    ' nothing.
                    If .TopTrim = cTLE_EuroPanel.PanelTopTrim.N Then GoTo cont
                    If s = False Then GoTo cont

                    Select Case tempString
                        Case "ITD="
                            .TopTrimOption.PD = sLine
                        Case "ISL="
                            ' Only ISL=0 starts a new group table. For example, ISL=0 gives i=1
                            ' and j=0, then IOG= gives j=1, tempOLs(1)=1 and fills tempOGs(1,1).
                            If sLine = "0" Then
                                i = i + 1
                                j = 0
                            End If
                        ' IOG= opens the next option slot and records the running option count for
                        ' the group. Any ION=, IOD= or IOP= lines that follow fill that same (i,
                        ' j) slot.
                        Case "IOG="
                            j = j + 1
                            tempOLs(i) = j
                            tempOGs(i, j) = sLine
                        Case "ION="
                            tempONs(i, j) = sLine
                        Case "IOD="
                            tempODs(i, j) = sLine
                        Case "IOP="
                            tempOPs(i, j) = sLine
                        Case "END="
                            If sLine = "TP" Then completeFile = True
                    End Select
cont:
                End While

                sr.Close()

                If Not .TopTrim = cTLE_EuroPanel.PanelTopTrim.N Then

                    .TopTrimPartnumber = mPanelInfo.FindPartNumber_TopTrim(.TopTrim, "xx")

                    .TopTrimON_Counter = TopTrimOptionCount
                    .TopTrim_Gtable_Counter = TopTrimGTableCount
                    ' ReDim without Preserve discards any options held from before, so the arrays
                    ' hold only this import.
                    ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
                    ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter), .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter), .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter), .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                    ' The set counts as complete when it has any options, until a "?" or "??"
                    ' placeholder number clears the flag in the loop below.
                    If .TopTrimON_Counter > 0 Then .TopTrimOptionComplete = True
                    'FOR each Gtable
                    For k = 1 To .TopTrim_Gtable_Counter


                        .TopTrimON_Level(k) = tempOLs(k)

                        'FOR each option in Gtable
                        For ii As Integer = 1 To .TopTrimON_Level(k)


                            .TopTrimOption.ONs(k, ii) = tempONs(k, ii)

                            If .TopTrimOption.ONs(k, ii) = "??" Or .TopTrimOption.ONs(k, ii) = "?" Then
                                .TopTrimOptionComplete = False
                            End If


                            .TopTrimOption.ODs(k, ii) = tempODs(k, ii)
                            ' These summary strings are appended to, with a trailing space per
                            ' option, and are not reset here.
                            .TopTrimOptions = .TopTrimOptions & tempONs(k, ii) & " "
                            .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & tempODs(k, ii) & " "

                            .TopTrimOption.OGs(k, ii) = tempOGs(k, ii)
                            ' OLs receives the IOP= values.
                            .TopTrimOption.OLs(k, ii) = tempOPs(k, ii)

                        Next
                    Next

                    If .TopTrimOptionComplete Then
                        Me.picTopTrimOption.Image = My.Resources.Complete
                    Else
                        Me.picTopTrimOption.Image = My.Resources.Incomplete
                    End If
                Else
                    picTopTrimOption.Image = Nothing
                End If

            End With
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Builds tiles from the ITEM records of the named type. Each IT=ITEM takes a free tile slot,
    ''' and the records after it fill cTile(i) until END=IT snaps the tile to its location and shows
    ''' it. Reading stops at END=TP, or at ISD=2, which also clears the current tile. Element
    ''' options are then loaded per index.
    ''' </summary>
    Private Sub ImportElementFromBELTARASif(ByVal fileName As String, ByVal typeName As String)

        Dim completeFile, correctType As Boolean
        Dim sLine, tempString As String
        Dim c, i, j As Integer

        If mImportTEKSIF.TypeExist(fileName) Then
            completeFile = False

            Using sr As New StreamReader(fileName)


            While completeFile = False And sr.EndOfStream = False

                sLine = sr.ReadLine
                j = InStr(sLine, "=")
                tempString = sLine.Substring(0, j)
                sLine = sLine.Substring(j, sLine.Length - j)

                If tempString = "TPN=" And sLine = typeName Then
                    correctType = True
                End If

                If correctType Then
                    Select Case tempString
                        Case "IT="
                            ' IT= values other than ITEM jump straight to the next line and leave
                            ' i pointing at the previous tile.
                            If UCase(sLine) <> "ITEM" Then GoTo cont

                            i = FindAvailableTileIndex()
                            cTile(i).Index = i

                        Case "ITP="

                            ' The setup uses the value without its last two characters, while the
                            ' part number keeps the full value plus "xx". For example, "ABC12"
                            ' gives setup "ABC" and part number "ABC12xx". Values shorter than two
                            ' characters make Substring throw.
                            SetupElementFromImport(sLine.Substring(0, sLine.Length - 2), i)

                            cTile(i).PartNumber = sLine & "xx"

                            cTile(i).PartNumber = sLine & "xx"
                        Case "INL="
                            cTile(i).Specials.sSIFNote = sLine
                        Case "INE="
                            cTile(i).Specials.sReportNote = sLine
                        Case "ITD="
                            cTile(i).sifData.PD = sLine
                        Case "IOR="
                            ' IOR is zero-based in the file and Level is one-based, so IOR=0 gives
                            ' Level 1. CShort throws on a non-numeric value.
                            cTile(i).Level = (CShort(sLine) + 1)
                        Case "ISD="
                            cTile(i).PanelLocation = mPanelInfo.ConvertLocation_STR_PL(sLine)
                            ' The location is converted before the tile is cleared and reading
                            ' stops.
                            If sLine = "2" Then completeFile = True : ClearTile(i)

                        Case "IHT="
                            cTile(i).TileHeight = ConvertTileHeight_STR_TH(sLine)

                        Case "END="
                            If sLine = "IT" Then

                                SnapTileIntoPlace(i, cTile(i).PanelLocation)
                                cTile(i).Imported = True
                                cTile(i).Visible = True
                            ElseIf sLine = "TP" Then
                                completeFile = True
                            End If
                    End Select
                End If
cont:
            End While
            sr.Close()
            End Using
            ' Runs for every index from 0 up to the last slot returned. It also runs once with
            ' index 0 when no item was read.
            For c = 0 To i
                Call mImportTEKSIF.GetElementOptionsFromBeltaraSif(fileName, c, typeName)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Collects the option table of the Index-th add-on and stores it in cPanel(Index). Add-ons are
    ''' counted by ITP= values whose code, without the last two characters, is KPOW, KPOBW, KPOBF or
    ''' KPOF. Only the target add-on's records are kept. Reading stops at its END=IT, at a later
    ''' add-on, or at an IT=ITEM line after an add-on.
    ''' </summary>
    Private Sub GetAddonOptionsFromBeltaraSif(ByVal fileName As String, ByVal Index As Integer, ByVal typename As String)

        Dim f, ProperType As Boolean
        Dim ProperAddOn As Boolean = False

        Dim i As Integer
        Dim addOn As Integer = 0
        Dim ts, k, addOnOptionCount, addOnGTableCount As Integer
        Dim tempString As String
        Dim sLine As String


        addOnOptionCount = mImportTEKSIF.GetAddOnOptionCountFromBeltaraSif(fileName, Index, typename)
        addOnGTableCount = mImportTEKSIF.GetAddOnOptionGTableCountFromBeltaraSif(fileName, Index, typename)

        Dim tempODs(addOnGTableCount, addOnOptionCount) As String
        Dim tempOLs(addOnGTableCount) As Integer
        Dim tempONs(addOnGTableCount, addOnOptionCount) As String
        Dim tempOGs(addOnGTableCount, addOnOptionCount) As String
        Dim tempOPs(addOnGTableCount, addOnOptionCount) As String
        ' This reader is not in a Using block and is closed explicitly after the loop.
        Dim sr As New StreamReader(fileName)

        While f = False And sr.EndOfStream = False

            sLine = sr.ReadLine
            ts = InStr(sLine, "=")
            tempString = sLine.Substring(0, ts)
            sLine = sLine.Substring(ts, sLine.Length - ts)


            If tempString = "TPN=" And sLine = typename Then
                ProperType = True
            End If

            If ProperType Then
                Select Case tempString
                    Case "ITP="
                        Dim addonType As String = sLine.Substring(0, sLine.Length - 2)
                        If addonType = "KPOW" Or addonType = "KPOBW" Or _
                        addonType = "KPOBF" Or addonType = "KPOF" Then
                            ProperAddOn = True
                            addOn = addOn + 1
                        End If
                End Select


                If ProperAddOn = True Then
                    Select Case tempString
                        Case "IT="
                            ' IT=ITEM marks the start of the element items, so the add-on scan
                            ' ends there.
                            If UCase(sLine) = "ITEM" Then ProperAddOn = False : f = True : GoTo cont
                    End Select

                End If

                ' For example, with Index=2 the first add-on's ITP= sets addOn=1 and its records
                ' are skipped. The second sets addOn=2 and its records are collected.
                If ProperAddOn = True And addOn = Index Then

                    Select Case tempString
                        Case "ISL="
                            If sLine = "0" Then
                                i = i + 1
                                k = 0
                            End If
                        Case "IOG="
                            k = k + 1
                            tempOLs(i) = k
                            tempOGs(i, k) = sLine
                        Case "ION="
                            tempONs(i, k) = sLine
                        Case "IOD="
                            tempODs(i, k) = sLine
                        Case "IOP="
                            tempOPs(i, k) = sLine
                        Case "END="
                            If sLine = "IT" Then f = True
                    End Select

                ElseIf addOn > Index Then
                    f = True
                    GoTo cont
                End If

            End If

cont:
        End While
        sr.Close()

        ' Add-on number n is stored at cPanel(n), the same slot ImportAddOnFromBELTARASif filled.
        ' cPanel(0) is the base panel.
        With cPanel(Index)

            .FrameON_Counter = addOnOptionCount
            .GTable_Counter = addOnGTableCount

            ReDim .FrameON_Level(.GTable_Counter)
            ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)
            ' OriginalON keeps the imported option numbers, so SwitchBaseFrameOptions can restore
            ' them after a format switch.
            ReDim .sifData.OriginalON(.GTable_Counter, .FrameON_Counter)
            .Complete = True
            For k = 1 To .GTable_Counter
                .FrameON_Level(k) = tempOLs(k)

                For p As Integer = 1 To .FrameON_Level(k)
                    .sifData.ONs(k, p) = tempONs(k, p)

                    If .sifData.ONs(k, p) = "??" Or .sifData.ONs(k, p) = "?" Then
                        .Complete = False
                    End If
                    .sifData.OriginalON(k, p) = .sifData.ONs(k, p)
                    .sifData.ODs(k, p) = tempODs(k, p)
                    .FrameOptions = .FrameOptions & tempONs(k, p) & " "
                    .FrameOptionDescriptions = .FrameOptionDescriptions & tempODs(k, p) & " "
                    .sifData.OGs(k, p) = tempOGs(k, p)
                    .sifData.OLs(k, p) = tempOPs(k, p)
                Next
            Next
            ' An add-on with no options at all is marked incomplete, whatever the placeholder
            ' check found.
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
    ''' <summary>
    ''' Creates an add-on panel for each add-on ITP= record of the named type, numbered from
    ''' cPanel(1), setting its part number and symmetry. The firstTile flag routes the following
    ''' ITD=, IHT= and END= records to the current add-on. An IHT= of 4 or END=GR stops the scan.
    ''' Once the scan ends, options are loaded for each add-on found.
    ''' </summary>
    Private Sub ImportAddOnFromBELTARASif(ByVal fileName As String, ByVal typeName As String)

        Dim f, firstTile, ProperType As Boolean
        Dim ts, c As Integer
        If mImportTEKSIF.TypeExist(fileName) Then
            Dim tempString, sLine, addonType As String
            Dim addOnCount As Integer = 0
            Dim sr As New StreamReader(fileName)


            While f = False And sr.EndOfStream = False


                sLine = sr.ReadLine
                ts = InStr(sLine, "=")
                tempString = sLine.Substring(0, ts)
                sLine = sLine.Substring(ts, sLine.Length - ts)


                If tempString = "TPN=" And sLine = typeName Then
                    ProperType = True
                End If

                If ProperType Then
                    Select Case tempString
                        Case "ITP="
                            addonType = sLine.Substring(0, sLine.Length - 2)
                            If addonType = "KPOW" Or addonType = "KPOBW" Or _
                            addonType = "KPOBF" Or addonType = "KPOF" Then
                                addOnCount = addOnCount + 1

                                cPanel(addOnCount).PartNumber = sLine & "xx"
                                Select Case addonType
                                    ' W codes map to symmetric panels and F codes to non-symmetric
                                    ' panels.
                                    Case "KPOW", "KPOBW"
                                        cPanel(addOnCount).Type = cTLE_EuroPanel.PanelTypes.Symmetric
                                    Case "KPOF", "KPOBF"
                                        cPanel(addOnCount).Type = cTLE_EuroPanel.PanelTypes.Non_Symmetric
                                End Select
                                firstTile = True
                            End If
                    End Select

                    ' This check runs before the block below, so a height-4 record ends the scan
                    ' without being stored as an add-on height.
                    If firstTile = True Then
                        Select Case tempString
                            Case "IHT="
                                If sLine = "4" Or sLine = "4.0" Or sLine = "4.00" Then firstTile = False : f = True
                        End Select
                    End If

                    If firstTile = True Then
                        Select Case tempString
                            Case "ITD="
                                cPanel(addOnCount).sifData.PD = sLine
                            Case "IHT="
                                cPanel(addOnCount).pHeight = mPanelInfo.ConvertPanelHeight_STR_PH(sLine, addOnCount)
                            Case "END="
                                ' At END=IT the add-on is shown, then registered with the base
                                ' panel by its height and type before AddOn_Added is called for
                                ' its slot.
                                If sLine = "IT" Then
                                    cPanel(addOnCount).Visible = True
                                    cPanel(0).AddOn_Add(cPanel(addOnCount).pHeight, cPanel(addOnCount).Type, False)
                                    AddOn_Added(addOnCount)
                                ElseIf sLine = "GR" Then
                                    f = True
                                End If
                        End Select
                    End If

                End If
            End While

            sr.Close()

            ' Option loading runs after the scan, so every add-on slot already exists when its
            ' options are filled.
            For c = 1 To addOnCount
                Call GetAddonOptionsFromBeltaraSif(fileName, c, typeName)
            Next
        End If
    End Sub

    Private Sub SetAddonNumber(ByVal I As Integer)
        Dim index As Integer
        index = SetAddonIndex(I)
        SetAddOnNumberInfo(index, False)
    End Sub
    ''' <summary>
    ''' Makes two passes over the chosen file. The first pass reads every line looking for a TMC=
    ''' value that equals CatalogCode after trimming. The second pass, stopping at END=GR, grows
    ''' PanelTypeName by one for each TP=TYPE and stores the next TPN= value at that position.
    ''' </summary>
    Private Sub mnuImport_OrderEntry_Sif_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuImport_SIF.Click
        Dim fs, ProperPanel As Boolean
        Dim tempString, sLine As String
        Dim ts, c, i As Integer
        Dim openFileName As String = mImport.ImportFile("sif", "Select sif file for importing", "sif files (*. sif) |*.sif|All files (*.*)|*.*", False)

        If Not openFileName = "" Then
            If mImportTEKSIF.TypeExist(openFileName) Then
                mImport.ImportPanelType = mImport.ImportInfo.BELTARASif
                Dim OpenText As New StreamReader(openFileName)
                ' Starting at -1 means i >= 0 after the scan only when at least one TP=TYPE line
                ' was found.
                i = -1

                While OpenText.EndOfStream = False

                    'Read the file line by line to find start of type info
                    sLine = OpenText.ReadLine
                    ts = InStr(sLine, "=")

                    'Split the line into property and value
                    tempString = sLine.Substring(0, ts)
                    Dim c2 As String = sLine.Substring(ts, sLine.Length - ts)


                    'Use the propety to get the next value
                    Select Case tempString
                        Case "TMC="
                            If c2.Trim = CatalogCode Then ProperPanel = True
                    End Select
                End While

                OpenText.Close()


                If ProperPanel Then
                    OpenText = New StreamReader(openFileName)


                    While fs = False And OpenText.EndOfStream = False

                        'Read the file line by line to find start of type info
                        sLine = OpenText.ReadLine
                        ts = InStr(sLine, "=")

                        'Split the line into property and value
                        tempString = sLine.Substring(0, ts)
                        Dim c2 As String = sLine.Substring(ts, sLine.Length - ts)


                        'Use the propety to get the next value
                        Select Case tempString
                            Case "TP="
                                If c2 = "TYPE" Then
                                    i = i + 1
                                    ReDim Preserve PanelTypeName(i)
                                End If
                            Case "TPN="
                                PanelTypeName(i) = c2
                            Case "END="
                                If c2 = "GR" Then fs = True
                        End Select
                    End While
                    OpenText.Close()
                    importFileName = openFileName


                    If i >= 0 Then
                        frmImporting.ShowDialog()
                    Else
                        MsgBox("No panel type found in file - '" & importFileName & "'", vbCritical, "Importing panel types")
                        Exit Sub
                    End If
                    ' A negative ImportPanelTypeIndex or a set Cancel flag ends the import, with
                    ' Cancel reset for the next run.
                    If ImportPanelTypeIndex < 0 Or Cancel = True Then Cancel = False : Exit Sub

                    Status_Text_Icon(StatusBar, "Importing panel type from " & openFileName, My.Resources.Button_Green)
                    Cursor = Cursors.WaitCursor
                    Wait = True


                    ' Names are compared position by position, so type c is imported only when the
                    ' chosen name at c equals the file's name at c. Each import starts from a
                    ' cleared form and runs base frame, top trim, add-ons and then elements,
                    ' followed by part numbers and a save.
                    For c = 0 To ImportPanelTypeIndex
                        If ImportPanelTypeName(c) = PanelTypeName(c) Then
                            ClearAll()
                            ImportBasePanelFrameFromBELTARASif(openFileName, PanelTypeName(c))
                            If mImportTEKSIF.ToptrimExist(openFileName, PanelTypeName(c)) Then
                                ImportToptrimFromBELTARASif(openFileName, PanelTypeName(c))
                            End If

                            If mImportTEKSIF.AddOnExist(openFileName, PanelTypeName(c)) Then
                                ImportAddOnFromBELTARASif(openFileName, PanelTypeName(c))
                            End If

                            ImportElementFromBELTARASif(openFileName, PanelTypeName(c))


                            AssignAllPartNumber()

                            SaveFiles(True)

                        End If
                    Next

                    ' Clears the shared import state and restores the status bar and cursor after
                    ' all types are done.
                    importFileName = Nothing
                    ImportPanelTypeIndex = -1
                    ImportPanelTypeName = Nothing
                    PanelTypeName = Nothing
                    Status_Text_Icon(StatusBar, "", Nothing)
                    Cursor = Cursors.Default

                    Wait = False

                Else
                    ' This message is shown when no TMC= line matched the catalog code.
                    MsgBox("Invalid sif file.", vbInformation, "Importing")
                End If

            Else
                ' This message is shown when TypeExist rejects the file.
                MsgBox("Panel Type Not Found.", vbInformation, "Importing panel type")
            End If
        End If
    End Sub



    Private Sub mnuFlattened_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFlattened.Click
        SetFormatSwitch(True)
    End Sub

    Private Sub mnuPanelMatrix_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPanelMatrix.Click
        ' Selecting the item that is already checked does nothing.
        If mnuPanelMatrix.Checked Then Exit Sub
        Dim msg As New MsgBoxResult
        msg = MsgBox("Attention:" & Chr(13) & "Effective Sept. 1, 2012, you must use the new Selrilia Flattened SIF for all orders transmitted to Selrilia." & Chr(13) &
                     "Please contact Contoso Design help desk or your Selrilia Order Entry Representative for assistance." & Chr(13) & Chr(13) &
                     "Are you sure you want to switch panel format from 'Flattened' to 'Panel Matrix'?", MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Information, "Panel Design")
        ' The format changes only when the dialog result is Yes.
        If msg = MsgBoxResult.Yes Then
            SetFormatSwitch(False)
        End If

    End Sub
    ''' <summary>
    ''' Sets Flattened on the base panel found through mPanelInfo.BaseFormIndex and copies it to the
    ''' visible panels that follow. It then updates the menu checks and status text and rewrites the
    ''' base frame's option numbers.
    ''' </summary>
    Private Sub SetFormatSwitch(ByVal _Flattened As Boolean)
        Dim index, i As Integer

        index = mPanelInfo.BaseFormIndex
        cPanel(index).Flattened = _Flattened

        If cPanel(index).StackOnCount > 0 Then
            ' Covers indices index+1 through StackOnCount. For example, with index 0 and
            ' StackOnCount 2, panels 1 and 2 are updated.
            For i = index + 1 To cPanel(index).StackOnCount
                If cPanel(i).Visible Then
                    cPanel(i).Flattened = cPanel(index).Flattened
                End If
            Next
        End If


        If _Flattened Then
            mnuFlattened.Checked = True
            mnuPanelMatrix.Checked = False
            stbFormate.Text = "Flattened (Mandatory)"

        Else
            mnuFlattened.Checked = False
            mnuPanelMatrix.Checked = True
            stbFormate.Text = "Panel Matrix"
        End If
        SwitchBaseFrameOptions(index)
    End Sub
    ''' <summary>
    ''' Affects only options with group "Panel Type" and description "Bare Frame". In flattened
    ''' mode, each such option with a number gets back its imported number from OriginalON. In
    ''' matrix mode, each such option's number becomes strPanelTypeName. The result is mirrored into
    ''' boolFlattened and saved to the INI file.
    ''' </summary>
    Private Sub SwitchBaseFrameOptions(ByVal index As Integer)
        Dim i, j As Integer

        With cPanel(index)

            If .Flattened Then

                If .GTable_Counter > 0 Then

                    For i = 1 To .GTable_Counter
                        For j = 1 To .FrameON_Level(i)
                            If .sifData.OGs(i, j) = "Panel Type" And .sifData.ODs(i, j) = "Bare Frame" And .sifData.ONs(i, j) <> "" Then
                                If .sifData.OriginalON(i, j) = "" Then
                                    ' An empty original number becomes "~", so a restored option
                                    ' is never left blank.
                                    .sifData.OriginalON(i, j) = "~"
                                End If
                                .sifData.ONs(i, j) = .sifData.OriginalON(i, j)
                            End If
                        Next
                    Next
                End If
            Else

                If .GTable_Counter > 0 Then
                    For i = 1 To .GTable_Counter
                        For j = 1 To .FrameON_Level(i)
                            If .sifData.OGs(i, j) = "Panel Type" And .sifData.ODs(i, j) = "Bare Frame" Then .sifData.ONs(i, j) = strPanelTypeName
                        Next
                    Next
                End If
            End If
            boolFlattened = .Flattened
            ' Saves "True" or "False" under the Options section, key Flattened.
            cPB.INI_Write("Options", "Flattened", CStr(.Flattened), strPathINI)

        End With
    End Sub

End Class
