' Prepares tile and preview data for panels, and supplies string helpers for part numbers, value
' parsing and file names. IncompleteOptions_Tile cuts a tile down to one option slot and marks it
' complete or incomplete. ShowPrintPreview joins the labels of each panel and passes them, with
' PanelOptionPreview and other shared values, to cPrint. FindPartNumber_Full relies on
' ConvertWidth_Code to fill a width placeholder. FindreplaceSpecialChar relies on
' ReplaceSpecialChar to swap the same ten characters that CheckSpecialChar detects.
Option Strict Off

Imports System.IO.File
Imports PanelBuilderLib
Imports PanelBuilderLib.cPanelTypePreview

Module mPanelBuilder

    '---------------------------------------
    Public PanelOptionPreview() As PanelOptionPreviewType
    '---------------------------------------

    Public Sub IncompleteOptions_Tile(ByVal Index As Integer) 'Tile is empty or configured to hide
        '-------------------------------------------------------------------------------------------
        'Label "??" "MISSING OPTION" --> change tile color to Blue
        '-------------------------------------------------------------------------------------------
        With cTile(Index)  '--> Tile is empty or configured to hide

            ' The counters and ReDims below cut the tile down to one option at index 1. The ReDims
            ' have no Preserve, so any earlier names, descriptions, groups and levels are thrown
            ' away.
            .TileON_Counter = 1 '--> Only allow one option
            .GTable_Counter = 1

            ReDim mDeclare.cTile(Index).TileON_Level(1)
            ReDim mDeclare.cTile(Index).sifData.ONs(1, 1) '--> load one Panel Section = Top Section I
            ReDim mDeclare.cTile(Index).sifData.ODs(1, 1) '--> load one Panel Section = Top Section I
            ReDim mDeclare.cTile(Index).sifData.OGs(1, 1) '--> load one Panel Section = Top Section I
            ReDim mDeclare.cTile(Index).sifData.OLs(1, 1) '--> load one Panel Section = Top Section I

            .TileON_Level(1) = 1 '--> Top level
            .sifData.OGs(1, 1) = "" '--> no group

            '--------------------------------
            If .TileON_Counter >= 0 And .Type = GaldaLinPAD.TileTypes.Whiteboard And _
               (.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.NN Or _
                .WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.SN) Then '--> No WhiteBoard or no Pen
                '--------------------------------
                .sifData.ONs(1, 1) = "" 'MISSING OPTION"
                ' Reached only for whiteboard tiles whose option is NN or SN, because the counter
                ' test always passes after being set to 1 above. Such a tile stays blank but
                ' counts as complete.
                .sifData.ODs(1, 1) = ""
                .Complete = True
                '------------------------------
            Else
                ' Every other tile, including a whiteboard with any other option, shows the "??"
                ' placeholder and is flagged incomplete.
                .sifData.ONs(1, 1) = "??" 'MISSING OPTION"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
            End If

            '------------------------------
            .sifData.OLs(1, 1) = ""  '--> load one Panel Section = Top Section I

        End With

    End Sub


    ''' <summary>
    ''' Joins labels for panels 1 to pnlIndex with ";", so pnlIndex = 3 gives "L1;L2;L3". If
    ''' pnlIndex is below 1, the loop is skipped and empty lists are sent. A False return from
    ''' LoadPrintPreview or any exception ends the program.
    ''' </summary>
    Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)
        'Length of the Panel Type Bitmap will determine the size of the Panel Preview
        'pnlIndex -> Panel's index or page number ( up to Max = 3 )
        '----------------------------------------------------------
        Dim PanelSurface As Bitmap = My.Resources.Surface  'Current Panel Surface
        Try

            With cPrint  ' cPrint Set at start up and loaded once
                Dim tl As String = ""
                Dim tlt As String = ""
                For i As Integer = 1 To pnlIndex
                    ' Only tl decides whether a separator is added. If a panel's bottom label is
                    ' empty, the next index starts both lists over.
                    If tl = "" Then
                        tl = TileColorTextLabel(i) : tlt = TileColorTextLabelTop(i)
                    Else
                        tl = tl & ";" & TileColorTextLabel(i) : tlt = tlt & ";" & TileColorTextLabelTop(i)
                    End If
                Next

                If Not .LoadPrintPreview(PanelTypeBitmap, tlt, tl, str_Prj_Pnl_Name,
                                         strFabricLegend, 800, PanelSurface, Text_Notes, 9, pnlIndex, TypeDescription,
                                         PanelOptionPreview, 525, False) Then EndTheProgram()

            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Panel Type Preview - Error")
            EndTheProgram()
        End Try

    End Sub

    ''' <summary>
    ''' Lower-cases the copy being searched, so "XX" and "xx" both match. The first placeholder is
    ''' replaced by the width code: "ABCxx7" with "60" gives "ABC067". Text without "xx" comes back
    ''' unchanged.
    ''' </summary>
    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String
        '-----------------------------------------
        TheWidth = ConvertWidth_Code(TheWidth)   '--> Convert width to codes

        Dim NewPartnumber As String

        Dim startlocation As Short = InStr(LCase(PartNumberToChange), "xx", CompareMethod.Binary)

        If startlocation > 0 Then
            NewPartnumber = PartNumberToChange
            ' The Mid statement writes only as many characters as the code has. An unknown width's
            ' "?" therefore turns "ABCxx7" into "ABC?x7".
            Mid(NewPartnumber, startlocation, 2) = TheWidth
            Return NewPartnumber
        Else
            Return PartNumberToChange
        End If
    End Function

    ''' <summary>
    ''' The code is the width divided by 10, padded to two digits, so "140" gives "14". Matching is
    ''' exact, so "060" or " 60" returns "?".
    ''' </summary>
    Public Function ConvertWidth_Code(ByVal w As String) As String
        Select Case w
            Case "40"
                Return "04"
            Case "60"
                Return "06"
            Case "80"
                Return "08"
            Case "90"
                Return "09"
            Case "100"
                Return "10"
            Case "120"
                Return "12"
            Case "140"
                Return "14"
            Case "150"
                Return "15"
            Case Else
                Return "?"
        End Select
    End Function


    ''' <summary>
    ''' Empty, Nothing or other non-numeric text gives 0. CInt rounds halves to even, so "2.5" gives
    ''' 2 and "3.5" gives 4. It throws OverflowException outside the Integer range.
    ''' </summary>
    Public Function ConvertStrToInt(ByVal str As String) As Integer
        If (IsNumeric(str)) Then
            If (str = "0") Then
                Return 0
            Else
                Return CInt(str)
            End If
        Else
            Return 0
        End If
    End Function


    Public Function ConvertStrToDbl(ByVal str As String) As Double
        If (IsNumeric(str)) Then
            If (str = "0") Then
                Return 0
            Else
                Return CDbl(str)
            End If
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' "true" and "false" are accepted in any case. For numeric text, 0 gives False and any other
    ''' number gives True, so "2" gives True. Any other text returns Nothing, which as a Boolean is
    ''' False.
    ''' </summary>
    Public Function ConvertStrToBool(ByVal str As String) As Boolean

        If Not IsNumeric(str) Then
            Select Case UCase(str)
                Case "FALSE", "TRUE"
                    Return CBool(str)
                Case Else
                    Return Nothing
            End Select
        Else
            Return CBool(str)
        End If
    End Function

    ''' <summary>
    ''' The positions are combined with a bitwise Or, so the result is zero only when none of the
    ''' characters occurs. Otherwise it is not a position: "/" at 2 and ":" at 5 give 2 Or 5 = 7.
    ''' </summary>
    Public Function CheckSpecialChar(ByVal StringToCheck As String) As Integer
        CheckSpecialChar = InStr(StringToCheck, " ") Or _
                           InStr(StringToCheck, "*") Or _
                           InStr(StringToCheck, "/") Or _
                           InStr(StringToCheck, "\") Or _
                           InStr(StringToCheck, ":") Or _
                           InStr(StringToCheck, "?") Or _
                           InStr(StringToCheck, Chr(34)) Or _
                           InStr(StringToCheck, "<") Or _
                           InStr(StringToCheck, ">") Or _
                           InStr(StringToCheck, "|")

    End Function

    Public Function FindreplaceSpecialChar(ByVal StringToCheck As String) As String
        'Find if a file name (based on project name) contains special characters.
        'If contains, then replace with -->  "_"
        'Do not allow to save file until changes are made.

        FindreplaceSpecialChar = StringToCheck
        FindreplaceSpecialChar = ReplaceSpecialChar(FindreplaceSpecialChar, " ", "_")
        FindreplaceSpecialChar = ReplaceSpecialChar(FindreplaceSpecialChar, "*", "_")
        FindreplaceSpecialChar = ReplaceSpecialChar(FindreplaceSpecialChar, "/", "_")
        FindreplaceSpecialChar = ReplaceSpecialChar(FindreplaceSpecialChar, "\", "_")
        FindreplaceSpecialChar = ReplaceSpecialChar(FindreplaceSpecialChar, ":", "_")
        FindreplaceSpecialChar = ReplaceSpecialChar(FindreplaceSpecialChar, "?", "_")
        FindreplaceSpecialChar = ReplaceSpecialChar(FindreplaceSpecialChar, Chr(34), "_")
        FindreplaceSpecialChar = ReplaceSpecialChar(FindreplaceSpecialChar, "<", "_")
        FindreplaceSpecialChar = ReplaceSpecialChar(FindreplaceSpecialChar, ">", "_")
        FindreplaceSpecialChar = ReplaceSpecialChar(FindreplaceSpecialChar, "|", "_")


    End Function

    ''' <summary>
    ''' Strings.Replace swaps every occurrence at once, so the loop normally ends on its second
    ''' check. strReplace must not contain strFind, or the loop never ends.
    ''' </summary>
    Public Function ReplaceSpecialChar(ByVal strSource As String, _
                                       ByVal strFind As String, _
                                       ByVal strReplace As String) As String
        Dim pos As Integer
        ReplaceSpecialChar = strSource

        Do
            pos = InStr(ReplaceSpecialChar, strFind)
            If pos = 0 Then
                Exit Do
            Else
                ReplaceSpecialChar = Strings.Replace(ReplaceSpecialChar, strFind, strReplace)
            End If

        Loop

    End Function


End Module
