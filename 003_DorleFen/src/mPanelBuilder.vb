' Holds panel-building helpers for tile options, part numbers, panel-type files, list selection, a
' color legend and save-mode flags. FindPartNumber_Full gets its width code from
' ConvertWidth_Code. DeletPanelTypeSelected calls Delete_PanelType for each selected list entry.
' SaveAs and ReplaceExitingFile share state, and setting either one to True clears the other.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Module mPanelBuilder
    ''' <summary>
    ''' Resets cTile(Index) to a single option at (1,1); the ReDims have no Preserve, so earlier
    ''' option data is discarded.
    ''' </summary>
    Public Sub IncompleteOptions_Tile(ByVal Index As Integer)
        With cTile(Index)
            .TileON_Counter = 1
            .GTable_Counter = 1
            ReDim .TileON_Level(1)
            ReDim .sifData.ONs(1, 1)
            ReDim .sifData.ODs(1, 1)
            ReDim .sifData.OGs(1, 1)
            ReDim .sifData.OLs(1, 1)
            .TileON_Level(1) = 1

            .sifData.OGs(1, 1) = "" 'Keep the grouping number empty

            ' The counter was just set to 1, so the outcome depends on the tile: a whiteboard with
            ' option NN or SN gets blank text and is complete, and any other tile gets "??"
            ' placeholders and is marked incomplete.
            If .TileON_Counter >= 0 And (.Type = GaldaLinPAD.TileTypes.Whiteboard) And (.WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.NN Or .WhiteBoardOption = GaldaLinPAD.WhiteBoardOptions.SN) Then
                .sifData.ONs(1, 1) = "" '        Text plate
                .sifData.ODs(1, 1) = "" '        Description
                .Complete = True   '      Complete = True
            Else
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
            End If

            .sifData.OLs(1, 1) = "" 'keep the location number empty

        End With

    End Sub

    Public Function FindPartNumber_Full(ByVal PartNumberToChange As String, ByVal TheWidth As String) As String

        'Find the code corresponding to TheWidth
        TheWidth = ConvertWidth_Code(TheWidth)

        'Replace the XX in the part number with the width code
        Dim iPost As Short
        ' Only the first "xx" is replaced, matched case-insensitively; with no "xx" the part
        ' number comes back unchanged.
        iPost = InStr(LCase(PartNumberToChange), "xx") 'Find the ???? bit
        If iPost > 0 Then
            Dim strPart As String
            strPart = PartNumberToChange
            ' The Mid statement replaces as many characters as the code has. So "ABxx5" with width
            ' "120" becomes "AB125", while an unknown width's "?" replaces one character and gives
            ' "AB?x5".
            Mid(strPart, iPost, 2) = TheWidth
            FindPartNumber_Full = strPart
        Else
            FindPartNumber_Full = PartNumberToChange
        End If

    End Function

    Public Function ConvertWidth_Code(ByVal w As String) As String

        Select Case w
            Case "40"
                ConvertWidth_Code = "04"

            Case "60"
                ConvertWidth_Code = "06"

            Case "80"
                ConvertWidth_Code = "08"

            Case "90"
                ConvertWidth_Code = "09"

            Case "100"
                ConvertWidth_Code = "10"

            Case "120"
                ConvertWidth_Code = "12"

            Case "140"
                ConvertWidth_Code = "14"

            Case "150"
                ConvertWidth_Code = "15"

            Case Else
                ConvertWidth_Code = "?"

        End Select

    End Function

    Public Sub Delete_PanelType(ByVal PanelType As String, ByVal strTheProjectPath As String, ByVal strThe3DSym_Dir As String, ByVal strTheSIFFiles_Dir As String)
        Dim I As Integer
        ' Strips the last extension, so "a.b.PTY" becomes "a.b"; a name with no dot is used as it
        ' is.
        I = InStrRev(PanelType, ".")
        If I > 0 Then
            PanelType = Left(PanelType, I - 1)
        End If
        ' Errors are ignored so that a missing file does not stop the remaining deletions.
        On Error Resume Next
        'panel files
        Kill(strTheProjectPath & "\" & PanelType & ".PTY")
        Kill(strTheSIFFiles_Dir & "\" & PanelType & ".Jpeg")
        Kill(strThe3DSym_Dir & "\" & PanelType & ".MSB")
        'panel material list
        Kill(strTheSIFFiles_Dir & "\" & "??" & PanelType & ".SIF")
        ' In Kill, each "?" matches one character, so SIF and typ files named with any two
        ' characters before the panel type are removed.
        Kill(strTheSIFFiles_Dir & "\" & "??" & PanelType & ".typ")
    End Sub
    Public Function DeletPanelTypeSelected(ByVal lstBox As System.Windows.Forms.ListBox) As Boolean
        Dim I As Integer
        Dim strSelectList() As String

        Const strMsg As String = "Are you sure you want to delete the panel type(s)?"
        Const strTitle As String = "  Confirm Delete"
        If MsgBox(strMsg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, strTitle) = MsgBoxResult.Yes Then
            With lstBox
                ' Selected names are copied first, indexed like the list, because removing items
                ' during the scan would shift the indices. Unselected slots stay Nothing, which VB
                ' compares equal to "", so the second loop skips them.
                ReDim strSelectList(.Items.Count - 1)
                For I = 0 To .Items.Count - 1
                    If .GetSelected(I) Then
                        strSelectList(I) = .Items(I)
                    End If
                Next
                For I = 0 To .Items.Count - 1
                    If strSelectList(I) <> "" Then
                        Delete_PanelType(strSelectList(I), strTheProjectPath, strThe3DSym_Dir, strTheSIFFiles_Dir)
                        .Items.Remove(strSelectList(I))
                    End If
                Next
            End With
            ' Returns True only when the user confirms; No returns the default False and deletes
            ' nothing.
            DeletPanelTypeSelected = True
        End If
    End Function
    Private Sub DeleteFile(ByVal DelFile As String)
        If Dir(DelFile) <> "" Then
            Kill(DelFile)
        End If
        DelFile = Nothing
    End Sub
    Public Function HightlightPanelTypeList(ByVal lstType As System.Windows.Forms.ListBox, ByVal fileExt As String, ByVal pnlName As String) As Boolean
        Dim I As Integer
        Dim fName As String
        If pnlName <> "" Then
            With lstType
                ' The selection is cleared first, so with no exact match nothing stays selected
                ' and False is returned. An empty pnlName leaves the list untouched.
                lstType.ClearSelected()
                fName = pnlName & fileExt
                For I = 0 To .Items.Count - 1
                    If CStr(.Items(I)) = fName Then
                        .SetSelected(I, True)
                        HightlightPanelTypeList = True
                        Exit Function
                    End If
                Next
            End With
        End If
    End Function
    Public Function FabricColorLegend() As String
        Dim I As Integer
        FabricColorLegend = ""
        For I = 1 To 10 ' up to 10 lines
            ' Only the first pass sees an empty string, because every added piece contains
            ' "=Color".
            If FabricColorLegend = "" Then
                FabricColorLegend = ColorText(I) & "=Color" & I
            Else
                ' Entries 2 to 5 and 7 to 10 are joined by four spaces and entry 6 by a comma,
                ' e.g. "a=Color1    b=Color2 ... e=Color5,f=Color6    g=Color7".
                If I <= 5 Then
                    FabricColorLegend = FabricColorLegend & "    " & ColorText(I) & "=Color" & I
                ElseIf I = 6 Then
                    FabricColorLegend = FabricColorLegend & "," & ColorText(I) & "=Color" & I
                Else
                    FabricColorLegend = FabricColorLegend & "    " & ColorText(I) & "=Color" & I
                End If
            End If
        Next
    End Function
    Private F_saveAs As Boolean
    ''' <summary>
    ''' Setting SaveAs to True clears ReplaceExitingFile and the reverse, so the setters never leave
    ''' both True. Setting either one to False leaves the other as it was.
    ''' </summary>
    Public Property SaveAs() As Boolean
        Get
            SaveAs = F_saveAs
        End Get
        Set(ByVal Value As Boolean)
            F_saveAs = Value
            If Value = True Then
                F_replace = False
            End If
        End Set
    End Property
    Private F_replace As Boolean
    Public Property ReplaceExitingFile() As Boolean
        Get
            ReplaceExitingFile = F_replace
        End Get
        Set(ByVal Value As Boolean)
            F_replace = Value
            If Value = True Then
                F_saveAs = False
            End If
        End Set
    End Property
End Module
