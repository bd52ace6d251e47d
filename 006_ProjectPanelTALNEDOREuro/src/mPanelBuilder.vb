' Shared helpers for tile option state, part numbers and user-typed text. IncompleteOptions_Tile
' resets one cTile entry to a single option row, and FindPartNumber_Full writes a width into a
' part-number template. The Convert functions turn strings into numbers or booleans, falling back
' to 0 or False. The special-character functions detect or replace the ten characters that Windows
' forbids in file names. PanelOptionPreview is the option list ShowPrintPreview passes to the
' preview library.
Option Explicit On

Imports DragButtonLib
Module mPanelBuilder
    Public PanelOptionPreview() As PanelBuilderLib.cPanelTypePreview.PanelOptionPreviewType

#Region "Options,Finishs,Configurations Checking"

    ''' <summary>
    ''' ReDim without Preserve discards the tile's earlier options. A whiteboard with option NN
    ''' counts as complete with blank text; any other tile gets the "??" placeholder and is marked
    ''' incomplete.
    ''' </summary>
    Public Sub IncompleteOptions_Tile(ByVal Index As Integer)

        With cTile(Index)
            .TileON_Counter = 1
            .GTable_Counter = 1
            ' The arrays are sized 0..1 in each dimension, and only index 1 is filled.
            ReDim .TileON_Level(1)
            ReDim .sifData.ONs(1, 1), .sifData.ODs(1, 1), .sifData.OGs(1, 1), .sifData.OLs(1, 1)
            .TileON_Level(1) = 1
            .sifData.OGs(.TileON_Level(1), .GTable_Counter) = ""
            If .Type = TSTPAD.TileTypes.Whiteboard And .WhiteBoardOption = TSTPAD.WhiteBoardOptions.NN Then
                .sifData.ONs(.TileON_Level(1), .GTable_Counter) = ""
                .sifData.ODs(.TileON_Level(1), .GTable_Counter) = ""
                .Complete = True
            Else
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
            End If
            .sifData.OLs(.TileON_Level(1), .GTable_Counter) = ""
        End With

    End Sub
#End Region

#Region "Part Number Creation"


    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String

        Dim lWidthPos As Short

        ' The search is case-insensitive and finds the first "xx" or "XX".
        lWidthPos = InStr(LCase(PartNumberToChange), "xx") ' Finding two "x" characters in part number that need to be
        ' replaced with the appropriate 2 digit width value ( 24,30,36,42,48,60 )
        If lWidthPos > 0 Then
            ' The Mid$ statement overwrites up to two characters in place: "MTPMN08xx" with width
            ' "36" gives "MTPMN0836", and a one-character width replaces only the first x.
            Mid$(PartNumberToChange, lWidthPos, 2) = TheWidth
            FindPartNumber_Full = PartNumberToChange
        Else
            FindPartNumber_Full = PartNumberToChange
        End If
    End Function


#End Region


#Region "Conversion Functions"



    ''' <summary>
    ''' IsNumeric guards CInt, so text such as "abc" or "" gives 0. CInt rounds halves to even, so
    ''' "2.5" gives 2, and values outside the Integer range throw.
    ''' </summary>
    Public Function ConvertStrToInt(ByVal str As String) As Integer
        ' 2008.12.11 added function
        ' Convert a string to integer variable (return 0 if not a number)
        If IsNumeric(str) Then
            If str = "0" Then
                ConvertStrToInt = 0
            Else
                ConvertStrToInt = CInt(str)
            End If
        Else
            ConvertStrToInt = 0
        End If
    End Function

    ''' <summary>
    ''' Follows the same pattern as ConvertStrToInt but returns a Double.
    ''' </summary>
    Public Function ConvertStrToDbl(ByVal str As String) As Double
        ' 2008.12.11 added function
        ' Convert a string to double (return 0 if not a number)
        If IsNumeric(str) Then
            If str = "0" Then
                ConvertStrToDbl = 0
            Else
                ConvertStrToDbl = CDbl(str)
            End If
        Else
            ConvertStrToDbl = 0
        End If
    End Function

    ''' <summary>
    ''' Numeric strings go through CBool, so "0" is False and any other number, e.g. "2" or "-1", is
    ''' True; other text is True only for "true" in any case.
    ''' </summary>
    Public Function ConvertStrToBool(ByVal str As String) As Boolean
        ' 2008.12.11 added function
        ' Convert a string to boolean (return FALSE if not a valid boolean)
        If Not IsNumeric(str) Then
            Select Case UCase(str)
                Case "FALSE" : ConvertStrToBool = False
                Case "TRUE" : ConvertStrToBool = True
                Case Else : ConvertStrToBool = False
            End Select
        Else
            ConvertStrToBool = CBool(str)
        End If
    End Function
#End Region

#Region "String Checking For Special Chars"

    Public Function CheckSpecialChar(ByVal StringToCheck As String) As Integer
        Dim intcharFound As Integer
        ' The ten positions are joined with bitwise Or, so the result is nonzero exactly when a
        ' character is present but is not itself a position: a space at 2 and an asterisk at 4
        ' give 6.
        intcharFound = InStr(StringToCheck, " ") Or InStr(StringToCheck, "*") Or _
                        InStr(StringToCheck, "/") Or InStr(StringToCheck, "\") Or _
                        InStr(StringToCheck, ":") Or InStr(StringToCheck, "?") Or _
                        InStr(StringToCheck, Chr(34)) Or InStr(StringToCheck, "<") Or _
                        InStr(StringToCheck, ">") Or InStr(StringToCheck, "|")
        Return intcharFound
    End Function

    ''' <summary>
    ''' Each of the ten characters becomes an underscore; "A/B C" gives "A_B_C".
    ''' </summary>
    Public Function FindreplaceSpecialChar(ByVal StringToCheck As String) As String
        Dim newStr As String

        newStr = StringToCheck
        newStr = ReplaceSpecialChar(newStr, " ", "_")
        newStr = ReplaceSpecialChar(newStr, "*", "_")
        newStr = ReplaceSpecialChar(newStr, "/", "_")
        newStr = ReplaceSpecialChar(newStr, "\", "_")
        newStr = ReplaceSpecialChar(newStr, ":", "_")
        newStr = ReplaceSpecialChar(newStr, "?", "_")
        newStr = ReplaceSpecialChar(newStr, Chr(34), "_")
        newStr = ReplaceSpecialChar(newStr, "<", "_")
        newStr = ReplaceSpecialChar(newStr, ">", "_")
        newStr = ReplaceSpecialChar(newStr, "|", "_")
        Return newStr
    End Function

    Public Function ReplaceSpecialChar(ByVal strSource As String, ByVal strFind As String, ByVal strReplace As String) As String
        Dim tempString As String
        Dim nFoundPos As Integer

        tempString = strSource
        ' Replace swaps every occurrence at once, and the loop repeats only while the search text
        ' is still found afterwards.
        Do
            nFoundPos = InStr(tempString, strFind)
            If nFoundPos = 0 Then Exit Do
            tempString = Replace(tempString, strFind, strReplace)
        Loop
        ReplaceSpecialChar = tempString
    End Function

#End Region

End Module
