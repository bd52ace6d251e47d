' This form previews, prints, saves and exports the project's panel types, one page per type. When
' the form is shown, PaintAllPages paints each type into the on-screen panels. It also caches that
' type's option-grid values, row heights and column widths in shared arrays indexed by type, which
' printing later reads. Page navigation first saves the notes of the page being left to its .pty
' file, then paints the next page. Printing goes through SetupThePrinting, which builds a fresh
' cPrintPreview; the PrintPage handler then uses Next_Type and more to walk the types and any grid
' overflow across successive PrintPage calls. Five display choices are read from the INI file and
' written back to it, ChangePagelayout restacks the panels when they change, and Wait blocks most
' handlers while pages are being painted.
Imports System.Drawing.Printing

Public Class frmPreview

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Load replaces these True defaults with the values read from the INI file, so the defaults
    ''' only matter until Load runs.
    ''' </summary>
    Dim boolShowSurfaceColor As Boolean = True
    Dim booShowFabricColorLegend As Boolean = True
    Dim boolShowNote As Boolean
    Dim boolShowPageNum As Boolean
    Dim boolShowCharge As Boolean
    Dim bCopy As Boolean
    ''' <summary>
    ''' Declared WithEvents so that MyPrint_PrintPage receives this document's PrintPage events; the
    ''' same document object serves every print and every preview.
    ''' </summary>
    Dim WithEvents myPrintDocument As New PrintDocument
    Dim MyPrint As cPrintPreview
    Dim PrintOption As Pagelayout
    ''' <summary>
    ''' Index of the panel type that the next PrintPage call starts from. It goes back to 0 after
    ''' the last page or after an error, so the next print starts at the first type.
    ''' </summary>
    Dim Next_Type As Integer
    ''' <summary>
    ''' Three boxes, indexes 0 to 2, filled by SetControlArray; PaintPage and RestorTextNotes index
    ''' into them.
    ''' </summary>
    Dim TextNotes(2) As TextBox
    Dim ColorText_In() As Label
    Dim ColorText_Out() As Label
    ''' <summary>
    ''' Comes from the SetControlArray argument; PaintPage uses it as the visibility of every color
    ''' label that has text.
    ''' </summary>
    Dim boolShowColorLabel As Boolean = True
    ''' <summary>
    ''' True while PaintAllPages runs. PaintPage calls DoEvents, so clicks can be dispatched
    ''' mid-paint, and the handlers that check this flag ignore them.
    ''' </summary>
    Dim Wait As Boolean = False
    ''' <summary>
    ''' Designer heights captured in Load. ChangePagelayout grows the panels from these base values,
    ''' and FormClosed puts them back.
    ''' </summary>
    Dim OptionGridHeight As Integer
    Dim typeHeight As Integer
    ''' <summary>
    ''' True when the last PrintPage call left grid rows of the current type unprinted. The next
    ''' call then skips the header drawing and continues the grid.
    ''' </summary>
    Dim more As Boolean
    ''' <summary>
    ''' Zero-based index of the page on screen, used by NavigatePage. It starts at 0, which is the
    ''' page PaintAllPages leaves showing.
    ''' </summary>
    Dim currentPageIndex As Integer
    Enum Pagelayout
        Normal
        Center_Page
        Full_Page
        Two_Page
        Four_Page
    End Enum

#End Region

    ''' <summary>
    ''' Undoes the height changes ChangePagelayout made, leaving both panels at the heights Load
    ''' captured.
    ''' </summary>
    Private Sub frmPreview_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        pnlOptions.Height = OptionGridHeight
        pnlType.Height = typeHeight
    End Sub

    ''' <summary>
    ''' Painting runs here rather than in Load, so the form is already visible while every type is
    ''' painted; the wait cursor and the Wait flag cover the whole pass.
    ''' </summary>
    Private Sub frmPreview_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Cursor = Cursors.WaitCursor
        Wait = True
        Call PaintAllPages()
        Cursor = Cursors.Default
        Wait = False
    End Sub

    ''' <summary>
    ''' Loads type n's option items into grdOption. Items run from 0 to ItemCount inclusive, so
    ''' ItemCount 4 gives 5 rows with headers 0 to 4. Setting RowCount to 0 first clears the rows of
    ''' the previous type. Rows are sorted on column 0 after filling, so grid order can differ from
    ''' item order; PaintAllPages copies the rows in this sorted order.
    ''' </summary>
    Private Sub FillOptionGrid(ByVal n As Integer)
        ' With no option data the grid keeps whatever it last showed.
        If PanelOptionsView Is Nothing Then Exit Sub

        With grdOption
            Dim i As Integer
            Dim j As Integer
            .RowCount = 0
            .RowCount = PanelOptionsView(n).ItemCount + 1
            For i = 1 To 3
                ' Wrapping on columns 1 to 3 combined with AutoResizeRows makes each row as tall
                ' as its wrapped text; PaintAllPages stores those heights for printing.
                .Columns(i).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            Next
            For j = 0 To PanelOptionsView(n).ItemCount
                .Rows(j).HeaderCell.Value = j.ToString
                grdOption.Item(1, j).Value = PanelOptionsView(n).PN(j)
                grdOption.Item(2, j).Value = PanelOptionsView(n).OC(j)
                grdOption.Item(3, j).Value = PanelOptionsView(n).OD(j)
                grdOption.Item(4, j).Value = PanelOptionsView(n).UL(j)
                grdOption.Item(5, j).Value = PanelOptionsView(n).IndexLevel(j)
                grdOption.Item(0, j).Value = PanelOptionsView(n).Side(j)
            Next
            .Sort(.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            .AutoResizeRows()
        End With
    End Sub

    ''' <summary>
    ''' Sets the form size, captures the designer panel heights before any layout change, and
    ''' applies the stored display choices.
    ''' </summary>
    Private Sub frmPrintPreview_Load(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles MyBase.Load
        Icon = iconIcon
        Me.Height = FormPreviewHeight
        Me.Width = FormPreviewWidth

        PrintOption = Pagelayout.Normal
        OptionGridHeight = pnlOptions.Height
        typeHeight = pnlType.Height
        ' Toolbar items 7 to 11 are hidden when TypeIndex is 1 or less and shown otherwise.
        If TypeIndex <= 1 Then
            With tbrPrint
                .Items(7).Visible = False
                .Items(8).Visible = False
                .Items(9).Visible = False
                .Items(10).Visible = False
                .Items(11).Visible = False
            End With
        Else
            With tbrPrint
                .Items(11).Visible = True
                .Items(7).Visible = True
                .Items(8).Visible = True
                .Items(9).Visible = True
                .Items(10).Visible = True
            End With
        End If
        ' Each setting is read with "True" as its default and assigned to a Boolean, then mirrored
        ' on its menu check. Its Show routine applies it and writes it straight back to the INI
        ' file.
        boolShowSurfaceColor = cPnl.INI_Read("Print", "Surface Color", strPathINI, "True")
        mnuSurface.Checked = boolShowSurfaceColor
        ShowSurfaceColor()

        booShowFabricColorLegend = cPnl.INI_Read("Print", "Fabric Color", strPathINI, "True")
        mnuFab.Checked = booShowFabricColorLegend
        ShowFabricColor()

        boolShowPageNum = cPnl.INI_Read("Print", "Page Label", strPathINI, "True")
        mnuPageNumber.Checked = boolShowPageNum
        ShowPageNum()

        boolShowNote = cPnl.INI_Read("Print", "Note TextBox", strPathINI, "True")
        mnuNoteBox.Checked = boolShowNote
        showNoteTextBox()

        boolShowCharge = cPnl.INI_Read("Print", "Charge", strPathINI, "True")
        mnuCharge.Checked = boolShowCharge
        ShowCharges()

        System.Windows.Forms.Application.DoEvents()

        ' Runs only after all five flags are set, because it reads the surface, legend and note
        ' flags.
        Call ChangePagelayout()
        ' AutoCAD paste commands are disabled as a group when boolNoAutoCAD is set.
        If boolNoAutoCAD Then
            mnuPasteAllToACAD.Enabled = False
            mnuPasteToACAD.Enabled = False
            ACAD.Enabled = False
        Else
            mnuPasteAllToACAD.Enabled = True
            mnuPasteToACAD.Enabled = True
            ACAD.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Finds the labels CreateControls made by their generated names, lblColorText_Out0 and
    ''' lblColorText_In0 up to index ColorLabelIndex, and removes them from pnlType.
    ''' </summary>
    Private Sub RemoveControls()
        Dim i As Integer
        For i = 0 To ColorLabelIndex
            Dim objControl As Control
            For Each objControl In pnlType.Controls
                If objControl.Name = "lblColorText_Out" & i.ToString Then
                    pnlType.Controls.Remove(objControl)
                End If
            Next
        Next
        For i = 0 To ColorLabelIndex
            Dim objControl As Control
            For Each objControl In pnlType.Controls
                If objControl.Name = "lblColorText_In" & i.ToString Then
                    pnlType.Controls.Remove(objControl)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Builds ColorLabelIndex + 1 outside labels at x = 40 and as many inside labels at x = 370. In
    ''' each column the labels stack down from y = 102, each placed one pixel below the previous
    ''' one. With a label height of 13 the tops are 102, 116, 130 and so on. PaintPage later moves
    ''' each label to its stored top.
    ''' </summary>
    Private Sub CreateControls(ByVal createControl As Boolean)
        Dim colorPositionOut As New Point(0, 102)
        ReDim ColorText_Out(ColorLabelIndex)
        ReDim ColorText_In(ColorLabelIndex)
        Dim i As Integer
        For i = 0 To ColorLabelIndex
            Dim lbl_out As New Label
            With lbl_out
                .Name = "lblColorText_Out" & i.ToString
                .Text = "C" & i.ToString
                .AutoSize = True
                .BackColor = Drawing.Color.White
                .Location = New Point(colorPositionOut.X + 40, colorPositionOut.Y)
                colorPositionOut.Y = colorPositionOut.Y + .Height + 1
                ' Each label is added to the form and then reparented to pnlType, where
                ' RemoveControls later looks for it.
                Me.Controls.Add(lbl_out)
                .Parent = pnlType
                .Visible = createControl
                .Anchor = AnchorStyles.None
                .BringToFront()
            End With
            ColorText_Out(i) = lbl_out
        Next

        Dim colorPositionIn As New Point(0, 102)
        For i = 0 To ColorLabelIndex
            Dim lbl_in As New Label
            With lbl_in
                .Name = "lblColorText_In" & i.ToString
                .Text = "C" & i.ToString
                .AutoSize = True
                .BackColor = Drawing.Color.White
                .Location = New Point(colorPositionIn.X + 370, colorPositionIn.Y)
                colorPositionIn.Y = colorPositionIn.Y + .Height + 1
                Me.Controls.Add(lbl_in)
                .Parent = pnlType
                .Anchor = AnchorStyles.None
                .Visible = createControl
                .BringToFront()
            End With
            ColorText_In(i) = lbl_in
        Next
    End Sub

    ''' <summary>
    ''' Must run before PaintPage, which indexes ColorText_Out, ColorText_In, ColorLegend_Text and
    ''' TextNotes. Calling it again first removes the old labels and then rebuilds them for the
    ''' current ColorLabelIndex.
    ''' </summary>
    Public Sub SetControlArray(ByVal CreateControl As Boolean)
        boolShowColorLabel = CreateControl
        Call RemoveControls()
        Call CreateControls(CreateControl)
        ColorLegend_Text(0) = lblFabricColorLegend1
        ColorLegend_Text(1) = lblFabricColorLegend2
        TextNotes(0) = txtNote_1
        TextNotes(1) = txtNote_2
        TextNotes(2) = txtNote_3
        Exit Sub
    End Sub

    Private Sub Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles [Print].Click
        Call DoPrint()
    End Sub

    ''' <summary>
    ''' The form drops TopMost so the print dialog and the message box can appear above it, and gets
    ''' it back afterwards. The preview dialog drives myPrintDocument, so MyPrint_PrintPage renders
    ''' the preview pages the same way it renders a real print.
    ''' </summary>
    Private Sub DoPrintPreview()
        If Wait Then Exit Sub
        TopMost = False
        If SetupThePrinting() Then
            With New PrintPreviewDialog
                .Document = myPrintDocument
                .Document.DefaultPageSettings = myPrintDocument.DefaultPageSettings
                .Document.DocumentName = myPrintDocument.DocumentName
                .Width = 700
                .Height = 800
                .Icon = iconIcon
                .StartPosition = FormStartPosition.CenterScreen
                .MinimizeBox = False
                .TopMost = True
                .Text = "Print Preview"
                .ShowDialog()
                .Dispose()
            End With
        End If
        TopMost = True
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                Handles mnuPrintPreview.Click
        Call DoPrintPreview()
    End Sub

    Private Sub Printpreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Printpreview.Click
        Call DoPrintPreview()
    End Sub

    ''' <summary>
    ''' Same Wait guard and TopMost handling as the preview. Nothing prints if the printer dialog is
    ''' cancelled.
    ''' </summary>
    Private Sub DoPrint()
        If Wait Then Exit Sub
        TopMost = False
        If SetupThePrinting() Then
            PrintPanelTypeDoc()
        End If
        TopMost = True
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        Call DoPrint()
    End Sub

    ''' <summary>
    ''' Print raises PrintPage repeatedly until HasMorePages is False. After that, each type's image
    ''' is replaced by its PanelTypeDocument_tmp counterpart.
    ''' </summary>
    Private Sub PrintPanelTypeDoc()
        myPrintDocument.Print()
        Dim i As Short
        For i = 0 To TypeIndex - 1
            PanelTypeDocument(i) = PanelTypeDocument_tmp(i)
        Next
    End Sub

    Private PageLandscape As Boolean = False
    Private PageMargins As New System.Drawing.Printing.Margins(40, 40, 40, 40)
    ''' <summary>
    ''' The landscape choice is kept in PageLandscape for the next dialog, and Page Setup sets it
    ''' and PageMargins. Margins are in hundredths of an inch, so 40 means 0.4 inch on each side
    ''' until Page Setup changes them. A new cPrintPreview is built for every print
    ''' with the centering answer.
    ''' </summary>
    Private Function SetupThePrinting() As Boolean
        ' Only page ranges can be chosen in the dialog, and the landscape choice from the last run
        ' is preset. On Cancel the function returns False and nothing on the document changes.
        Dim MyPrinterDialog As PrintDialog = New PrintDialog()
        With MyPrinterDialog
            .AllowCurrentPage = False
            .AllowPrintToFile = False
            .AllowSelection = False
            .AllowSomePages = True
            .PrintToFile = False
            .ShowHelp = False
            .ShowNetwork = False
            .PrinterSettings.DefaultPageSettings.Landscape = PageLandscape
            If .ShowDialog <> DialogResult.OK Then Return False
            PageLandscape = .PrinterSettings.DefaultPageSettings.Landscape
        End With
        ' The document takes the chosen printer and its page settings, but the margins are then
        ' replaced with PageMargins, so the printer's own margins are never used.
        With myPrintDocument
            .DocumentName = "Project Panel"
            .PrinterSettings = MyPrinterDialog.PrinterSettings
            .DefaultPageSettings = MyPrinterDialog.PrinterSettings.DefaultPageSettings
            .DefaultPageSettings.Margins = PageMargins
        End With
        If MsgBox("Do you want the report to be centered on the page?", _
               vbYesNo, "Centered On the Page?") = MsgBoxResult.Yes Then
            MyPrint = New cPrintPreview(grdOption, myPrintDocument, True, True)
        Else
            MyPrint = New cPrintPreview(grdOption, myPrintDocument, False, True)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Each call draws exactly one page, because the loop body always leaves with Exit Sub unless
    ''' it is on the last type with no grid overflow. With TypeIndex 2 and a type 0 grid needing two
    ''' pages, the first call draws type 0's header and part of its grid, leaving more True. The
    ''' second call draws the rest of that grid and moves Next_Type to 1. The third call draws type
    ''' 1 and ends the job. With TypeIndex 0 the loop does not run and the only page is left blank.
    ''' </summary>
    Private Sub MyPrint_PrintPage(ByVal sender As Object, _
                                  ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
                                  Handles myPrintDocument.PrintPage
        Try
            Dim myIndex As Integer
            'Called on to print each page
            For myIndex = Next_Type To TypeIndex - 1
                With MyPrint
                    ' Calculate and the page number run on every page, including the continuation
                    ' pages of a grid.
                    .Calculate(e.Graphics)
                    .DrawPageNumber(e.Graphics)

                    ' The surface image, legend, panel type and notes appear only on the first
                    ' page of a type.
                    If Not more Then
                        If boolShowSurfaceColor Then
                            .DrawSurfaceImage(e.Graphics, boolShowSurfaceColor)
                        End If
                        If booShowFabricColorLegend Then
                            .DrawFabricLedgend(e.Graphics, booShowFabricColorLegend)
                        End If
                        .DrawPanelType(e.Graphics, myIndex, boolShowPageNum)
                        .DrawNotes(e.Graphics, boolShowNote, myIndex)
                    End If
                    ' The row count comes from OptionGridRows, which PaintAllPages fills, so
                    ' printing relies on the pages having been painted first.
                    more = .DrawDataGridView(e.Graphics, myIndex, 5, OptionGridRows(myIndex))

                    If more Then e.HasMorePages = True : Exit Sub
                    ' Moving on to another type resets the drawing position, while a grid
                    ' continuation keeps it.
                    If myIndex < TypeIndex - 1 Then
                        e.HasMorePages = True
                        Next_Type = Next_Type + 1
                        MyPrint.CurrentX = 0
                        MyPrint.CurrentY = 0
                        Exit Sub
                    End If
                End With
            Next
            e.HasMorePages = False
            Next_Type = 0
        Catch ex As Exception
            ' Resetting both counters means that the next print or preview starts from the first
            ' type with a full header.
            Next_Type = 0
            more = False
            System.Windows.Forms.MessageBox.Show(ex.Message & vbCr & ex.ToString, "Print error")
        End Try
    End Sub

    Private Sub PrinterSetup()
        Dim MyPrinterDialog As PrintDialog = New PrintDialog()
        With MyPrinterDialog
            .Document = myPrintDocument
            If .ShowDialog() = DialogResult.OK Then
                myPrintDocument.Print()
            End If
        End With
    End Sub

    ''' <summary>
    ''' The dialog starts from new default settings rather than the document's current ones. On OK
    ''' it stores the landscape choice and the margins, which are the only parts SetupThePrinting
    ''' carries into its next printer dialog.
    ''' </summary>
    Private Sub PageSetup()
        Dim MyPageSetupDialog As New PageSetupDialog
        With MyPageSetupDialog
            .PageSettings = New Printing.PageSettings
            .PrinterSettings = New Printing.PrinterSettings
            .AllowPrinter = False  'Hides printer button

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                myPrintDocument.DefaultPageSettings = .PageSettings
                myPrintDocument.PrinterSettings = .PrinterSettings
                PageLandscape = .PageSettings.Landscape
                PageMargins = .PageSettings.Margins
                .Document = myPrintDocument
            End If
        End With
    End Sub

    ''' <summary>
    ''' This form stays hidden while the modal export form runs, and pending messages are processed
    ''' before it is shown again. Export2Excel below follows the same steps.
    ''' </summary>
    Private Sub Export2Word()
        Dim frmEW As New frmExportToWord
        Hide()
        frmEW.ShowDialog()
        frmEW.Dispose()
        Application.DoEvents()
        Me.Visible = True
    End Sub

    Private Sub Export2Excel()
        Dim frmEE As New frmExportToExcel
        Hide()
        frmEE.ShowDialog()
        frmEE.Dispose()
        Application.DoEvents()
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' This routine and the four below it each apply one flag and write it to the INI file through
    ''' CStr. That gives "True" or "False", the text Load converts back to a Boolean.
    ''' </summary>
    Private Sub ShowPageNum()
        pnlPage.Visible = boolShowPageNum
        cPnl.INI_Write("Print", "Page Label", CStr(boolShowPageNum), strPathINI)
    End Sub

    Private Sub showNoteTextBox()
        pnlNote.Visible = boolShowNote
        cPnl.INI_Write("Print", "Note TextBox", CStr(boolShowNote), strPathINI)
    End Sub

    Private Sub ShowCharges()
        ' Shows or hides grid column 4, the column FillOptionGrid fills from UL.
        Me.grdOption.Columns(4).Visible = boolShowCharge
        cPnl.INI_Write("Print", "Charge", CStr(boolShowCharge), strPathINI)
    End Sub

    Private Sub ShowSurfaceColor()
        pnlSurface.Visible = boolShowSurfaceColor
        cPnl.INI_Write("Print", "Surface Color", CStr(boolShowSurfaceColor), strPathINI)
    End Sub

    Private Sub ShowFabricColor()
        pnlLegend.Visible = booShowFabricColorLegend
        cPnl.INI_Write("Print", "Fabric Color", CStr(booShowFabricColorLegend), strPathINI)
    End Sub

    ''' <summary>
    ''' Stacks the visible panels among pnlSurface, pnlLegend and pnlType from the top, and pnlType
    ''' absorbs the height of any hidden panel so its bottom edge stays put. With surface 60, legend
    ''' 40 and typeHeight 300, showing both puts pnlType at 100 to 400. Hiding the legend puts it at
    ''' 60 with height 340, which still ends at 400.
    ''' </summary>
    Private Sub ChangePagelayout()
        If boolShowSurfaceColor Then
            If booShowFabricColorLegend Then
                pnlSurface.Top = 0
                pnlLegend.Top = pnlSurface.Bottom
                pnlType.Top = pnlLegend.Bottom
                pnlType.Height = typeHeight
            Else
                pnlSurface.Top = 0
                pnlType.Top = pnlSurface.Bottom
                pnlType.Height = typeHeight + pnlLegend.Height
            End If
        Else
            If booShowFabricColorLegend Then
                pnlLegend.Top = 0
                pnlType.Top = pnlLegend.Bottom
                pnlType.Height = typeHeight + pnlSurface.Height
            Else
                pnlType.Top = 0
                pnlType.Height = typeHeight + pnlLegend.Height + pnlSurface.Height
            End If
        End If
        pnlTypeInfo.Top = pnlPicture.Bottom

        ' The notes panel overlaps the preview by 2 pixels. With the notes hidden, the option grid
        ' moves up to the notes' top and grows by their height less 6; for example, 200 + 50 - 6 =
        ' 244.
        pnlNote.Top = pnlPreview.Bottom - 2
        pnlOptions.Height = IIf(boolShowNote, OptionGridHeight, OptionGridHeight + pnlNote.Height - 6)
        pnlOptions.Top = IIf(boolShowNote, pnlNote.Bottom, pnlNote.Top)
    End Sub

    ''' <summary>
    ''' Writes each type's image to the project folder as its type name with .bmp, deleting any
    ''' existing file of that name first; Dir returns "" when the file is absent.
    ''' </summary>
    Private Sub SaveAsBitmap()
        Dim i As Short
        For i = 0 To TypeIndex - 1
            If Dir(strTheProjectPath & "\" & PanelTypeName(i) & ".bmp") <> "" Then
                Kill(strTheProjectPath & "\" & PanelTypeName(i) & ".bmp")
            End If
            ' GDI+ writes the file itself, so the path takes this system's separator.
            PanelTypeDocument(i).Save((strTheProjectPath & "\" & PanelTypeName(i) & ".bmp").Replace("\", IO.Path.DirectorySeparatorChar))
        Next
    End Sub

    ''' <summary>
    ''' Rewrites the [Notes] section of one type's .pty file, which must already exist because it is
    ''' opened for Input first. If [Notes] is found, only the lines before it are copied to a TMP
    ''' file, and that file replaces the original. Everything from [Notes] to the end is therefore
    ''' dropped, and three fresh Notes_n lines are appended from the Notes array. The text boxes are
    ''' not read here, because RestorTextNotes keeps that array current.
    ''' </summary>
    Private Sub SaveNotes(ByVal myIndex As Short)
        'Save notes lines need to be appended to the project TXT file
        Dim numberfile As Integer
        Dim numberfileTMP As Integer
        Dim numberfileNotes As Integer
        Dim strLine As String
        Dim bFoundNotes As Boolean

        ' No file is open between these calls, so FreeFile returns the same number each time; the
        ' offsets of 99 and 1 keep the three numbers distinct.
        numberfile = FreeFile()
        numberfileTMP = FreeFile() + 99
        numberfileNotes = FreeFile() + 1

        ' Moves focus off the note boxes, whose LostFocus handlers clear their selection.
        pnlPreview.Focus()
        bFoundNotes = False
        FileOpen(numberfile, strTheProjectPath & "\" & PanelTypeName(myIndex) & ".pty", OpenMode.Input)
        Do While Not EOF(numberfile)
            strLine = LineInput(numberfile)
            If strLine = "[Notes]" Then
                bFoundNotes = True
                Exit Do
            End If
        Loop
        FileClose(numberfile)

        If bFoundNotes Then
            'need to take the lines before the [notes] group and put them in aa temp file
            'then remove the notes file and rename the temp as the notes file
            ' then reopen the notes file and add the notes lines at the end
            FileOpen(numberfile, strTheProjectPath & "\" & PanelTypeName(myIndex) & ".pty", OpenMode.Input)
            FileOpen(numberfileTMP, strTheProjectPath & "\" & PanelTypeName(myIndex) & "TMP.pty", OpenMode.Output)

            Do While Not EOF(numberfile)
                strLine = LineInput(numberfile)
                If strLine = "[Notes]" Then
                    Exit Do
                End If
                PrintLine(numberfileTMP, strLine)
            Loop

            FileClose(numberfileTMP)
            FileClose(numberfile)
            Kill(strTheProjectPath & "\" & PanelTypeName(myIndex) & ".pty")
            Rename(strTheProjectPath & "\" & PanelTypeName(myIndex) & "TMP.pty", _
                   strTheProjectPath & "\" & PanelTypeName(myIndex) & ".pty")
        End If

        FileOpen(numberfileNotes, strTheProjectPath & "\" & PanelTypeName(myIndex) & ".pty", OpenMode.Append)
        PrintLine(numberfileNotes, "[Notes]")
        PrintLine(numberfileNotes, "Notes_0" & "=" & Notes(myIndex, 0))
        PrintLine(numberfileNotes, "Notes_1" & "=" & Notes(myIndex, 1))
        PrintLine(numberfileNotes, "Notes_2" & "=" & Notes(myIndex, 2))
        FileClose(numberfileNotes)
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The legend array is filled for both indexes, outside labels come from slot 0 of the middle
    ''' dimension, and inside labels from slot 1. Labels with text take their stored Top. lblM shows
    ''' Index + 1, and other handlers parse it back to get the current index. lblM is set before the
    ''' note boxes are filled, so the TextChanged handlers fired by that fill write each note back
    ''' into the new page's slot, not the old one.
    ''' </summary>
    Public Sub PaintPage(ByVal Index As Short)
        'This sub only paints the top half of one page
        Dim i As Integer
        For i = 0 To 1 'this is the index for Fabric color for both top and lower half of the page
            ColorLegend_Text(i).Text = "  " & Fabric_Color_Legend(Index, i)
        Next
        For i = 0 To 1
            Dim j As Integer
            '====This section displays the outside color Labal======
            If i = 0 Then
                For j = 0 To ColorLabelIndex
                    If OutsideColorTextLabel(Index, i, j) <> "" Then
                        ColorText_Out(j).Text = OutsideColorTextLabel(Index, i, j)
                        ColorText_Out(j).Top = OutsideColorTextTop(Index, i, j)
                        ColorText_Out(j).Visible = boolShowColorLabel
                    Else
                        ' A label with empty text is hidden, and shown again (when the labels are
                        ' shown at all) for a later type that has text.
                        ColorText_Out(j).Visible = False
                    End If
                Next
            Else
                For j = 0 To ColorLabelIndex
                    If InsideColorTextLabel(Index, i, j) <> "" Then
                        ColorText_In(j).Text = InsideColorTextLabel(Index, i, j)
                        ColorText_In(j).Top = InsideColorTextTop(Index, i, j)
                        ColorText_In(j).Visible = boolShowColorLabel
                    Else
                        ColorText_In(j).Visible = False
                    End If
                Next
            End If
        Next
        picPanelTypePreview.Image = PanelTypeDocument(Index)
        lblProjectName.Text = strTheProjectName
        lblPanelType.Text = PanelTypeName(Index)
        lblTypeDesc.Text = PanelTypeDescription(Index)
        ' For example, Index 2 out of 5 types shows 3 of 5.
        lblM.Text = Index + 1
        lblN.Text = TypeIndex
        CurrentPage = Index
        FillOptionGrid(Index)
        For i = 0 To 2
            TextNotes(i).Text = Notes(Index, i)
        Next
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Copies one note box into Notes at the page index parsed from lblM, and does nothing when
    ''' there are no types.
    ''' </summary>
    Private Sub RestorTextNotes(ByVal mycounter As Integer)
        If TypeIndex > 0 Then
            Dim currpnlIndex As Integer
            currpnlIndex = CInt(lblM.Text) - 1
            Notes(currpnlIndex, mycounter) = TextNotes(mycounter).Text
        End If
    End Sub

    ''' <summary>
    ''' pg is the index of the page being left, so its notes are saved before the new page is
    ''' painted. Moving forward from index 2 of 5 saves page 2, paints page 3 and shows 4 in lblM.
    ''' At either end a message appears and nothing is saved.
    ''' </summary>
    Private Sub NavigatePage(ByVal pageAction As String, _
                             ByVal pg As Short)
        Select Case pageAction
            Case "PrePage"
                If currentPageIndex <= 0 Then
                    Call MsgBox("This is the first page.", vbInformation, "Print Preview")
                Else
                    Call SaveNotes(pg)
                    currentPageIndex = currentPageIndex - 1
                    Call PaintPage(CShort(currentPageIndex))
                End If

            Case "NextPage"
                If currentPageIndex = TypeIndex - 1 Then
                    Call MsgBox("This is the last page.", vbInformation, "Print Preview")
                Else
                    Call SaveNotes(pg)
                    currentPageIndex = currentPageIndex + 1
                    Call PaintPage(CShort(currentPageIndex))
                End If

            Case "Last"
                If currentPageIndex = TypeIndex - 1 Then
                    Call MsgBox("This is the last page.", vbInformation, "Print Preview")
                Else
                    Call SaveNotes(pg)
                    currentPageIndex = TypeIndex - 1
                    Call PaintPage(CShort(currentPageIndex))
                End If

            Case "First"
                If currentPageIndex = 0 Then
                    Call MsgBox("This is the first page.", vbInformation, "Print Preview")
                Else
                    Call SaveNotes(pg)
                    currentPageIndex = 0
                    Call PaintPage(0)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Enter and Down move to the next note box, and Up moves to the previous one. Page Down
    ''' (Keys.Next), Page Up (Keys.Prior), Home and End move between pages, passing the current
    ''' index read from lblM.
    ''' </summary>
    Private Sub TextBoxKeyDown(ByVal sender As System.Windows.Forms.TextBox, ByVal e As System.Windows.Forms.KeyEventArgs)
        If Wait Then Exit Sub
        Dim currpnlIndex As Integer
        currpnlIndex = CInt(lblM.Text) - 1
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            If (sender Is txtNote_1) Then
                txtNote_2.Focus()
            ElseIf (sender Is txtNote_2) Then
                txtNote_3.Focus()
            End If
        ElseIf e.KeyCode = Keys.Up Then
            If (sender Is txtNote_2) Then
                txtNote_1.Focus()
            ElseIf (sender Is txtNote_3) Then
                txtNote_2.Focus()
            End If
        ElseIf e.KeyCode = Keys.Next Then
            Call NavigatePage("NextPage", CShort(currpnlIndex))
        ElseIf e.KeyCode = Keys.Prior Then
            Call NavigatePage("PrePage", CShort(currpnlIndex))
        ElseIf e.KeyCode = Keys.Home Then
            Call NavigatePage("First", CShort(currpnlIndex))
        ElseIf e.KeyCode = Keys.End Then
            Call NavigatePage("Last", CShort(currpnlIndex))
        End If
    End Sub

    ''' <summary>
    ''' Keeps Notes in step with each edit, so that SaveNotes, which writes from Notes, gets the
    ''' typed text. On Error covers the case where lblM or TextNotes is not yet set.
    ''' </summary>
    Private Sub txtNote_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNote_1.TextChanged
        On Error Resume Next
        Call RestorTextNotes(0)
    End Sub

    Private Sub txtNote_2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNote_2.TextChanged
        ' As for txtNote_1: the designer sets this text before TextNotes is filled.
        On Error Resume Next
        Call RestorTextNotes(1)
    End Sub

    Private Sub txtNote_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNote_3.TextChanged
        Call RestorTextNotes(2)
    End Sub

    ''' <summary>
    ''' Key handling runs before the length check, and each of the three boxes follows the same
    ''' pattern.
    ''' </summary>
    Private Sub txtNote_1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNote_1.KeyDown
        Call TextBoxKeyDown(txtNote_1, e)
        Call MaxTextLength(txtNote_1)
    End Sub

    Private Sub txtNote_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNote_1.LostFocus
        txtNote_1.SelectionLength = 0
    End Sub

    Private Sub txtNote_2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNote_2.KeyDown
        Call TextBoxKeyDown(txtNote_2, e)
        Call MaxTextLength(txtNote_2)
    End Sub

    Private Sub txtNote_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNote_2.LostFocus
        txtNote_2.SelectionLength = 0
    End Sub

    Private Sub txtNote_3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNote_3.KeyDown
        Call TextBoxKeyDown(txtNote_3, e)
        Call MaxTextLength(txtNote_3)
    End Sub

    Private Sub txtNote_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNote_3.LostFocus
        txtNote_3.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Resets MaxLength to 100 on every key, then caps it at the current length if the text
    ''' measures wider than 375. The user can still delete, and once the text is narrow again the
    ''' next key restores the 100 limit. The check runs in KeyDown, so it measures the text before
    ''' the pressed key's character is added.
    ''' </summary>
    Private Sub MaxTextLength(ByVal sender As System.Windows.Forms.TextBox)
        sender.MaxLength = 100
        ' IS TXT to long?
        If TextSize(sender.Text, sender.Font.Name, sender.Font.Size).Width > 375 Then
            ' Yes, so allow only this long
            sender.MaxLength = Len(sender.Text)
        End If
    End Sub

    ''' <summary>
    ''' Builds a font from the box's font name and size only, so its style is ignored, and measures
    ''' the text with the form's Graphics. Both objects are disposed by Using.
    ''' </summary>
    Private Function TextSize(ByVal txt As String, ByVal fnt_name As String, ByVal fnt_size As Single) As SizeF
        Using the_font As New Font(fnt_name, fnt_size)
            Using gr As Graphics = Me.CreateGraphics
                Return gr.MeasureString(txt, the_font)
            End Using
        End Using
    End Function

    Private Sub mnuWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWord.Click
        If Wait Then Exit Sub
        Call Export2Word()  'Menu item
    End Sub

    Private Sub mnuExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExcel.Click
        If Wait Then Exit Sub
        Call Export2Excel()  'Menu item
    End Sub

    ''' <summary>
    ''' Saves the notes of the page on screen, with the index taken from lblM.
    ''' </summary>
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        If Wait Then Exit Sub
        Call SaveNotes(CShort(lblM.Text) - 1)
    End Sub

    Private Sub mnuPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPageSetup.Click
        If Wait Then Exit Sub
        Call PageSetup()  'menu item
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()  'menu item
    End Sub

    Private Sub mnuBitmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBitmap.Click
        If Wait Then Exit Sub
        Call SaveAsBitmap() 'menu item
    End Sub

    ''' <summary>
    ''' Puts the current page image on the clipboard as a bitmap. CurrentPage is the index PaintPage
    ''' last set.
    ''' </summary>
    Private Sub mnuCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCopy.Click
        If Wait Then Exit Sub
        Clipboard.Clear() 'clears the windows clipboard...
        Clipboard.SetData("Bitmap", PanelTypeDocument(CurrentPage))
        bCopy = True
    End Sub

    ''' <summary>
    ''' Saves the current notes, then hides this form while frmPasteACAD runs modally. If
    ''' AutoCADError is set afterwards, this form closes instead of reappearing.
    ''' </summary>
    Private Sub PasteToAutoCAD_16()
        If Wait Then Exit Sub
        Dim AutoCADWait As frmPasteACAD = New frmPasteACAD
        Call SaveNotes(CShort(lblM.Text) - 1)
        Me.Hide()
        AutoCADWait.ShowDialog()
        AutoCADWait.Dispose()
        If AutoCADError Then
            Me.Close()
            Exit Sub
        Else
            Me.Show()
        End If
    End Sub

    ''' <summary>
    ''' For AV_2007_2008 only the current page is pasted; for any other version PasteToAutoCAD_16
    ''' runs.
    ''' </summary>
    Private Sub mnuPasteToACAD_Click(sender As Object, e As EventArgs) Handles mnuPasteToACAD.Click
        If NoLinkToAutoCAD(boolNoAutoCAD, False) Then Exit Sub
        If ACADVersion = ACADVersions.AV_2007_2008 Then
            Call PasteToAutoCAD_17(CShort(CurrentPage), False)
        Else
            Call PasteToAutoCAD_16()
        End If
    End Sub

    ''' <summary>
    ''' Brings the AutoCAD window forward by its caption. If that throws, NoLinkToAutoCAD is called
    ''' and the form returns without pasting. Otherwise it pastes page pg, or every type in order
    ''' when pasteAll is True, which is the default.
    ''' </summary>
    Private Sub PasteToAutoCAD_17(Optional ByVal pg As Short = 0, Optional ByVal pasteAll As Boolean = True)
        Dim i As Short
        If Wait Then Exit Sub
        Me.Hide()
        Try
            App_Activate(objACAD.Caption, "", False)
            objACAD.visible = True
        Catch ex As Exception
            NoLinkToAutoCAD(True, False)
            Me.Show()
            Exit Sub
        End Try
        If pasteAll Then
            For i = 0 To TypeIndex - 1
                Call Paste(i)
            Next
        Else
            Call Paste(pg)
        End If
        Me.Show()
    End Sub

    ''' <summary>
    ''' Each image travels through the clipboard, and pending messages are processed before AutoCAD
    ''' is sent pasteclip. Errors from SendCommand are ignored, so a paste-all loop carries on to
    ''' the next type.
    ''' </summary>
    Private Sub Paste(ByVal Index As Short)
        Clipboard.Clear() 'clears the windows clipboard...
        Clipboard.SetData("Bitmap", PanelTypeDocument(Index))
        Application.DoEvents()
        On Error Resume Next
        objACADDoc.SendCommand("pasteclip" & vbCr)
    End Sub

    Private Sub mnuPasteAllToACAD_Click(sender As Object, e As EventArgs) Handles mnuPasteAllToACAD.Click
        If NoLinkToAutoCAD(boolNoAutoCAD, False) Then Exit Sub
        If ACADVersion = ACADVersions.AV_2007_2008 Then
            Call PasteToAutoCAD_17()
        Else
            Call PasteToAutoCAD_16()
        End If
    End Sub

    ''' <summary>
    ''' Paints every type in turn and pauses half a second on each, so 8 types take at least 4
    ''' seconds. After each paint it copies the grid cells, in the grid's sorted order, together
    ''' with row heights and column widths into arrays indexed by type; MyPrint_PrintPage reads
    ''' OptionGridRows from these. It ends on the first page.
    ''' </summary>
    Private Sub PaintAllPages()
        Dim i As Integer
        For i = 0 To TypeIndex - 1
            Call PaintPage(CShort(i))
            System.Windows.Forms.Application.DoEvents()
            System.Threading.Thread.Sleep(500)
            ' ItemCount + 1 is the row count FillOptionGrid just created for this type.
            OptionGridRows(i) = PanelOptionsView(i).ItemCount + 1

            For j As Integer = 0 To OptionGridRows(i) - 1
                OptionGridData(i, 1, j) = grdOption.Item(1, j).Value
                OptionGridData(i, 2, j) = grdOption.Item(2, j).Value
                OptionGridData(i, 3, j) = grdOption.Item(3, j).Value
                OptionGridData(i, 4, j) = grdOption.Item(4, j).Value
                OptionGridData(i, 5, j) = grdOption.Item(5, j).Value

                OptionGridData(i, 0, j) = grdOption.Item(0, j).Value
                OptionGridRowHeight(i, j) = grdOption.Rows(j).Height
            Next
            OptionGridColWidth(i, 0) = grdOption.Columns(0).Width
            OptionGridColWidth(i, 1) = grdOption.Columns(1).Width
            OptionGridColWidth(i, 2) = grdOption.Columns(2).Width
            OptionGridColWidth(i, 3) = grdOption.Columns(3).Width
            OptionGridColWidth(i, 4) = grdOption.Columns(4).Width
            OptionGridColWidth(i, 5) = grdOption.Columns(5).Width
        Next
        PaintPage(0)
    End Sub

    ''' <summary>
    ''' Each toggle flips its menu check, copies it into the flag, and applies and saves it. Only
    ''' the fabric, surface and note toggles relayout, because page number and charges do not move
    ''' panels.
    ''' </summary>
    Private Sub mnuFab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFab.Click
        If Wait Then Exit Sub
        mnuFab.Checked = Not mnuFab.Checked
        booShowFabricColorLegend = mnuFab.Checked
        Call ShowFabricColor()
        Call ChangePagelayout()
    End Sub

    Private Sub mnuSurface_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSurface.Click
        If Wait Then Exit Sub
        mnuSurface.Checked = Not mnuSurface.Checked
        boolShowSurfaceColor = mnuSurface.Checked
        Call ShowSurfaceColor()
        Call ChangePagelayout()
    End Sub

    Private Sub mnuPageNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPageNumber.Click
        If Wait Then Exit Sub
        mnuPageNumber.Checked = Not mnuPageNumber.Checked
        boolShowPageNum = mnuPageNumber.Checked
        Call ShowPageNum()
    End Sub

    Private Sub mnuNoteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNoteBox.Click
        If Wait Then Exit Sub
        mnuNoteBox.Checked = Not mnuNoteBox.Checked
        boolShowNote = mnuNoteBox.Checked
        Call showNoteTextBox()
        Call ChangePagelayout()
    End Sub

    Private Sub mnuCharge_Click(sender As Object, e As EventArgs) Handles mnuCharge.Click
        If Wait Then Exit Sub
        mnuCharge.Checked = Not mnuCharge.Checked
        boolShowCharge = mnuCharge.Checked
        Call ShowCharges()
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked item's Tag, and items with any other tag are ignored. The ACAD tag
    ''' always runs a paste-all for AV_2007_2008, like the menu's paste-all.
    ''' </summary>
    Private Sub tbrPrint_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tbrPrint.ItemClicked
        If Wait Then Exit Sub
        Dim currpnlIndex As Integer = CInt(lblM.Text) - 1
        Select Case e.ClickedItem.Tag
            Case "Save"
                Call SaveNotes(CShort(lblM.Text) - 1)
            Case "WordApp"
                Call Export2Word()
            Case "ACAD"
                If NoLinkToAutoCAD(boolNoAutoCAD, False) Then Exit Sub
                If ACADVersion = ACADVersions.AV_2007_2008 Then
                    Call PasteToAutoCAD_17()
                Else
                    Call PasteToAutoCAD_16()
                End If
            Case "ExcelApp"
                Call Export2Excel()
            Case "X"
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Each navigation button passes the index of the page on screen, read from lblM, as the page
    ''' whose notes are saved.
    ''' </summary>
    Private Sub Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last.Click
        If Wait Then Exit Sub
        Call NavigatePage("Last", CInt(lblM.Text) - 1)
    End Sub

    Private Sub First_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles First.Click
        If Wait Then Exit Sub
        Call NavigatePage("First", CInt(lblM.Text) - 1)
    End Sub

    Private Sub PrePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrePage.Click
        If Wait Then Exit Sub
        Call NavigatePage("PrePage", CInt(lblM.Text) - 1)
    End Sub

    Private Sub NextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextPage.Click
        If Wait Then Exit Sub
        Call NavigatePage("NextPage", CInt(lblM.Text) - 1)
    End Sub

End Class
