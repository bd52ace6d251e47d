''' <summary>
''' Provides shared helpers for converting text to numbers and Booleans, checking for and replacing
''' filename-unsafe characters, substituting a width into a part number, and setting a status bar's
''' text and icon. The numeric converters return 0 for non-numeric text. FindreplaceSpecialChar
''' passes the same ten characters that CheckSpecialChar tests through ReplaceSpecialChar one at a
''' time.
''' </summary>
Module mComm
    'convert a string into a number or integer
    Public Function ConvertStrToInt(ByVal str As String) As Integer
        ' IsNumeric guards CInt so text like "abc" gives 0 instead of throwing; CInt rounds
        ' fractions, e.g. "12.6" gives 13.
        If IsNumeric(str) = True Then
            If str = "0" Then
                Return 0
            Else
                Return CInt(str)
            End If
        Else
            Return 0
        End If
    End Function

    Public Function ConvertStrToShort(ByVal str As String) As Short
        If IsNumeric(str) = True Then
            If str = "0" Then
                Return 0
            Else
                ' Numeric text outside -32768 to 32767, e.g. "40000", still reaches CShort and
                ' raises an overflow.
                Return CShort(str)
            End If
        Else
            Return 0
        End If
    End Function

    'convert a string into a number or double
    Public Function ConvertStrToDbl(ByVal str As String) As Double
        If IsNumeric(str) = True Then
            If str = "0" Then
                Return 0
            Else
                Return CDbl(str)
            End If
        Else
            Return 0
        End If
    End Function

    'convert a string into a number or Boolean
    Public Function ConvertStrToBool(ByVal str As String) As Boolean
        ' Non-numeric text other than "true" or "false" in any case leaves the Select without a
        ' Return and yields False; numeric text is True when nonzero, e.g. "2" gives True.
        If IsNumeric(str) = False Then
            Dim tmpStr As String = UCase(str)
            Select Case tmpStr
                Case "FALSE", "TRUE"
                    Return CBool(str)
            End Select
        Else
            Return CBool(str)
        End If
    End Function

    'check special characters
    Public Function CheckSpecialChar(ByVal StringToCheck As String) As Integer
        Dim tmpNum As Integer

        ' Each InStr gives a 1-based position or 0, combined by bitwise Or, so any hit makes the
        ' result nonzero but not a position: "a b*" gives 2 Or 4 = 6.
        tmpNum = InStr(StringToCheck, " ") _
                 Or InStr(StringToCheck, "*") _
                 Or InStr(StringToCheck, "/") _
                 Or InStr(StringToCheck, "\") _
                 Or InStr(StringToCheck, ":") _
                 Or InStr(StringToCheck, "?") _
                 Or InStr(StringToCheck, """") _
                 Or InStr(StringToCheck, "<") _
                 Or InStr(StringToCheck, ">") _
                 Or InStr(StringToCheck, "|")

        Return tmpNum
    End Function

    ''' <summary>
    ''' For example, "a:b?.txt" becomes "a_b_.txt".
    ''' </summary>
    Public Function FindreplaceSpecialChar(ByVal StringToCheck As String) As String
        Dim NewString As String
        NewString = StringToCheck
        NewString = ReplaceSpecialChar(NewString, " ", "_")
        NewString = ReplaceSpecialChar(NewString, "*", "_")
        NewString = ReplaceSpecialChar(NewString, "/", "_")
        NewString = ReplaceSpecialChar(NewString, "\", "_")
        NewString = ReplaceSpecialChar(NewString, ":", "_")
        NewString = ReplaceSpecialChar(NewString, "?", "_")
        NewString = ReplaceSpecialChar(NewString, """", "_")
        NewString = ReplaceSpecialChar(NewString, "<", "_")
        NewString = ReplaceSpecialChar(NewString, ">", "_")
        NewString = ReplaceSpecialChar(NewString, "|", "_")
        Return NewString
    End Function
    Public Function ReplaceSpecialChar(ByVal strSource As String, _
                                        ByVal strFind As String, _
                                        ByVal strReplace As String) As String
        Dim Pos As Integer
        Dim Target As String
        Target = strSource
        ' Replace already swaps every match, so the loop ends after one pass unless strReplace
        ' contains strFind, in which case it never ends; callers must avoid that.
        Do
            Pos = InStr(Target, strFind)
            If Pos = 0 Then Exit Do
            Target = Replace(Target, strFind, strReplace)
        Loop
        Return Target
    End Function

    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String
        Dim Ans As String
        Dim i As Integer
        ' The first "XX" in any case marks the width slot, and the Mid statement overwrites it in
        ' place, e.g. "PNxx-A" with "36" gives "PN36-A"; a one-character width replaces only one,
        ' giving "PN3x-A".
        i = InStr(UCase(PartNumberToChange), "XX")
        If i > 0 Then
            Ans = PartNumberToChange
            Mid(Ans, i, 2) = TheWidth
            Return Ans
        Else
            Return PartNumberToChange
        End If
    End Function

    Public Sub Status_Text_Icon(ByVal StatBar As StatusStrip, ByVal txt As String, Optional ByVal imgName As Image = Nothing)
        ' The strip must already hold at least one item; when no image is passed, the default
        ' button image is shown.
        With StatBar.Items(0)
            .Text = txt
            If imgName Is Nothing Then .Image = My.Resources.Button_Default Else .Image = imgName
        End With
    End Sub
End Module
