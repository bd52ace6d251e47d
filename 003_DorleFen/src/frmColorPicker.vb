' A dialog for editing a palette of ten numbered color slots, each shown as a text box whose
' BackColor is the slot color and whose Text is its label. Clicking or focusing a box makes it the
' current slot in ColorIndex. Double-clicking widens the form into a customize panel: moving the
' mouse over the picture strips turns the pointer position into an ACAD_Color index and color, a
' click copies that choice into lblColor and lblColorText, and Add writes it to
' cColor.ColorPal_Color for the current slot. Palettes are saved to and loaded from INI-style
' files holding a signature, ten colors, ten labels and ten codes, and ColorOk tells the caller
' whether OK closed the dialog.
Option Strict Off
Option Explicit On
Public Class frmColorPicker
    ''' <summary>
    ''' One-based slot number of the selected box, read from that box's Tag; it stays 0 until Load
    ''' sets it to 1, which txtColor_TextChanged relies on.
    ''' </summary>
    Private ColorIndex As Short
    ''' <summary>
    ''' Arrays declared with upper bound 10 have eleven elements (0 to 10), so slots 1 to 10 line up
    ''' with box numbers and element 0 is not filled.
    ''' </summary>
    Private PreviousColor(10) As Color
    Private PreviousText(10) As String
    ''' <summary>
    ''' When False, SetColorDefault offers to clear the slot codes as well.
    ''' </summary>
    Private StartingDefault As Boolean
    ''' <summary>
    ''' ColorText and ColorColor hold the color under the mouse in the picker strips; the strip
    ''' Click handlers copy them into lblColorText and lblColor.
    ''' </summary>
    Private ColorText As String
    Private ColorColor As Color
    ''' <summary>
    ''' Set True only by the OK button and False by Cancel, so the caller can read it after the
    ''' dialog closes.
    ''' </summary>
    Public ColorOk As Boolean
    ''' <summary>
    ''' Color of the double-clicked slot, which CustomColorForm looks up in ACAD_Color to preselect
    ''' the matching index.
    ''' </summary>
    Public PreColor As Color

    ''' <summary>
    ''' Fills entries 1 to 10 of txtColor with the ten boxes so the loops and the Tag-based
    ''' ColorIndex can reach a box by number; Load and the click handlers read these entries.
    ''' </summary>
    Public Sub SetControlArray()
        txtColor(1) = txtColor_1
        txtColor(2) = txtColor_2
        txtColor(3) = txtColor_3
        txtColor(4) = txtColor_4
        txtColor(5) = txtColor_5
        txtColor(6) = txtColor_6
        txtColor(7) = txtColor_7
        txtColor(8) = txtColor_8
        txtColor(9) = txtColor_9
        txtColor(10) = txtColor_10
    End Sub

    Private Sub frmColorPicker_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        Me.AcceptButton = btnOk
        Me.CancelButton = btnCancel
        ' Slot 1 is current until the user picks another box.
        ColorIndex = 1
        cColor.SetACADColors()
        Dim i As Short
        ' Keeps each box's label and color as they were when the dialog opened.
        For i = 1 To 10
            PreviousText(i) = txtColor(i).Text
            PreviousColor(i) = txtColor(i).BackColor
        Next i
        ' Under Option Strict Off the 0 becomes False, so the form opens at its narrow width with
        ' the customize panel hidden.
        CustomColorForm(0)
    End Sub

    Private Sub frmColorPicker_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
        Me.TopMost = False
    End Sub

    Private Sub btnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOk.Click
        ColorOk = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        ColorOk = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets all ten boxes to the colors in cColor.Color_1 to Color_10 and labels FB1 to FB10, and
    ''' finally shows slot 1's default color in the preview.
    ''' </summary>
    Private Sub SetColorDefault()
        txtColor_1.BackColor = cColor.Color_1
        txtColor_2.BackColor = cColor.Color_2
        txtColor_3.BackColor = cColor.Color_3
        txtColor_4.BackColor = cColor.Color_4
        txtColor_5.BackColor = cColor.Color_5
        txtColor_6.BackColor = cColor.Color_6
        txtColor_7.BackColor = cColor.Color_7
        txtColor_8.BackColor = cColor.Color_8
        txtColor_9.BackColor = cColor.Color_9
        txtColor_10.BackColor = cColor.Color_10
        txtColor(1).Text = "FB1"
        txtColor(2).Text = "FB2"
        txtColor(3).Text = "FB3"
        txtColor(4).Text = "FB4"
        txtColor(5).Text = "FB5"
        txtColor(6).Text = "FB6"
        txtColor(7).Text = "FB7"
        txtColor(8).Text = "FB8"
        txtColor(9).Text = "FB9"
        txtColor(10).Text = "FB10"
        'If not starting default, check for codes and offer to clear them
        If Not StartingDefault Then
            ' The prompt appears only if at least one of the ten codes is non-empty; answering No
            ' leaves every code as it was.
            If cColor.ColorPal_Code(1) <> "" Or cColor.ColorPal_Code(2) <> "" _
            Or cColor.ColorPal_Code(3) <> "" Or cColor.ColorPal_Code(4) <> "" _
            Or cColor.ColorPal_Code(5) <> "" Or cColor.ColorPal_Code(6) <> "" _
            Or cColor.ColorPal_Code(7) <> "" Or cColor.ColorPal_Code(8) <> "" _
            Or cColor.ColorPal_Code(9) <> "" Or cColor.ColorPal_Code(10) <> "" Then
                Dim iAns As Integer
                iAns = MsgBox("Clear current color codes too ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "  Confirm Color Code Clear")
                If iAns = vbYes Then
                    Dim i As Integer
                    For i = 1 To 10
                        cColor.ColorPal_Code(i) = ""
                    Next
                End If
            End If
        End If
        lblCurrentColor.BackColor = cColor.Color_1
    End Sub

    Private Sub btnReset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReset.Click
        Dim iAns As Integer
        ' DefaultButton2 makes No the button chosen by Enter, so nothing is reset without an
        ' explicit Yes.
        iAns = MsgBox("Clear current colors and labels and reset to the defaults?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "  Confirm Color Reset")
        If iAns = vbNo Then Exit Sub
        SetColorDefault()
    End Sub

    ''' <summary>
    ''' INI_Read takes section, key, file path and fallback value, in that order.
    ''' </summary>
    Private Sub LoadColorPalette(ByVal LoadPath As String)
        Dim i As Integer
        Dim strPath As String
        strPath = INI_Read("Program", "Name", LoadPath, "")
        ' The Program/Name key must equal strPathINI, the same value SaveColorPalette writes,
        ' otherwise nothing on the form is changed.
        If strPath <> strPathINI Then
            MsgBox("This file is not a valid color palette file.", MsgBoxStyle.Exclamation, "  Invalid Color Palette File")
            Exit Sub
        End If
        For i = 1 To 10
            ' Colors are stored as OLE integers in 0x00BBGGRR layout, so a stored 255 comes back
            ' as pure red (R=255, G=0, B=0).
            txtColor(i).BackColor = System.Drawing.ColorTranslator.FromOle(CInt(INI_Read("Palette Colors", "Color_" & i, LoadPath, "")))
            txtColor(i).Text = INI_Read("Palette Labels", "Label_" & i, LoadPath, "")
            cColor.ColorPal_Code(i) = INI_Read("Palette Codes", "Code_" & i, LoadPath, "")
        Next
    End Sub

    Private Sub btnLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnLoad.Click
        Dim OpenDialog As New OpenFileDialog
        Dim FileStream As System.IO.Stream
        With OpenDialog
            .Title = "Open color"
            .Filter = "Panel Builder Color Palette File (*.pbp)|*.pbp|All Files  (*.*)|*.*"
            .InitialDirectory = CurDir()
            .DefaultExt = ".pbp"
            ' The stream from OpenFile is not read; the file is parsed by name through INI_Read
            ' while the stream stays open and is closed afterwards.
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                FileStream = .OpenFile
                If Not FileStream Is Nothing Then
                    LoadColorPalette(.FileName)
                    FileStream.Close()
                End If
            End If
        End With
    End Sub

    Private Sub btnSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSave.Click
        Dim SaveDialog As New SaveFileDialog
        With SaveDialog
            .Title = "Save color "
            .Filter = "Panel Builder Color Palette File (*.pbp)|*.pbp|All Files  (*.*)|*.*"
            .InitialDirectory = CurDir()
            .DefaultExt = ".pbp"
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                SaveColorPalette(.FileName)
            End If
        End With
    End Sub

    ''' <summary>
    ''' INI_Write takes section, key, value and file path, so its value and path arguments are in
    ''' the opposite order from INI_Read.
    ''' </summary>
    Private Sub SaveColorPalette(ByVal SavePath As String)
        Dim i As Integer
        Dim strColor As String
        ' Writes the signature that LoadColorPalette checks before it accepts a file.
        INI_Write("Program", "Name", strPathINI, SavePath)
        For i = 1 To 10
            ' ToOle returns an Integer that Option Strict Off turns into a string, such as "255"
            ' for pure red, the form LoadColorPalette parses back with CInt.
            strColor = System.Drawing.ColorTranslator.ToOle(txtColor(i).BackColor)
            INI_Write("Palette Colors", "Color_" & i, strColor, SavePath)
            INI_Write("Palette Labels", "Label_" & i, txtColor(i).Text, SavePath)
            ' Both branches write the code, so every slot gets a Code_ key, empty or not.
            If cColor.ColorPal_Code(i) = "" Then
                INI_Write("Palette Codes", "Code_" & i, cColor.ColorPal_Code(i), SavePath)
            Else
                INI_Write("Palette Codes", "Code_" & i, cColor.ColorPal_Code(i), SavePath)
            End If
        Next
    End Sub

    ''' <summary>
    ''' True widens the form to 682 pixels to show the customize panel and fills it for the current
    ''' slot; False narrows it back to 328.
    ''' </summary>
    Private Sub CustomColorForm(ByVal CustomColor As Boolean)
        Dim icnt As Short
        If CustomColor Then
            Me.Width = 682
            ' Looks for PreColor among indices 8 to 255 by full ARGB value and stops at the first
            ' match; if nothing matches, lblColorText and lblColor keep whatever they showed
            ' before.
            For icnt = 8 To 255
                If PreColor.ToArgb = ACAD_Color(icnt).ToArgb Then
                    lblColorText.Text = icnt
                    lblColor.BackColor = ACAD_Color(icnt)
                    Exit For
                End If
            Next icnt
            Me.Text = "Customize Color"
            txtColorCode.Text = cColor.ColorPal_Code(ColorIndex)
        Else
            Me.Width = 328
        End If
        ' Add is usable only while an index is shown, the same rule lblColorText_TextChanged
        ' applies.
        If lblColorText.Text <> "" Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each box's Tag must convert to its slot number 1 to 10 for CShort and the txtColor lookup to
    ''' work.
    ''' </summary>
    Private Sub txtColor_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtColor_9.DoubleClick, txtColor_8.DoubleClick, txtColor_7.DoubleClick, txtColor_6.DoubleClick, txtColor_5.DoubleClick, txtColor_4.DoubleClick, txtColor_3.DoubleClick, txtColor_2.DoubleClick, txtColor_10.DoubleClick, txtColor_1.DoubleClick
        Dim Cast As System.Windows.Forms.TextBox = CType(eventSender, System.Windows.Forms.TextBox)
        ColorIndex = CShort(Cast.Tag)
        PreColor = txtColor(ColorIndex).BackColor
        CustomColorForm(1)

    End Sub

    Private Sub txtColor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtColor_9.Click, txtColor_8.Click, txtColor_7.Click, txtColor_6.Click, txtColor_5.Click, txtColor_4.Click, txtColor_3.Click, txtColor_2.Click, txtColor_10.Click, txtColor_1.Click
        Dim Cast As System.Windows.Forms.TextBox = CType(eventSender, System.Windows.Forms.TextBox)
        ColorIndex = CShort(Cast.Tag)
        lblCurrentColor.BackColor = txtColor(ColorIndex).BackColor
    End Sub

    Private Sub txtColor_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtColor_9.GotFocus, txtColor_8.GotFocus, txtColor_7.GotFocus, txtColor_6.GotFocus, txtColor_5.GotFocus, txtColor_4.GotFocus, txtColor_3.GotFocus, txtColor_2.GotFocus, txtColor_10.GotFocus, txtColor_1.GotFocus
        Dim Cast As System.Windows.Forms.TextBox = CType(eventSender, System.Windows.Forms.TextBox)
        ColorIndex = CShort(Cast.Tag)
        lblCurrentColor.BackColor = txtColor(ColorIndex).BackColor
    End Sub
    ''' <summary>
    ''' Writes the previewed color to the palette first and then repaints the box from the palette,
    ''' so both show the same value.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnAdd.Click
        If lblColorText.Text = "" Then
            Exit Sub
        Else
            cColor.ColorPal_Color(ColorIndex) = lblColor.BackColor
            txtColor(ColorIndex).BackColor = cColor.ColorPal_Color(ColorIndex)
            ' Focusing the box can raise its GotFocus handler, which sets ColorIndex from the same
            ' box's Tag and leaves the slot unchanged.
            txtColor(ColorIndex).Focus()
            lblCurrentColor.BackColor = lblColor.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Maps a horizontal pixel position to a grid column of 13 pixels each. For example X=40 is
    ''' below 52, so the column is 4, and anything below 13, negatives included, is column 1.
    ''' </summary>
    Private Function FindCol(ByVal X As Integer) As Integer
        Select Case X
            Case Is < 13
                FindCol = 1
            Case Is < 26
                FindCol = 2
            Case Is < 39
                FindCol = 3
            Case Is < 52
                FindCol = 4
            Case Is < 65
                FindCol = 5
            Case Is < 78
                FindCol = 6
            Case Is < 91
                FindCol = 7
            Case Is < 104
                FindCol = 8
            Case Is < 117
                FindCol = 9
            Case Is < 130
                FindCol = 10
            Case Is < 143
                FindCol = 11
            Case Is < 156
                FindCol = 12
            Case Is < 169
                FindCol = 13
            ' From here the tests include their upper bound, so 169 to 182 is column 14 and each
            ' later column covers 13 values; past 312 no case matches and the function returns 0.
            Case Is <= 182
                FindCol = 14
            Case Is <= 195
                FindCol = 15
            Case Is <= 208
                FindCol = 16
            Case Is <= 221
                FindCol = 17
            Case Is <= 234
                FindCol = 18
            Case Is <= 247
                FindCol = 19
            Case Is <= 260
                FindCol = 20
            Case Is <= 273
                FindCol = 21
            Case Is <= 286
                FindCol = 22
            Case Is <= 299
                FindCol = 23
            Case Is <= 312
                FindCol = 24
        End Select
    End Function

    ''' <summary>
    ''' Copies the hovered choice into the preview; the resulting lblColorText change turns Add on
    ''' or off.
    ''' </summary>
    Private Sub picFullTop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picFullTop.Click
        lblColor.BackColor = ColorColor
        lblColorText.Text = ColorText
    End Sub
    Private Sub picFullBottom_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picFullBottom.Click
        lblColor.BackColor = ColorColor
        lblColorText.Text = ColorText
    End Sub
    ''' <summary>
    ''' The bottom strip holds the odd rows 1, 3, 5, 7, 9 from top to bottom in bands about ten
    ''' pixels tall; the index is column times ten plus row.
    ''' </summary>
    Private Sub picFullBottom_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles picFullBottom.MouseMove
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y
        Dim Col As Integer = 0
        Dim Row As Integer = 0
        If Y >= 0 And Y <= 9 Then
            Col = FindCol(CInt(X))
            Row = 1
        ElseIf Y > 9 And Y <= 18 Then
            Col = FindCol(CInt(X))
            Row = 3
        ElseIf Y > 18 And Y <= 28 Then
            Col = FindCol(CInt(X))
            Row = 5
        ElseIf Y > 28 And Y <= 38 Then
            Col = FindCol(CInt(X))
            Row = 7
        ElseIf Y > 38 And Y <= 48 Then
            Col = FindCol(CInt(X))
            Row = 9
        End If
        ' For example X=40, Y=20 gives column 4 and row 5, so index 45 and the text "45". A Y
        ' outside 0 to 48 leaves column and row at 0 and gives index 0.
        ColorText = Col * 10 + Row
        ColorColor = ACAD_Color(Col * 10 + Row)
    End Sub

    ''' <summary>
    ''' The top strip holds the even rows 8, 6, 4, 2, 0 from top to bottom, so Y=5 over column 4
    ''' gives index 48.
    ''' </summary>
    Private Sub picFullTop_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles picFullTop.MouseMove
        Dim X As Single = eventArgs.X
        Dim Y As Single = eventArgs.Y
        Dim Col As Integer = 0
        Dim Row As Integer = 0
        If Y >= 0 And Y <= 9 Then
            Col = FindCol(CInt(X))
            Row = 8
        ElseIf Y > 9 And Y <= 18 Then
            Col = FindCol(CInt(X))
            Row = 6
        ElseIf Y > 18 And Y <= 28 Then
            Col = FindCol(CInt(X))
            Row = 4
        ElseIf Y > 28 And Y <= 38 Then
            Col = FindCol(CInt(X))
            Row = 2
        ElseIf Y > 38 And Y <= 48 Then
            Col = FindCol(CInt(X))
            Row = 0
        End If
        ColorText = Col * 10 + Row
        ColorColor = ACAD_Color(Col * 10 + Row)
    End Sub

    Private Sub picStandardColors_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picStandardColors.Click
        lblColor.BackColor = ColorColor
        lblColorText.Text = ColorText
    End Sub
    ''' <summary>
    ''' Nine 18-pixel swatches; the first seven set a color name as the text, the last two the
    ''' indices 8 and 9.
    ''' </summary>
    Private Sub picStandardColors_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles picStandardColors.MouseMove
        Dim X As Single = eventArgs.X
        Select Case CInt(X)
            Case Is <= 18
                ColorText = "red"
                ColorColor = ACAD_Color_Red
            Case Is <= 36
                ColorText = "yellow"
                ColorColor = ACAD_Color_Yellow
            Case Is <= 54
                ColorText = "green"
                ColorColor = ACAD_Color_Green
            Case Is <= 72
                ColorText = "cyan"
                ColorColor = ACAD_Color_Cyan
            Case Is <= 90
                ColorText = "blue"
                ColorColor = ACAD_Color_Blue
            Case Is <= 108
                ColorText = "magenta"
                ColorColor = ACAD_Color_Magenta
            Case Is <= 126
                ColorText = "white"
                ColorColor = ACAD_Color_White
            Case Is <= 144
                ColorText = "8"
                ColorColor = ACAD_Color(8)
            Case Is > 144
                ColorText = "9"
                ColorColor = ACAD_Color(9)
        End Select
    End Sub
    Private Sub picGrayShades_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picGrayShades.Click
        lblColor.BackColor = ColorColor
        lblColorText.Text = ColorText
    End Sub

    ''' <summary>
    ''' Six 18-pixel swatches for indices 250 to 255; beyond X=108 no case matches and the previous
    ''' hover values are kept.
    ''' </summary>
    Private Sub picGrayShades_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles picGrayShades.MouseMove
        Dim X As Single = eventArgs.X
        Select Case CInt(X)
            Case Is <= 18
                ColorText = "250"
                ColorColor = ACAD_Color(250)
            Case Is <= 36
                ColorText = "251"
                ColorColor = ACAD_Color(251)
            Case Is <= 54
                ColorText = "252"
                ColorColor = ACAD_Color(252)
            Case Is <= 72
                ColorText = "253"
                ColorColor = ACAD_Color(253)
            Case Is <= 90
                ColorText = "254"
                ColorColor = ACAD_Color(254)
            Case Is <= 108
                ColorText = "255"
                ColorColor = ACAD_Color(255)
        End Select
    End Sub

    Private Sub txtColorCode_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles txtColorCode.MouseMove
        ' Sets the tooltip text shown while the pointer is over the code box.
        ToolTip.SetToolTip(txtColorCode, "Color's Equivelant Color Code")
    End Sub
    Private Sub txtColor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtColor_9.TextChanged, txtColor_8.TextChanged, txtColor_7.TextChanged, txtColor_6.TextChanged, txtColor_5.TextChanged, txtColor_4.TextChanged, txtColor_3.TextChanged, txtColor_2.TextChanged, txtColor_10.TextChanged, txtColor_1.TextChanged
        ' Skips text set before Load, while ColorIndex is still 0, such as the labels assigned
        ' when the form is built.
        If ColorIndex <= 0 Then Exit Sub
        Dim Cast As System.Windows.Forms.TextBox = CType(eventSender, System.Windows.Forms.TextBox)
        ' Setting Text raises this handler again, but the text is then already upper case, so it
        ' runs only once more.
        If Cast.Text <> UCase(Cast.Text) Then
            Cast.Text = UCase(Cast.Text)
            ' Assigning Text puts the caret at the start; moving it to the end lets typing continue
            ' at the end.
            Cast.SelectionStart = Len(Cast.Text)
        End If
    End Sub
    ''' <summary>
    ''' Keeps Add enabled only while an index or color name is shown, however lblColorText was
    ''' changed.
    ''' </summary>
    Private Sub lblColorText_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblColorText.TextChanged
        If lblColorText.Text <> "" Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If
    End Sub
End Class
