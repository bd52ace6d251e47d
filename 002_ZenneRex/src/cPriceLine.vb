' Prices a part through the native catalog reader and parses the text file it writes.
' PriceLineInfo empties the shared temp file, swaps spaces in the options for character 160, and
' asks the reader to write its result there. getPL then reads that same file. If any line starts
' with ON=, it collects the PD, PL, ON, OD, OG and OL values, splits each option list on "|", and
' sizes OD, OG and OL to the ON count. Because one temp file name is shared by every call,
' PriceLineInfo must run before getPL, and each call overwrites the previous result.
Imports System.io

Public Class cPriceLine


    ''' <summary>
    ''' GetTempFileName creates a zero-byte file once, when the class is first used, and every
    ''' pricing call reuses that one path.
    ''' </summary>
    Private Shared sTempFileNamePL As String = IO.Path.GetTempFileName()
    ''' <summary>
    ''' NewOLString resets and updates this shared counter. OptionsPassIntoPriceLineInfo has a ByRef
    ''' parameter of the same name that hides it.
    ''' </summary>
    Private Shared count As Integer = -1

    Public Shared Sub PriceLineInfo(ByVal pP As String, ByVal pM As String, ByVal sONs As String, ByVal IsProjectSpec As Boolean)

        Dim Catalog_ReaderFile As System.IO.FileStream

        ' FileMode.Create truncates the file, so getPL cannot read leftovers from an earlier price
        ' if the native call writes nothing.
        Catalog_ReaderFile = New System.IO.FileStream(sTempFileNamePL, System.IO.FileMode.Create)

        '-- create empty file
        Catalog_ReaderFile.Close()

        '-- change back all spaces to function 11 option in only the options string before passing it into catalogReader
        sONs = sONs.Replace(" ", Convert.ToChar(160).ToString())

        ' The result lands in sTempFileNamePL, and getPL reads it afterwards.
        cCatalogReader.GetPriceInformation(pP, pM, sONs, sTempFileNamePL, IsProjectSpec)
    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    Public Shared Sub OptionsPassIntoPriceLineInfo(ByRef optionsPassedIntoPriceLine As String, ByRef count As Integer)
        Dim i As Integer
        Dim j As Integer
        Dim sOptions As String = optionsPassedIntoPriceLine

        j = count
        '--Find Position of first instance of '??' in string 
        i = InStr(sOptions, "??")
        ' For example, "A B??C" with count 5 gives i = 4, Remove(3) leaves "A B", and count
        ' becomes 4. A "??" at position 1 gives i = 1, and no "??" gives i = 0; both leave the
        ' string and count unchanged.
        If i > 1 Then
            optionsPassedIntoPriceLine = sOptions.Remove(i - 1)
            count = j - 1
        Else
            optionsPassedIntoPriceLine = sOptions
            count = j
        End If

    End Sub

    ''' <summary>
    ''' Returns True as soon as a line starts with "ON=" (trimmed, case-insensitive). An empty file
    ''' returns False. A line shorter than three characters does not match.
    ''' </summary>
    Private Shared Function OptionsSavedInFile() As Boolean
        Using filereader As StreamReader = New System.IO.StreamReader(sTempFileNamePL)
        Dim tmpStr As String
        Dim DataString As String
        Do While filereader.Peek <> -1
            DataString = filereader.ReadLine
            ' The key is cut before trimming, so a line such as " ON=x" yields "ON" and does not
            ' match.
            tmpStr = Trim$(UCase(Left$(DataString, 3)))
            If tmpStr = "ON=" Then
                OptionsSavedInFile = True
                Exit Do
            Else
                OptionsSavedInFile = False
            End If

        Loop

        End Using

    End Function

    ''' <summary>
    ''' Get data back from price line object
    ''' </summary>
    ''' <returns>Pricline object</returns>
    Public Shared Function getPL() As cPriceLineInfoStructure.PriceLine
        Dim charDelimiter() As Char
        Dim sONSaver As String = ""
        Dim sODSaver As String = ""
        Dim sOLSaver As String = ""
        Dim sOGSaver As String = ""
        Dim iONSaver As Integer = 0
        Dim chHex As String
        Dim pURL As String = ""
        Dim pTS As String = ""
        Dim chDEC As Integer
        Dim chDECval As String
        Dim sTemp As String
        Dim filereader As StreamReader
        Dim Optionsline As String
        Dim DefaultPriceLineObject As Boolean
        Dim sData As String
        Dim sYmeg As String
        Dim getPLObject As New cPriceLineInfoStructure.PriceLine

        ' chDECval is the single character whose code point is the hex value in chHex. The ON, OG
        ' and OL values separate their items with it, while OD uses sYmeg, code point 2. Both
        ' become "|" before splitting.
        chHex = "fffd"
        chDEC = Int32.Parse(chHex, System.Globalization.NumberStyles.AllowHexSpecifier)
        chDECval = Char.ConvertFromUtf32(chDEC)
        sYmeg = Char.ConvertFromUtf32(2) 'shows as a smiley face

        ' This reader is opened outside the Try block. If the file is missing, the exception
        ' reaches the caller rather than the message box.
        filereader = New System.IO.StreamReader(sTempFileNamePL)
        DefaultPriceLineObject = False
        Try
            ' The file is scanned twice: first by OptionsSavedInFile to decide whether any ON=
            ' line exists, then line by line here.
            If OptionsSavedInFile() = True Then
                Do While filereader.Peek <> -1
                    sData = filereader.ReadLine
                    ' Mid$ from character 4 drops the three-character key, so "PD= abc" gives
                    ' "abc". Keys are upper-cased, so "pd=" also matches.
                    Optionsline = Trim$(Mid$(sData, 4))
                    sTemp = Trim$(UCase(Left$(sData, 3)))
                    ' If a key appears on more than one line, the later line overwrites the value
                    ' saved from the earlier one.
                    Select Case sTemp
                        Case "PD="
                            pURL = Optionsline
                        Case "PL="
                            pTS = Optionsline
                        Case "ON="
                            Optionsline = Optionsline.Replace(chDECval, "|")
                            sONSaver = Optionsline
                        Case "OD="
                            Optionsline = Optionsline.Replace(sYmeg, "|")
                            sODSaver = Optionsline
                        Case "OG="
                            Optionsline = Optionsline.Replace(chDECval, "|")
                            sOGSaver = Optionsline
                        Case "OL="
                            Optionsline = Optionsline.Replace(chDECval, "|")
                            sOLSaver = Optionsline

                    End Select

                Loop
            Else
                DefaultPriceLineObject = True
            End If

        Catch ex As Exception
            ' After an error, DefaultPriceLineObject stays False, so whatever was saved before the
            ' failure is still split and returned.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Reading Catalog - PriceLine")
        Finally
            filereader.Close()
        End Try
        charDelimiter = New Char() {"|"c}
        If DefaultPriceLineObject = False Then


            getPLObject.PD = pURL
            getPLObject.PL = pTS

            '----- TO GET THE ON WE NEED TO GET OFF OF OUR SEPARATOR
            getPLObject.ONs = (sONSaver.Split(charDelimiter))
            ' Split always returns at least one element: "A|B|C" gives 3, and an empty ON value
            ' gives 1 (one empty string).
            getPLObject.ON_Count = getPLObject.ONs.Length
            getPLObject.ODs = (sODSaver.Split(charDelimiter))

            ' ReDim Preserve either cuts the array or pads it with Nothing. For example, three ONs
            ' with OD "x|y" give ODs(2) = Nothing.
            If getPLObject.ODs.Length <> getPLObject.ON_Count Then
                ReDim Preserve getPLObject.ODs(getPLObject.ON_Count - 1)
            End If

            getPLObject.OGs = (sOGSaver.Split(charDelimiter))
            If getPLObject.OGs.Length <> getPLObject.ON_Count Then
                ReDim Preserve getPLObject.OGs(getPLObject.ON_Count - 1)
            End If


            getPLObject.OLs = (sOLSaver.Split(charDelimiter))
            If getPLObject.OLs.Length <> getPLObject.ON_Count Then
                ReDim Preserve getPLObject.OLs(getPLObject.ON_Count - 1)
            End If

        Else

            ' When no ON= line is found, the arrays are Nothing and ON_Count is 0, so callers must
            ' check ON_Count before indexing.
            getPLObject.PD = ""
            getPLObject.PL = ""
            getPLObject.ONs = Nothing
            getPLObject.ODs = Nothing
            getPLObject.ON_Count = 0
            getPLObject.OGs = Nothing
            getPLObject.OLs = Nothing
        End If

        getPL = getPLObject

    End Function

    '------------------------------------------------------------
    Private Shared Function NewOLString(ByVal oldOLString As String) As String
        Dim ch As String
        Dim newOLString_Retval As String = Nothing
        ' The shared count ends as the number of replaced characters minus one. For example,
        ' "1.5x2" becomes "1.5 2" with count 0. Empty input returns Nothing.
        count = -1

        For Each ch In oldOLString

            Select Case ch
                Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "."
                    ch = ch
                Case Else
                    ch = " "
                    count = count + 1

            End Select

            newOLString_Retval += ch

        Next

        Return newOLString_Retval

    End Function

    ''' <summary>
    ''' Items are stored only when a space follows them, so the text after the last space is
    ''' dropped. For example, "1 2 3" gives {"1","2"}, and input without spaces returns Nothing.
    ''' </summary>
    Private Shared Function OLArray(ByVal OL As String) As String()
        Dim ch As String
        Dim tempStr As String = Nothing
        Dim tempRetVal() As String = Nothing
        Dim intCount As Integer = -1

        For Each ch In OL

            Select Case ch

                Case " "
                    intCount = intCount + 1
                    ' ReDim Preserve grows the array by one for each space. Two spaces in a row
                    ' store a Nothing entry.
                    ReDim Preserve tempRetVal(intCount)
                    tempRetVal(intCount) = tempStr
                    tempStr = Nothing

                Case Else

                    tempStr = tempStr + ch

            End Select

        Next

        Return tempRetVal

    End Function
    '-----------------------------------------------------------------------------------
End Class
