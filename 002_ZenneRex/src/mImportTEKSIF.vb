''' <summary>
''' Reads a TEKSIF text file made of NAME=VALUE lines and answers questions about one panel type.
''' Each function opens its own StreamReader, splits every line at the first '=' and scans forward
''' until a stop line or the end of the file. Most functions first wait for the TPN= line that
''' matches the type name. They then look at the items inside it: add-on tiles (ITP values starting
''' KPOW, KPOBW, KPOBF or KPOF), top trim (KTR or KTRD), or plain items marked IT=ITEM. The counting
''' functions tally ION= option lines or ISL=0 group lines, and GetElementOptionsFromTekSif uses two
''' of them to size its arrays before its own pass fills the tile taken from cTile. AddOnExist also
''' writes the module-level strPanelTypeName.
''' </summary>
Module mImportTEKSIF

#Region "Import Panel Type, OG and ON related informations from TEKSIF"

    ''' <summary>
    ''' Returns True as soon as a whole line reads exactly GR=TYPES, compared case-sensitively, so
    ''' leading spaces or lowercase text do not match; an empty file or one without that line gives
    ''' False.
    ''' </summary>
    Public Function TypeExist(ByVal tmpfile As String) As Boolean

        Dim sPN As String
        Dim sPV As String

        Dim strStream As New System.IO.StreamReader(tmpfile)

        While (strStream.EndOfStream = False)
            sPV = strStream.ReadLine
            If sPV = "GR=TYPES" Then
                ' The stream is closed before the early Return, because the Return skips the Close
                ' further down.
                strStream.Close()
                Return True
            End If
        End While

        strStream.Close()
        Return False 'Type does not exist

    End Function

    ''' <summary>
    ''' Gives True when an ITP= item equal to KTRXX or KTRDXX, in any letter case, appears after the
    ''' TPN= line naming typename; reaching an END=TP line first ends the scan with the default
    ''' False, as does a file in which the type never appears.
    ''' </summary>
    Public Function ToptrimExist(ByVal filename As String, ByVal typename As String) As Boolean

        Dim tag As String
        Dim value As String
        Dim found As Boolean
        Dim TypeFound As Boolean
        Dim pos As Integer

        Dim strStream As New System.IO.StreamReader(filename)

        While (found = False) And (strStream.EndOfStream = False)

            value = strStream.ReadLine
            ' InStr is 1-based, so pos is the length up to and including the first '='; for
            ' TPN=P60, pos is 4, tag is TPN= with the equals sign and nme is P60. A line without
            ' '=' gives pos 0, an empty tag and the whole line as nme, and every function below
            ' splits lines the same way.
            pos = InStr(value, "=")
            tag = value.Substring(0, pos)
            Dim nme As String = value.Substring(pos, value.Length - pos)

            ' TypeFound is never cleared, so every later line is examined until one of the stop
            ' conditions below.
            If tag = "TPN=" And nme = typename Then
                TypeFound = True
            End If

            If TypeFound Then
                Select Case tag
                    Case "ITP="
                        If UCase(nme) = "KTRXX" Or UCase(nme) = "KTRDXX" Then
                            found = True
                            ToptrimExist = True
                        End If
                    Case "END="
                        If nme = "TP" Then
                            found = True
                        End If
                End Select
            End If

        End While
        strStream.Close()

    End Function
    ''' <summary>
    ''' Reads the THT= and TTH= values that follow the named type's TPN= line and decides from them
    ''' whether an add-on exists.
    ''' </summary>
    Public Function AddOnExist(ByVal filename As String, ByVal typename As String) As Boolean
        Dim tag As String
        Dim value As String
        Dim found As Boolean
        Dim TypeFound As Boolean
      
        Dim pos As Integer

        Dim strStream As New System.IO.StreamReader(filename)

        Dim HorixontalTT As String = ""
        Dim TopTT As String = ""

        While (found = False) And (strStream.EndOfStream = False)

            value = strStream.ReadLine
            pos = InStr(value, "=")
            tag = value.Substring(0, pos)
            Dim nme As String = value.Substring(pos, value.Length - pos)

            Select Case tag
                Case "TPN="
                    ' Every TPN= line passed, matching or not, overwrites the module-level
                    ' strPanelTypeName, so after the call it holds the last type name read before
                    ' the scan stopped.
                    strPanelTypeName = nme
                    If nme = typename Then
                        TypeFound = True
                    End If
            End Select

            If TypeFound Then
                Select Case tag
                    Case "THT="
                        HorixontalTT = nme
                    Case "TTH="
                        TopTT = nme
                        ' The scan ends at the type's TTH= line, so a THT= value is captured only
                        ' if it comes earlier in the file.
                        found = True
                End Select
            End If

        End While
        strStream.Close()

        ' Both values go through ConvertStrToInt as text; for example THT=600 with TTH=720 gives
        ' True, while equal values give False.
        If TopTT <> HorixontalTT And ConvertStrToInt(TopTT) > ConvertStrToInt(HorixontalTT) Then
            AddOnExist = True
        End If

    End Function
    ''' <summary>
    ''' Counts ISL=0 lines inside the Index-th add-on tile of the type, with add-on tiles numbered
    ''' from 1 in file order. With Index 2, lines of the first KPOW tile are passed over, counting
    ''' runs through the second add-on tile, and the scan stops at its END=IT line or when a third
    ''' add-on tile begins.
    ''' </summary>
    Public Function GetAddOnOptionGTableCountFromTekSif(ByVal fileName As String, _
                                       ByVal Index As Integer, ByVal typeName As String) As Integer
        Dim tag As String
        Dim value As String

        Dim FindType As Boolean
        Dim found As Boolean
        Dim EndOfType As Boolean
        Dim TileFound As Boolean
        Dim IntPosition As Integer

        Dim strStream As New System.IO.StreamReader(fileName)

        Dim lastAddOn As Integer
        Dim x As String
        Dim iCounter As Integer

        Dim GTable_Counter As Integer

        While found = False And strStream.EndOfStream = False

            value = strStream.ReadLine
            IntPosition = InStr(value, "=")
            tag = value.Substring(0, IntPosition)
            Dim nme As String = value.Substring(IntPosition, value.Length - IntPosition)

            If tag = "TPN=" And nme = typeName Then
                FindType = True
            End If

            If FindType Then
                Select Case tag
                    Case "ITP="
                        ' The last two characters of the ITP value are dropped before matching, so
                        ' KPOW followed by any two characters matches. A value shorter than two
                        ' characters makes Substring raise ArgumentOutOfRangeException.
                        x = nme.Substring(0, nme.Length - 2)
                        If x = "KPOW" Or x = "KPOBW" Or x = "KPOBF" Or x = "KPOF" Then
                            TileFound = True
                            lastAddOn = lastAddOn + 1
                        End If
                End Select

                If TileFound Then
                    ' An IT=ITEM line met while inside an add-on tile ends the whole scan, and
                    ' this happens before the counting block below sees that line.
                    If tag = "IT=" Then
                        If UCase(nme) = "ITEM" Then
                            TileFound = False
                            found = True
                        End If
                    End If
                End If

                If TileFound And lastAddOn = Index Then
                    Select Case tag
                        Case "ISL="
                            ' An empty ISL value is ignored, like every other value except exactly
                            ' 0.
                            If nme = "" Then
                            Else
                                If nme = "0" Then
                                    iCounter = iCounter + 1
                                End If
                            End If
                        Case "END="
                            If nme = "IT" Then
                                found = True
                            End If
                    End Select
                ElseIf lastAddOn > Index Then
                    found = True
                End If
            End If
        End While
        strStream.Close()

        Return iCounter
    End Function
    ''' <summary>
    ''' Uses the same tile walk and 1-based add-on numbering as GetAddOnOptionGTableCountFromTekSif,
    ''' but counts every ION= line of the Index-th add-on tile whatever its value.
    ''' </summary>
    Public Function GetAddOnOptionCountFromTekSif(ByVal fileName As String, ByVal index As Integer, ByVal typeName As String) As Integer
        Dim tag As String
        Dim value As String
        Dim TileFound As Boolean
        Dim found As Boolean
       
        Dim FindType As Boolean
        Dim IntPosition As Integer
        Dim strStream As New System.IO.StreamReader(fileName)

        Dim iCounter As Integer = 0
        Dim lastAddOn As Integer
        Dim x As String

        While found = False And strStream.EndOfStream = False

            value = strStream.ReadLine
            IntPosition = InStr(value, "=")
            tag = value.Substring(0, IntPosition)

            Dim nme As String = value.Substring(IntPosition, value.Length - IntPosition)

            If tag = "TPN=" And nme = typeName Then
                FindType = True
            End If

            If FindType Then
                Select Case tag
                    Case "ITP="
                        x = nme.Substring(0, nme.Length - 2)
                        If x = "KPOW" Or x = "KPOBW" Or x = "KPOBF" Or x = "KPOF" Then
                            TileFound = True
                            lastAddOn = lastAddOn + 1
                        End If
                End Select

                If TileFound Then
                    If tag = "IT=" Then
                        If UCase(nme) = "ITEM" Then
                            TileFound = False
                            found = True
                        End If
                    End If
                End If


                If TileFound And lastAddOn = index Then
                    Select Case tag
                        Case "ION="
                            iCounter = iCounter + 1
                        Case "END="
                            If nme = "IT" Then
                                found = True
                            End If
                    End Select
                ElseIf lastAddOn > index Then
                    found = True
                End If
            End If

        End While
        strStream.Close()
        Return iCounter
    End Function
    ''' <summary>
    ''' Counts ON= lines across the entire file with no type or item filter. The tag keeps
    ''' everything up to the first '=', so ION= and other tags that only end in ON= do not match.
    ''' </summary>
    Public Function GetFrameOptionCountFromTekSif(ByVal fileName As String) As Integer

        Dim tag As String
        Dim value As String
        Dim pos As Integer = 0

        Dim strStream As New System.IO.StreamReader(fileName)
        Dim iCounter As Integer = 0

        While strStream.Peek <> -1

            value = strStream.ReadLine
            pos = InStr(value, "=")
            tag = value.Substring(0, pos)

            Select Case tag
                Case "ON="
                    iCounter = iCounter + 1
            End Select
        End While
        strStream.Close()

        Return iCounter
    End Function
    ''' <summary>
    ''' Counts OSL= lines whose value is exactly 0 over the whole file, with no type filter; the
    ''' per-item functions count ISL=0 lines instead.
    ''' </summary>
    Public Function GetFrameOptionGTableCountFromTekSif(ByVal fileName As String) As Integer

        Dim tag As String
        Dim value As String
        Dim pos As Integer

        Dim strStream As New System.IO.StreamReader(fileName)
        Dim iCounter As Integer = 0

        While strStream.Peek <> -1
            value = strStream.ReadLine
            pos = InStr(value, "=")
            tag = value.Substring(0, pos)
            Dim nme As String = value.Substring(pos, value.Length - pos)

            Select Case tag
                Case "OSL="
                    If nme <> "" Then
                        If nme = "0" Then
                            iCounter = iCounter + 1
                        End If
                    End If
            End Select
        End While
        strStream.Close()

        Return iCounter
    End Function
    ''' <summary>
    ''' Loads the options of the item at zero-based position index within the type into the tile
    ''' obtained from cTile(index). Two counting passes size the work arrays, a third pass fills
    ''' them group by group, and the final loops copy them into the tile's sifData arrays, its level
    ''' array and its option strings.
    ''' </summary>
    Public Sub GetElementOptionsFromTekSif(ByVal filename As String, ByVal index As Integer, ByVal typename As String)

        Dim FindType As Boolean
        Dim complete As Boolean

        Dim TileFound As Boolean
        Dim IntPosition As Integer
        Dim element_counter As Integer
        Dim OptionGTableCount As Integer
        Dim GTable_Counter As Integer

        ' Both counts use the same type match and zero-based item numbering as the pass below, so
        ' the array bounds come from this same item.
        Dim element_count As Integer = GetElementOptionCountFromTekSif(filename, index, typename)

        OptionGTableCount = GetElementOptionGTableCountFromTekSif(filename, index, typename)
        ' VB array bounds are upper bounds, so each array has indices 0 through count; the fill
        ' below starts at 1 and leaves row and column 0 unused.
        Dim tmpGtable(OptionGTableCount, element_count) As String
        Dim tmpLevel(OptionGTableCount, element_count) As String
        Dim tmpGCode(OptionGTableCount, element_count) As String
        Dim tmpLocation(OptionGTableCount, element_count) As String
        Dim tmpGlevel(OptionGTableCount) As Integer

        Dim strStream As New System.IO.StreamReader(filename)

        Dim intLine As Integer

        Dim Value As String
        ' Starting at -1 makes the first IT=ITEM line after the type give position 0, so items are
        ' numbered from zero here, unlike the 1-based add-on numbering above.
        Dim HorizontalTileCounter As Integer = -1
        Dim Tag As String
        Dim iCounter As Integer
        Dim VerticalTileCounter As Integer

        While FindType = False And strStream.EndOfStream = False
            Value = strStream.ReadLine
            intLine = InStr(Value, "=")
            Tag = Value.Substring(0, intLine)
            Dim Nme As String = Value.Substring(intLine, Value.Length - intLine)

            If Tag = "TPN=" And Nme = typename Then
                TileFound = True
            End If

            If TileFound Then
                Select Case Tag
                    Case "IT="
                        If UCase(Nme) = "ITEM" Then
                            HorizontalTileCounter = HorizontalTileCounter + 1
                        End If

                End Select
                If HorizontalTileCounter = index Then
                    Select Case Tag
                        Case "ISL="
                            If Nme = "0" Then
                                ' An ISL=0 line opens a new option group: IntPosition moves to the
                                ' next group, with the first group being 1, and the option slot
                                ' restarts at 0.
                                IntPosition = IntPosition + 1
                                iCounter = 0
                            End If
                        Case "IOG="
                            ' Each IOG= line starts a new option slot in the current group and
                            ' records the running count as that group's level, so ION=, IOD= and
                            ' IOP= must follow their IOG= line. For ISL=0, IOG=A, ION=X, IOG=B,
                            ' ION=Y, X lands in (1,1), Y in (1,2) and group 1 gets level 2.
                            iCounter = iCounter + 1
                            tmpGlevel(IntPosition) = iCounter
                            tmpGCode(IntPosition, iCounter) = Nme
                        Case "ION="
                            tmpGtable(IntPosition, iCounter) = Nme
                        Case "IOD="
                            tmpLevel(IntPosition, iCounter) = Nme
                        Case "IOP="
                            tmpLocation(IntPosition, iCounter) = Nme
                        Case "END="
                            If Nme = "IT" Then
                                FindType = True
                            End If
                    End Select
                ElseIf HorizontalTileCounter > index Then
                    FindType = True
                End If
            End If
        End While
        strStream.Close()

        Dim tmpPad As TormeNex
        tmpPad = cTile(index)

        tmpPad.TileON_Counter = element_count
        tmpPad.GTable_Counter = OptionGTableCount
        ' ReDim without Preserve drops whatever these arrays held, so each call replaces the
        ' tile's previous option data.
        ReDim tmpPad.TileON_Level(OptionGTableCount)
        ReDim tmpPad.sifData.ONs(OptionGTableCount, element_count)
        ReDim tmpPad.sifData.ODs(OptionGTableCount, element_count)
        ReDim tmpPad.sifData.OGs(OptionGTableCount, element_count)
        ReDim tmpPad.sifData.OLs(OptionGTableCount, element_count)

        For VerticalTileCounter = 1 To tmpPad.GTable_Counter
            tmpPad.TileON_Level(VerticalTileCounter) = tmpGlevel(VerticalTileCounter)
            ' Only slots 1 through each group's level are copied; any higher slots stay Nothing
            ' after the ReDim.
            For intLine = 1 To tmpPad.TileON_Level(VerticalTileCounter)
                tmpPad.sifData.ONs(VerticalTileCounter, intLine) = tmpGtable(VerticalTileCounter, intLine)
                ' The first option sets the flag, and any unset option clears it.
                If tmpPad.sifData.ONs(VerticalTileCounter, intLine) = "??" Or tmpPad.sifData.ONs(VerticalTileCounter, intLine) = "?" Then
                    tmpPad.Complete = False
                ElseIf Not complete Then
                    tmpPad.Complete = True
                End If
                ' Setting complete after the first option lets the ElseIf set Complete to True at
                ' most once per call: options A, ?, B give True, then False, and B leaves it
                ' False. If there are no options at all, Complete keeps its earlier value.
                complete = True

                tmpPad.sifData.ODs(VerticalTileCounter, intLine) = tmpLevel(VerticalTileCounter, intLine)
                ' TileOptions and TileOptionDescriptions are never reset here, so each value is
                ' appended with a trailing space after whatever the tile already held.
                tmpPad.TileOptions &= tmpGtable(VerticalTileCounter, intLine) & " "
                tmpPad.TileOptionDescriptions &= tmpLevel(VerticalTileCounter, intLine) & " "
                tmpPad.sifData.OGs(VerticalTileCounter, intLine) = tmpGCode(VerticalTileCounter, intLine)
                tmpPad.sifData.OLs(VerticalTileCounter, intLine) = tmpLocation(VerticalTileCounter, intLine)

            Next
        Next
        
    End Sub

    ''' <summary>
    ''' Counts ION= lines in the item at zero-based position index within the type, stopping at its
    ''' END=IT line or at the next IT=ITEM; GetElementOptionsFromTekSif uses the result as the
    ''' option dimension of its arrays.
    ''' </summary>
    Public Function GetElementOptionCountFromTekSif(ByVal fileName As String, ByVal index As Integer, ByVal TypeName As String) As Integer

        Dim tag As String
        Dim value As String
        Dim FoundType As Boolean
        Dim FoundTile As Boolean
        Dim intPosition As Integer
        Dim iCounter As Integer
        Dim TileCounter As Integer = -1
        Dim strStream As New System.IO.StreamReader(fileName)

        While FoundType = False And strStream.EndOfStream = False
            value = strStream.ReadLine
            intPosition = InStr(value, "=")
            tag = value.Substring(0, intPosition)
            Dim nme As String = value.Substring(intPosition, value.Length - intPosition)

            If tag = "TPN=" And nme = TypeName Then
                FoundTile = True
            End If

            If FoundTile Then
                Select Case tag
                    Case "IT="
                        If UCase(nme) = "ITEM" Then
                            TileCounter = TileCounter + 1
                        End If
                End Select
                If TileCounter = index Then
                    Select Case tag
                        Case "ION="
                            iCounter = iCounter + 1
                        Case "END="
                            If nme = "IT" Then
                                FoundType = True
                            End If
                    End Select
                ElseIf TileCounter > index Then
                    FoundType = True
                End If
            End If
        End While
        strStream.Close()

        Return iCounter

    End Function

    ''' <summary>
    ''' Counts the ISL=0 lines, one for each option group, of the same zero-based item;
    ''' GetElementOptionsFromTekSif uses the result as the group dimension of its arrays.
    ''' </summary>
    Public Function GetElementOptionGTableCountFromTekSif(ByVal fileName As String, ByVal index As Integer, ByVal typeName As String) As Integer
        Dim tag As String
        Dim value As String
        Dim FoundType As Boolean
        Dim FoundTile As Boolean
        Dim intPosition As Integer
        Dim TileCounter As Integer = -1
        Dim iCounter As Integer
        Dim strStream As New System.IO.StreamReader(fileName)

        While FoundType = False And strStream.EndOfStream = False
            value = strStream.ReadLine
            intPosition = InStr(value, "=")
            tag = value.Substring(0, intPosition)
            Dim nme As String = value.Substring(intPosition, value.Length - intPosition)

            If tag = "TPN=" And nme = typeName Then
                FoundTile = True
            End If

            If FoundTile Then
                Select Case tag
                    Case "IT="
                        If UCase(nme) = "ITEM" Then
                            TileCounter = TileCounter + 1
                        End If
                End Select
                If TileCounter = index Then
                    Select Case tag
                        Case "ISL="
                            If nme = "0" Then
                                iCounter = iCounter + 1
                            End If
                        Case "END="
                            If nme = "IT" Then
                                FoundType = True
                            End If
                    End Select
                ElseIf TileCounter > index Then
                    FoundType = True
                End If
            End If
        End While
        strStream.Close()

        Return iCounter

    End Function


    ''' <summary>
    ''' Counts ISL=0 lines from the type's top-trim item until the END=TP line, where a top-trim
    ''' item is an ITP value of KTR or KTRD followed by any two characters.
    ''' </summary>
    Public Function GetTopTrimOptionGTableCountFromTekSif(ByVal fileName As String, ByVal typeName As String) As Integer
        Dim tag As String
        Dim value As String

        Dim FindType As Boolean
        Dim found As Boolean
        Dim EndOfType As Boolean
        Dim TileFound As Boolean
        Dim IntPosition As Integer

        Dim strStream As New System.IO.StreamReader(fileName)

        Dim iCounter As Integer

        While found = False And strStream.EndOfStream = False

            value = strStream.ReadLine
            IntPosition = InStr(value, "=")
            tag = value.Substring(0, IntPosition)
            Dim nme As String = value.Substring(IntPosition, value.Length - IntPosition)

            If tag = "TPN=" And nme = typeName Then
                FindType = True
            End If
            If FindType Then
                Select Case tag
                    Case "ITP="
                        Dim tmp As String = nme.Substring(0, nme.Length - 2)
                        ' This prefix test accepts more values than ToptrimExist and
                        ' GetToptrimOptionCountFromTekSif, which require exactly KTRXX or KTRDXX.
                        If tmp = "KTR" Or tmp = "KTRD" Then
                            TileFound = True
                        End If
                    
                End Select

                If TileFound Then
                    Select Case tag
                        Case "ISL="
                            If nme = "" Then
                            Else
                                If nme = "0" Then
                                    iCounter = iCounter + 1
                                End If
                            End If
                        Case "END="
                            If nme = "TP" Then
                                found = True
                            End If
                    End Select

                End If
            End If
        End While

        strStream.Close()

        Return iCounter

    End Function
    ''' <summary>
    ''' Counts ION= lines from the type's KTRXX or KTRDXX item, in any letter case, until the END=TP
    ''' line, using the same item test as ToptrimExist.
    ''' </summary>
    Public Function GetToptrimOptionCountFromTekSif(ByVal fileName As String, ByVal typeName As String) As Integer
        Dim tag As String
        Dim value As String
        Dim TileFound As Boolean
        Dim found As Boolean

        Dim FindType As Boolean
      
        Dim IntPosition As Integer
        Dim strStream As New System.IO.StreamReader(fileName)

        Dim iCounter As Integer = 0

        While found = False And strStream.EndOfStream = False

            value = strStream.ReadLine
            IntPosition = InStr(value, "=")
            tag = value.Substring(0, IntPosition)

            Dim nme As String = value.Substring(IntPosition, value.Length - IntPosition)

            If tag = "TPN=" And nme = typeName Then
                FindType = True
            End If

            If FindType Then
                Select Case tag
                    Case "ITP="
                        If UCase(nme) = "KTRXX" Or UCase(nme) = "KTRDXX" Then
                            TileFound = True
                        End If
                    
                End Select

                If TileFound Then
                    Select Case tag
                        Case "ION="
                            iCounter = iCounter + 1
                        Case "END="
                            If nme = "TP" Then
                                found = True
                            End If
                    End Select
                End If
            End If

        End While
        strStream.Close()

        Return iCounter

    End Function


#End Region
End Module
