' Dialog for editing a ten-slot color palette: each slot is a text box whose back color is the
' slot's color and whose text is its label, with parallel values kept in cClr.ColorPal_Code and
' cClr.ColorPal_Color. Clicking or focusing a slot makes it current through ColorIndex, and
' double-clicking it widens the form to a custom panel. In that panel, hovering over a swatch
' picture records a candidate color and number, clicking shows the candidate, and Add copies it
' into the current slot. Load snapshots every slot so Cancel can restore them, while OK only sets
' ColorOk. Palettes can also be reset to defaults, or saved and loaded as files through
' cPnl.INI_Write and cPnl.INI_Read.
Option Strict Off
Option Explicit On

Public Class frmColorPicker
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Help helper used by btnHelp_Click and released when the form closes.
    ''' </summary>
    Dim cHelpACADColor As New cHelp
    ''' <summary>
    ''' Current slot, 1 to 10, taken from the clicked text box's Tag; 0 switches off the
    ''' upper-casing in txtColor_TextChanged.
    ''' </summary>
    Dim ColorIndex As Short
    ''' <summary>
    ''' Snapshot arrays filled in Load and restored by Cancel; they are declared 0 to 10, but only
    ''' indexes 1 to 10 are used.
    ''' </summary>
    Dim PreviousColor(10) As System.Drawing.Color
    Dim PreviousText(10) As String
    Dim PreviousCode(10) As String
    Dim PreviousPalColor(10) As System.Drawing.Color
    Dim StartingDefault As Boolean
    ''' <summary>
    ''' Number or name and color of the swatch under the mouse, set on every MouseMove and copied to
    ''' the preview labels on click.
    ''' </summary>
    Dim ColorText As String
    Dim ColorColor As System.Drawing.Color

    '-----------------------------------------------------------
    Public ColorOk As Boolean       'True if OK button was pressed
    ''' <summary>
    ''' Back color of the double-clicked slot, which CustomColorForm looks up in ACAD_Color to
    ''' preselect its number.
    ''' </summary>
    Public PreColor As System.Drawing.Color
    '-----------------------------------------------------------

    Sub SetControlArray()
        ' Maps indexes 1 to 10 onto the ten designer text boxes so loops can address them as
        ' txtColor(n).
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

    '-----------------------------------------------------------
    'Loads Color Picker dialog.
    '-----------------------------------------------------------
    Private Sub frmColorPicker_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Col As Short


        ' Kept on top while open and reset in the Closed handler; with these two buttons assigned,
        ' Enter triggers OK and Esc triggers Cancel.
        Me.TopMost = True

        'Add Accept and Cancel buttons
        Me.AcceptButton = btnOk
        Me.CancelButton = btnCancel

        'Set form's icon
        Me.Icon = iconIcon
        ' Slot 1 starts as current, so the first CustomColorForm call reads code 1 and typed
        ' labels are upper-cased.
        ColorIndex = 1

        'Set ACAD Color Array
        cClr.SetACADColors()

        'Fill Previous Text & Previous Color
        For Col = 1 To 10
            ' Taken before any edit, so Cancel can put back exactly what the dialog opened with.
            PreviousText(Col) = txtColor(Col).Text
            PreviousColor(Col) = txtColor(Col).BackColor
            PreviousCode(Col) = cClr.ColorPal_Code(Col)
            PreviousPalColor(Col) = cClr.ColorPal_Color(Col)
        Next Col

        ' Opens in the narrow layout (width 328); the custom panel appears only after a slot is
        ' double-clicked.
        CustomColorForm(False)

    End Sub

    Private Sub frmColorPicker_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed

        Me.TopMost = False

        ' Drops the help helper reference once the dialog has closed.
        cHelpACADColor = Nothing

    End Sub

    Private Sub btnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOk.Click
        ' Callers read ColorOk after the form closes; OK keeps every edit as it stands.
        ColorOk = True
        Close()
    End Sub

    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancel.Click
        'Back to the values the dialog opened with
        ColorIndex = 0
        For Col As Short = 1 To 10
            txtColor(Col).Text = PreviousText(Col)
            txtColor(Col).BackColor = PreviousColor(Col)
            cClr.ColorPal_Code(Col) = PreviousCode(Col)
            cClr.ColorPal_Color(Col) = PreviousPalColor(Col)
        Next Col
        ColorOk = False
        Close()
    End Sub


    ''' <summary>
    ''' Restores default colors from cClr.Color_1 to Color_10 and labels FB1 to FB10, then
    ''' optionally clears the codes, and finally shows color 1 as current.
    ''' </summary>
    Private Sub SetColorDefault()
        Dim Result As Integer

        'Back to original text and color
        txtColor_1.BackColor = cClr.Color_1
        txtColor_2.BackColor = cClr.Color_2
        txtColor_3.BackColor = cClr.Color_3
        txtColor_4.BackColor = cClr.Color_4
        txtColor_5.BackColor = cClr.Color_5
        txtColor_6.BackColor = cClr.Color_6
        txtColor_7.BackColor = cClr.Color_7
        txtColor_8.BackColor = cClr.Color_8
        txtColor_9.BackColor = cClr.Color_9
        txtColor_10.BackColor = cClr.Color_10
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

        ' When StartingDefault is False, the user is asked about codes only if at least one of the
        ' ten slots has a non-empty code; answering No leaves all codes unchanged.
        If StartingDefault = False Then
            'Check code ones
            If cClr.ColorPal_Code(1) <> "" Or cClr.ColorPal_Code(2) <> "" Or cClr.ColorPal_Code(3) <> "" Or cClr.ColorPal_Code(4) <> "" Or cClr.ColorPal_Code(5) <> "" Or cClr.ColorPal_Code(6) <> "" Or cClr.ColorPal_Code(7) <> "" Or cClr.ColorPal_Code(8) <> "" Or cClr.ColorPal_Code(9) <> "" Or cClr.ColorPal_Code(10) <> "" Then
                Result = MsgBox("Clear current color codes too ?", vbQuestion + vbYesNo, "  Confirm Color Code Clear")
                If Result = vbYes Then
                    For X As Integer = 1 To 10
                        cClr.ColorPal_Code(X) = ""
                    Next
                End If
            End If
        End If

        'Sets Label Border to Color 1
        lblCurrentColor.BackColor = cClr.Color_1

    End Sub

    Private Sub btnReset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnReset.Click
        Dim reply As Integer
        ' vbDefaultButton2 makes No the default, so pressing Enter on the prompt keeps the current
        ' palette.
        reply = MsgBox("Clear current colors and labels and reset to the defaults?", vbQuestion + vbYesNo + vbDefaultButton2, "  Confirm Color Reset")
        If reply = vbNo Then
            Exit Sub
        End If
        SetColorDefault()
    End Sub

    ''' <summary>
    ''' Reads a palette written by SaveColorPalette: the color from "Palette Colors" Color_n as an
    ''' OLE color number, the label from "Palette Labels" Label_n and the code from "Palette Codes"
    ''' Code_n, for n from 1 to 10.
    ''' </summary>
    Private Sub LoadColorPalette(ByVal LoadPath As String)

        Dim AppName As String
        Dim TestIndex As Integer

        'Test if right file type
        AppName = cPnl.INI_Read("Program", "Name", LoadPath, "")

        ' The file passes only if its Program/Name entry equals INIFileName, which
        ' SaveColorPalette writes, so files saved by this dialog are accepted; otherwise nothing
        ' is changed.
        If AppName <> INIFileName Then
            MsgBox("This file is not a valid color palette file.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "  Invalid Color Palette File")
            Exit Sub
        End If

        'Read From File--------------------------------
        For TestIndex = 1 To 10
            txtColor(TestIndex).BackColor = System.Drawing.ColorTranslator.FromOle(CInt(cPnl.INI_Read("Palette Colors", "Color_" & TestIndex, LoadPath, "")))
            txtColor(TestIndex).Text = cPnl.INI_Read("Palette Labels", "Label_" & TestIndex, LoadPath, "")
            cClr.ColorPal_Code(TestIndex) = cPnl.INI_Read("Palette Codes", "Code_" & TestIndex, LoadPath, "")

        Next TestIndex

    End Sub
    Private Sub btnLoad_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnLoad.Click
        Dim FileStream As System.IO.Stream = Nothing
        Dim OpenDialogBox As New System.Windows.Forms.OpenFileDialog
        With OpenDialogBox
            .Title = "Open color"
            .Filter = "Panel Builder Color Palette File (*.pbp)|*.pbp|All Files  (*.*)|*.*"
            .InitialDirectory = CurDir()
            .DefaultExt = ".pbp"
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' The stream only confirms that the chosen file can be opened; the palette itself
                ' is read by path, and the stream is closed afterward.
                FileStream = .OpenFile()
                If Not (FileStream Is Nothing) Then
                    LoadColorPalette(.FileName)
                    FileStream.Close()
                End If
            End If
        End With
        OpenDialogBox = Nothing
    End Sub

    Private Sub btnSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSave.Click
        Dim SaveDialogBox As New System.Windows.Forms.SaveFileDialog
        With SaveDialogBox
            .Title = "Save color "
            .Filter = "Panel Builder Color Palette File (*.pbp)|*.pbp|All Files  (*.*)|*.*"
            .InitialDirectory = CurDir()
            .DefaultExt = ".pbp"
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                SaveColorPalette(.FileName)
            End If
        End With
        SaveDialogBox = Nothing
    End Sub
    ''' <summary>
    ''' Writes the Program/Name marker that LoadColorPalette checks, then each slot's back color as
    ''' an OLE color number, its label and its code, using the same section and key names.
    ''' </summary>
    Private Sub SaveColorPalette(ByVal SavePath As String)

        'Write to file
        cPnl.INI_Write("Program", "Name", INIFileName, SavePath)
        For X As Integer = 1 To 10

            cPnl.INI_Write("Palette Colors", "Color_" & X, CStr(System.Drawing.ColorTranslator.ToOle(txtColor(X).BackColor)), SavePath)
            cPnl.INI_Write("Palette Labels", "Label_" & X, txtColor(X).Text, SavePath)
            If cClr.ColorPal_Code(X) = "" Then
                cPnl.INI_Write("Palette Codes", "Code_" & X, cClr.ColorPal_Code(X), SavePath)
            Else
                cPnl.INI_Write("Palette Codes", "Code_" & X, cClr.ColorPal_Code(X), SavePath)
            End If

        Next X
    End Sub

    ''' <summary>
    ''' True widens the form to 682 to show the custom panel and preselects the current slot's
    ''' color; False narrows it to 328. Both paths then set btnAdd to match lblColorText.
    ''' </summary>
    Private Sub CustomColorForm(ByVal CustomColor As Boolean)
        Dim ColCheck As Short

        If CustomColor = True Then
            Me.Width = 682
            'Find color index and configure label box
            For ColCheck = 8 To 255
                If PreColor.ToString = ACAD_Color(ColCheck).ToString Then
                    lblColorText.Text = CStr(CInt(ColCheck))
                    lblColor.BackColor = ACAD_Color(ColCheck)
                    Exit For
                End If
            Next
            Me.Text = "Customize Color"
            ' Shows the code stored for the slot being customized.
            txtColorCode.Text = cClr.ColorPal_Code(ColorIndex)

        Else
            Me.Width = 328
        End If

        ' Add is possible only while a color number or name is shown.
        If lblColorText.Text <> "" Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If

    End Sub

    Private Sub txtColor_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtColor_1.DoubleClick, txtColor_2.DoubleClick, txtColor_3.DoubleClick, txtColor_4.DoubleClick, txtColor_5.DoubleClick, txtColor_6.DoubleClick, txtColor_7.DoubleClick, txtColor_8.DoubleClick, txtColor_9.DoubleClick, txtColor_10.DoubleClick
        ' Each slot's Tag holds its number, 1 to 10, which indexes both txtColor and the cClr
        ' palette arrays.
        ColorIndex = CInt(CType(eventSender, TextBox).Tag)
        PreColor = txtColor(ColorIndex).BackColor

        'Show Extra Form
        CustomColorForm(True)

    End Sub

    Private Sub txtColor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtColor_1.Click, txtColor_2.Click, txtColor_3.Click, txtColor_4.Click, txtColor_5.Click, txtColor_6.Click, txtColor_7.Click, txtColor_8.Click, txtColor_9.Click, txtColor_10.Click
        ' Single-clicking only selects the slot and previews its color; no value changes.
        ColorIndex = CInt(CType(eventSender, TextBox).Tag)

        'Sets Label to the selected color
        lblCurrentColor.BackColor = txtColor(ColorIndex).BackColor
    End Sub

    Private Sub txtColor_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtColor_1.GotFocus, txtColor_2.GotFocus, txtColor_3.GotFocus, txtColor_4.GotFocus, txtColor_5.GotFocus, txtColor_6.GotFocus, txtColor_7.GotFocus, txtColor_8.GotFocus, txtColor_9.GotFocus, txtColor_10.GotFocus
        ' Keyboard focus, including the Focus call in btnAdd_Click, selects the slot the same way
        ' a click does.
        ColorIndex = CInt(CType(eventSender, TextBox).Tag)
        'Sets Label to the selected color
        lblCurrentColor.BackColor = txtColor(ColorIndex).BackColor
    End Sub

    Private Sub btnAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnAdd.Click

        ' The chosen color goes into cClr.ColorPal_Color first, and the text box then reads it
        ' back from there, so the two stay equal.
        If lblColorText.Text <> "" Then
            'COLOR STUFF
            'Sets label's new color
            cClr.ColorPal_Color(ColorIndex) = lblColor.BackColor

            'Sets the text box's new color
            txtColor(ColorIndex).BackColor = cClr.ColorPal_Color(ColorIndex)

            'Moves focus to text box
            txtColor(ColorIndex).Focus()

            'Changes Status Label Color
            lblCurrentColor.BackColor = lblColor.BackColor
        End If
    End Sub

    ''' <summary>
    ''' Maps a mouse X in pixels to a swatch column from 1 to 24 in 13-pixel bands; for example X =
    ''' 30 gives 3, 169 to 182 gives 14, and X above 312 matches no case and returns 0.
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

    Private Sub btnHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnHelp.Click
        ' The help file is expected next to the executable, and the form handle is passed so the
        ' help can attach to this window.
        cHelpACADColor.CallingHandle = Me.Handle
        cHelpACADColor.HelpFile = System.Windows.Forms.Application.StartupPath & "\ACADColr.hlp"
        cHelpACADColor.OpenHelp()
    End Sub

    Private Sub picFullTop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picFullTop.Click
        ' Commits the swatch last recorded by MouseMove; setting lblColorText also enables Add
        ' through its TextChanged handler.
        lblColor.BackColor = ColorColor
        lblColorText.Text = ColorText
    End Sub

    Private Sub picFullBottom_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picFullBottom.Click
        lblColor.BackColor = ColorColor
        lblColorText.Text = ColorText
    End Sub

    ''' <summary>
    ''' The swatch index is Column * 10 + Row, with odd rows 1, 3, 5, 7, 9 going down in 9 to 10
    ''' pixel bands; for example X = 30, Y = 20 gives 3 * 10 + 5 = 35. Outside Y 0 to 48, both
    ''' values stay 0.
    ''' </summary>
    Private Sub picFullBottom_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles picFullBottom.MouseMove
        Dim Column As Integer
        Dim Row As Integer

        If eventArgs.Y >= 0 And eventArgs.Y <= 9 Then
            Column = FindCol(eventArgs.X)
            Row = 1
        ElseIf eventArgs.Y > 9 And eventArgs.Y <= 18 Then
            Column = FindCol(eventArgs.X)
            Row = 3
        ElseIf eventArgs.Y > 18 And eventArgs.Y <= 28 Then
            Column = FindCol(eventArgs.X)
            Row = 5
        ElseIf eventArgs.Y > 28 And eventArgs.Y <= 38 Then
            Column = FindCol(eventArgs.X)
            Row = 7
        ElseIf eventArgs.Y > 38 And eventArgs.Y <= 48 Then
            Column = FindCol(eventArgs.X)
            Row = 9
        End If

        ColorText = CStr((Column * 10) + Row)
        ColorColor = ACAD_Color((Column * 10) + Row)
    End Sub

    ''' <summary>
    ''' Same grid as the bottom picture, but with even rows 8, 6, 4, 2, 0 going down; for example X
    ''' = 30, Y = 20 gives 3 * 10 + 4 = 34, and column 24 gives at most 248.
    ''' </summary>
    Private Sub picFullTop_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles picFullTop.MouseMove
        Dim Column As Integer
        Dim Row As Integer

        If eventArgs.Y >= 0 And eventArgs.Y <= 9 Then
            Column = FindCol(eventArgs.X)
            Row = 8
        ElseIf eventArgs.Y > 9 And eventArgs.Y <= 18 Then
            Column = FindCol(eventArgs.X)
            Row = 6
        ElseIf eventArgs.Y > 18 And eventArgs.Y <= 28 Then
            Column = FindCol(eventArgs.X)
            Row = 4
        ElseIf eventArgs.Y > 28 And eventArgs.Y <= 38 Then
            Column = FindCol(eventArgs.X)
            Row = 2
        ElseIf eventArgs.Y > 38 And eventArgs.Y <= 48 Then
            Column = FindCol(eventArgs.X)
            Row = 0
        End If

        ColorText = CStr((Column * 10) + Row)
        ColorColor = ACAD_Color((Column * 10) + Row)
    End Sub

    Private Sub picStandardColors_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picStandardColors.Click
        lblColor.BackColor = ColorColor
        lblColorText.Text = ColorText

    End Sub

    ''' <summary>
    ''' Nine 18-pixel bands: the seven named colors, then indexes 8 and 9; every X above 144 gives
    ''' 9.
    ''' </summary>
    Private Sub picStandardColors_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles picStandardColors.MouseMove
        Dim X As Integer

        X = eventArgs.X
        If X <= 18 Then
            ColorText = "red"
            ColorColor = ACAD_Color_Red
        ElseIf X <= 36 Then
            ColorText = "yellow"
            ColorColor = ACAD_Color_Yellow
        ElseIf X <= 54 Then
            ColorText = "green"
            ColorColor = ACAD_Color_Green
        ElseIf X <= 72 Then
            ColorText = "cyan"
            ColorColor = ACAD_Color_Cyan
        ElseIf X <= 90 Then
            ColorText = "blue"
            ColorColor = ACAD_Color_Blue
        ElseIf X <= 108 Then
            ColorText = "magenta"
            ColorColor = ACAD_Color_Magenta
        ElseIf X <= 126 Then
            ColorText = "white"
            ColorColor = ACAD_Color_White
        ElseIf X <= 144 Then
            ColorText = "8"
            ColorColor = ACAD_Color(8)
        ElseIf X > 144 Then
            ColorText = "9"
            ColorColor = ACAD_Color(9)
        End If
    End Sub

    Private Sub picGrayShades_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles picGrayShades.Click
        lblColor.BackColor = ColorColor
        lblColorText.Text = ColorText

    End Sub

    ''' <summary>
    ''' Six 18-pixel bands map to indexes 250 to 255; for X above 108 the previous candidate is
    ''' kept.
    ''' </summary>
    Private Sub picGrayShades_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles picGrayShades.MouseMove
        Dim X As Integer

        X = eventArgs.X
        If X <= 18 Then
            ColorText = "250"
            ColorColor = ACAD_Color(250)
        ElseIf X <= 36 Then
            ColorText = "251"
            ColorColor = ACAD_Color(251)
        ElseIf X <= 54 Then
            ColorText = "252"
            ColorColor = ACAD_Color(252)
        ElseIf X <= 72 Then
            ColorText = "253"
            ColorColor = ACAD_Color(253)
        ElseIf X <= 90 Then
            ColorText = "254"
            ColorColor = ACAD_Color(254)
        ElseIf X <= 108 Then
            ColorText = "255"
            ColorColor = ACAD_Color(255)
        End If

    End Sub

    Private Sub txtColorCode_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles txtColorCode.MouseMove
        ' The tooltip text is reassigned on every mouse move over the code box.
        ToolTip.SetToolTip(txtColorCode, "Color's Equivelant Color Code")
    End Sub

    Private Sub txtColor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtColor_1.TextChanged, txtColor_2.TextChanged, txtColor_3.TextChanged, txtColor_4.TextChanged, txtColor_5.TextChanged, txtColor_6.TextChanged, txtColor_7.TextChanged, txtColor_8.TextChanged, txtColor_9.TextChanged, txtColor_10.TextChanged
        ' ColorIndex is 0 only while Cancel restores the labels, so the upper-casing is skipped
        ' then.
        If ColorIndex > 0 Then
            ' Only the box whose text changed is upper-cased, and only when it has lower-case
            ' letters. Replacing Text puts the caret at the start, so it is moved back to the end
            ' to let typing continue there.
            With CType(eventSender, TextBox)
                If .Text <> UCase(.Text) Then
                    .Text = UCase(.Text)
                    .SelectionStart = Len(.Text)
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the check at the end of CustomColorForm, so any change to the shown number,
    ''' including swatch clicks, updates Add.
    ''' </summary>
    Private Sub lblColorText_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblColorText.TextChanged
        If lblColorText.Text <> "" Then
            btnAdd.Enabled = True
        Else
            btnAdd.Enabled = False
        End If
    End Sub


End Class
