' Shared helpers for the panel screens. The print preview joins each tile's color labels into
' semicolon-separated lists and passes them to the preview library; any failure there ends the
' program. Other routines format option text for tooltips, reset a tile's option arrays to a
' placeholder entry, and scan tiles 0 to 14 for special settings. The rest wrap the folder and
' file pickers. Everything works on module-level arrays such as cTile and cPanel rather than on
' values passed in.
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.drawing
Imports System.Windows.Forms

Module mPanelBuilder
    Public RunCatalog As Boolean
    ''' <summary>
    ''' Handed unchanged to LoadPrintPreview as the option list for the preview.
    ''' </summary>
    Public PanelOptionPreview() As PanelBuilderLib.cPanelTypePreview.PanelOptionPreviewType

    ''' <summary>
    ''' A null class name makes FindWindowA match on the window title alone.
    ''' </summary>
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
    Public Declare Function ShowWindow Lib "user32" (ByVal hwnd As IntPtr, ByVal nCmdShow As Integer) As Integer

    Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)

        Dim ColorLabel, TopColorLabel As String
        Dim h As Integer
        Dim cParam As PanelBuilderLib.cPanelTypePreview
        Dim bPic As Bitmap = My.Resources.Surface

        Try
            cParam = cPrint
            ColorLabel = ""
            TopColorLabel = ""
            ' Labels for tiles 1 to pnlIndex are joined in order, so pnlIndex = 3 gives "a;b;c";
            ' zero or a negative index leaves both lists empty.
            For h = 1 To pnlIndex
                If ColorLabel = "" Then
                    ColorLabel = TileColorTextLabel(h)
                    TopColorLabel = TileColorTextLabelTop(h)
                Else
                    ColorLabel = ColorLabel + ";" + TileColorTextLabel(h)
                    TopColorLabel = TopColorLabel + ";" + TileColorTextLabelTop(h)
                End If
            Next h

            ' A False result from the preview library is treated as fatal and ends the program.
            If Not cParam.LoadPrintPreview(PanelTypeBitmap, TopColorLabel, ColorLabel, PreviewPanelType, _
                strFabricLegend, 775, bPic, Text_Notes, 9, pnlIndex, PreviewPanelTypeDescription, _
                PanelOptionPreview, 525, False) Then
                mMain.EndTheProgram()
            End If

            cParam = Nothing

        Catch ex As Exception
            ' Any exception while building the preview shows its full text and then ends the
            ' program.
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Print Preview - Error")
            mMain.EndTheProgram()
        End Try
    End Sub

    Public Sub WindownFocus(ByVal WindowTitle As String)
        ' Retrieve the handle of the window that contains the specified
        ' text.
        Dim hWnd As IntPtr
        hWnd = FindWindow(vbNullString, WindowTitle)
        ' A command of 1 (SW_SHOWNORMAL) restores a minimized window and shows it.
        If (hWnd <> IntPtr.Zero) Then
            ' Restore the window.
            ShowWindow(hWnd, 1)
        End If
    End Sub
    ''' <summary>
    ''' Pads the option name to 15 characters, then adds a tab, the description and a carriage
    ''' return. For example, "AB" gets 13 spaces. Because of Math.Abs, a name longer than 15 still
    ''' gets padding: 18 characters gives 3 spaces. A counter of zero or less returns an empty
    ''' string.
    ''' </summary>
    Public Function OptionsOnToolTip(ByVal ONCounter As Integer, ByVal sON As String, _
                    ByVal sOD As String) As String
        On Error Resume Next
        If ONCounter > 0 Then
            Dim s_Len_Max As Integer = 15
            Dim s As String
            Dim s_Len As Integer = sON.Length
            s_Len = Math.Abs(s_Len_Max - s_Len)

            s = sON + Space(s_Len) + vbTab + sOD + vbCr

            Return s
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Returns the longest option-name length across tables 1 to GTable_Counter and levels 1 to
    ''' FrameON_Level(i). The result starts at 0, so a panel with no tables or frame options returns
    ''' 0.
    ''' </summary>
    Public Function StringSpace(ByVal index As Integer) As Integer

        Dim i, j, SonLen_Max, Len_ As Integer

        SonLen_Max = 25

        If cPanel(index).GTable_Counter > 0 Then
            If cPanel(index).FrameON_Counter > 0 Then
                For i = 1 To cPanel(index).GTable_Counter
                    For j = 1 To cPanel(index).FrameON_Level(i)
                        Len_ = cPanel(index).sifData.ONs(i, j).Length
                        If Len_ > StringSpace Then
                            StringSpace = Len_
                        End If
                    Next j
                Next i
            End If
        End If
        Return StringSpace
    End Function

    ''' <summary>
    ''' Shrinks the tile's option data to one entry stored at (1,1); index 0 stays unused, as in the
    ''' rest of the 1-based arrays.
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
            .sifData.OGs(1, 1) = ""

            ' A whiteboard with the NN option needs no options, so it counts as complete with
            ' blank entries. Every other tile gets a "??" placeholder and is marked incomplete.
            If .Type = TormeNex.TileTypes.Whiteboard And .WhiteBoardOption = TormeNex.WhiteBoardOptions.NN Then
                .sifData.ONs(1, 1) = ""
                .sifData.ODs(1, 1) = ""
                .Complete = True
            Else
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
            End If

            .sifData.OLs(1, 1) = ""

        End With
    End Sub
    ''' <summary>
    ''' Forces the sixth character of a part number to a lowercase "x". For example, "ABCDE1FG"
    ''' becomes "ABCDExFG". A number that already has "x" there is returned as is, and an empty or
    ''' Nothing input returns "".
    ''' </summary>
    Public Function PartNumber_XXChange(ByVal PartNumberToChange As String) As String

        On Error Resume Next

        If PartNumberToChange > "" Then
            Dim s_t As String
            Dim s As String
            s_t = VB.Mid(PartNumberToChange, 6, 1)
            s = PartNumberToChange
            If VB.Trim(s_t) <> "x" Then
                Mid(PartNumberToChange, 6, 1) = "x"
                s = PartNumberToChange
            End If
            Return s
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' An empty string makes Substring(-1) throw ArgumentOutOfRangeException.
    ''' </summary>
    Public Function LastChar(ByVal s As String) As String

        LastChar = s.Substring(s.Length - 1)

    End Function
    ''' <summary>
    ''' Builds "name=ColorN" entries for colors 1 to 10, separated by four spaces, except that entry
    ''' 6 follows a comma.
    ''' </summary>
    Public Function FabricColorLegend() As String
        Dim s As String
        Dim i As Integer
        Dim temp_i As Integer


        s = ""
        For i = 1 To 10
            If s = "" Then
                s = ColorText(i) & "=Color" & CStr(i)
            Else
                temp_i = 5
                If i <= temp_i Then
                    s = s & "    " & ColorText(i) & "=Color" & CStr(i)
                ElseIf i = (temp_i + 1) Then
                    s = s & "," & ColorText(i) & "=Color" & CStr(i)
                Else
                    s = s & "    " & ColorText(i) & "=Color" & CStr(i)
                End If
            End If
        Next i

        FabricColorLegend = s

    End Function
    ''' <summary>
    ''' Reads and then clears the current Err object, so it is only meaningful when called from an
    ''' On Error handler.
    ''' </summary>
    Public Sub ErrMsg(ByVal Text As String)
        MsgBox("An Error Occurred when  " & Text & vbCr & vbCr & "Error Description = " _
            & Err.Description & vbCr & "Error Number = " & CStr(Err.Number), _
            MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, Err.Source & " - Error ")
        Err.Clear()

    End Sub

    ''' <summary>
    ''' Returns True if any placed tile among indexes 0 to 14 is special; otherwise it falls through
    ''' to the default False.
    ''' </summary>
    Public Function MakeSpecial() As Boolean
        Dim i As Integer
        For i = 0 To 14
            If cTile(i).Placed And cTile(i).Specials.special Then
                Return cTile(i).Specials.special
            End If
        Next i
    End Function
    ''' <summary>
    ''' Returns the width of the lowest-indexed placed special tile, or Nothing if there is none.
    ''' </summary>
    Public Function SpecialWidth() As String
        Dim i As Integer
        For i = 0 To 14
            If cTile(i).Placed And cTile(i).Specials.special Then
                Return cTile(i).Specials.sWidth
            End If
        Next i
        Return Nothing
    End Function

    Public Function BrowseForProjectFolder(ByVal Desc As String, _
                                           ByVal SelectPath As String) As String
        Dim f As FolderBrowserDialog
        Dim DlgResult As DialogResult

        f = New FolderBrowserDialog
        With f
            .Description = Desc
            .SelectedPath = SelectPath
            .ShowNewFolderButton = False
        End With
        ' Cancelling the dialog returns an empty string.
        DlgResult = f.ShowDialog
        If DlgResult = DialogResult.OK Then
            Return f.SelectedPath
        End If

        f = Nothing

        Return ""

    End Function

    Public Function FileOpenDialog(ByVal defExt As String, ByVal Title As String, _
        ByVal Filter As String, ByVal initialDir As String, ByVal MultiSel As Boolean) As String

        Dim f As OpenFileDialog
        f = New OpenFileDialog()

        With f
            .DefaultExt = defExt
            .Title = Title
            .FileName = ""
            .Filter = Filter
            .InitialDirectory = initialDir
            .Multiselect = MultiSel

            If .ShowDialog() = DialogResult.OK Then
                ' With multiselect, every chosen path is stored in MultiFileImport and only the
                ' first one is returned.
                If MultiSel Then
                    MultiFileImport = .FileNames
                    Return .FileNames(0)
                Else
                    Return .FileName
                End If

            End If

        End With

        Return ""

    End Function
End Module
