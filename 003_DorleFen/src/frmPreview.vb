''' <summary>
''' Shows an on-screen preview of panel types, one page per entry from 0 to SelectedListIndex - 1,
''' and prints or previews those pages through a PrintDocument. On load it sizes the shared cache
''' arrays, reorders each page's option items with Swap, reads the display toggles from the INI file
''' and stacks the panels. Once the form is shown, PaintAllPages renders every page in turn, copies
''' the grid contents, row heights and column widths into those caches, and then returns to page 0.
''' Moving to another page first writes the current page's three notes to its .pty file. Printing
''' handles one panel type per PrintPage event through MyPrint and keeps its progress in Next_Type
''' and more, while the Wait flag blocks menu and toolbar actions during the initial painting.
''' </summary>
Public Class frmPreview

    ''' <summary>
    ''' Declared WithEvents so MyPrint_PrintPage can handle its PrintPage event; SetupThePrinting
    ''' replaces its printer and page settings before each print or preview.
    ''' </summary>
    Private WithEvents myPrintDocument As New Printing.PrintDocument
    ''' <summary>
    ''' The five display toggles are overwritten in the Load handler from INI values, so these
    ''' initial values matter only until then.
    ''' </summary>
    Private boolShowSurfaceColor As Boolean = True
    Private booShowFabricColorLegend As Boolean = True
    Private boolShowNote As Boolean
    Private boolShowcharge As Boolean
    Private boolShowPageNum As Boolean
    Private bCopy As Boolean
    Private PrintOption As Pagelayout
    ''' <summary>
    ''' Next_Page and noteHeight are assigned or declared here but never read in the code shown.
    ''' </summary>
    Private Next_Page As Short
    ''' <summary>
    ''' The three note text boxes, filled by SetControlArray, so that a note index 0 to 2 maps
    ''' straight onto a text box.
    ''' </summary>
    Private TextNotes(2) As TextBox
    ''' <summary>
    ''' Ten runtime labels each for inside and outside colour text, rebuilt by CreateCrontrols and
    ''' filled per page by PaintPage.
    ''' </summary>
    Private ColorText_In() As Label
    Private ColorText_Out() As Label
    Private noteHeight As Integer
    ''' <summary>
    ''' True while PaintAllPages runs from the Shown handler; every menu, toolbar and print handler
    ''' exits early while it is set.
    ''' </summary>
    Private Wait As Boolean = False
    Private FormPreviewHeight As Integer
    Private OptionGridHeight As Integer
    Private IsCenterOnPage As Boolean
    ''' <summary>
    ''' Holds whether the previous PrintPage call stopped partway through the option grid; while it
    ''' is True, the next page draws only the grid and skips the page furniture.
    ''' </summary>
    Private more As Boolean
    ''' <summary>
    ''' Kept between print jobs, so the next print dialog opens with the orientation the user last
    ''' chose.
    ''' </summary>
    Private PageLandscape As Boolean = False
    ''' <summary>
    ''' Created fresh by SetupThePrinting for each print or preview and used by MyPrint_PrintPage to
    ''' draw every page.
    ''' </summary>
    Private MyPrint As cPrintPreview
    Enum Pagelayout
        Normal = 0
        Center_Page = 1
        Full_Page = 2
        Two_Page = 3
        Four_Page = 4
    End Enum
    ''' <summary>
    ''' Design-time height of pnlType, captured on load; ChangePagelayout adds the heights of hidden
    ''' panels to it.
    ''' </summary>
    Dim typeHeight As Integer
    ''' <summary>
    ''' Index of the next panel type to print. It persists between PrintPage events and is reset to
    ''' 0 when a job finishes or fails.
    ''' </summary>
    Dim Next_Type As Integer
    Private Sub frmPreview_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        ' Painting every page takes at least half a second per page because of the sleep in
        ' PaintAllPages. The wait cursor and the Wait flag cover that span.
        Cursor = Cursors.WaitCursor
        Wait = True
        PaintAllPages()
        Cursor = Cursors.Default
        Wait = False

    End Sub
    Private Sub FillOptionGrid(ByVal n As Integer)

        ' Without preview data there is nothing to show, so the grid keeps its previous contents.
        If mPrint.PanelOptionPreview Is Nothing Then Exit Sub

        With grdOption
            ' Setting RowCount to 0 first clears every old row before the grid is resized for this
            ' page.
            .RowCount = 0
            ' Item indices run from 0 to ItemCount inclusive, so the grid needs ItemCount + 1
            ' rows.
            .RowCount = mPrint.PanelOptionPreview(n).ItemCount + 1
            Dim c As Integer

            For c = 1 To 4
                ' Columns 1 to 4 wrap their text, so AutoResizeRows below can give each row enough
                ' height for wrapped content.
                .Columns(c).DefaultCellStyle.WrapMode = DataGridViewTriState.True
            Next c

            For c = 0 To mPrint.PanelOptionPreview(n).ItemCount
                .Rows(c).HeaderCell.Value = c.ToString()

                grdOption.Item(1, c).Value = mPrint.PanelOptionPreview(n).PN(c)
                grdOption.Item(2, c).Value = mPrint.PanelOptionPreview(n).OC(c)
                grdOption.Item(3, c).Value = mPrint.PanelOptionPreview(n).OD(c)
                grdOption.Item(4, c).Value = mPrint.PanelOptionPreview(n).UL(c)
                grdOption.Item(5, c).Value = mPrint.PanelOptionPreview(n).IndexLevel(c)
                ' Column 0 holds Side, and the grid is sorted by that column once every row has
                ' been filled.
                grdOption.Item(0, c).Value = mPrint.PanelOptionPreview(n).Side(c)
            Next c
            .Sort(.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            .AutoResizeRows()
        End With
    End Sub

    Private Sub frmPrintPreview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' surfaceImage is shared state that is set from the designer's background image.
        surfaceImage = pnlSurface.BackgroundImage

        SetControlArray()
        FormPreviewHeight = Me.Height
        OptionGridHeight = pnlOptions.Height
        noteHeight = pnlNote.Height
        PrintOption = Pagelayout.Normal
        typeHeight = pnlType.Height
        ' Each cache is dimensioned for SelectedListIndex pages; OptionGridColWidth keeps six
        ' column widths per page.
        ReDim OptionGridRows(SelectedListIndex - 1)
        ReDim OptionGridColWidth(SelectedListIndex - 1, 5)
        Dim maxOptionCount As Integer
        For n As Integer = 0 To SelectedListIndex - 1
            With mPrint.PanelOptionPreview(n)
                If maxOptionCount < .ItemCount Then
                    maxOptionCount = .ItemCount
                End If
            End With
            ' Reorders this page's items in mPrint before any grid is filled, so both the screen
            ' grid and the cached grid data follow the sorted order.
            Swap(n)

        Next n
        ' maxOptionCount is the largest ItemCount, and with upper bounds in VB that gives
        ' ItemCount + 1 slots, which covers every grid row of every page.
        ReDim OptionGridData(SelectedListIndex - 1, 5, maxOptionCount)
        ReDim OptionGridRowHeight(SelectedListIndex - 1, maxOptionCount)

        ColorLegend_Text(0).Text = lblFabricColorLegend1.Text
        ColorLegend_Text(1).Text = lblFabricColorLegend2.Text

        ' With one page or none, toolbar items 7 to 11 are hidden; with more pages they are shown.
        If SelectedListIndex <= 1 Then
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
        pnlType.Anchor = AnchorStyles.Top Or AnchorStyles.Left
        pnlNote.Anchor = AnchorStyles.Top Or AnchorStyles.Left

        ' INI_Read returns text that VB converts to Boolean, and "True" is the default when the
        ' key is missing. Each Show... call then applies the value and writes it back.
        boolShowSurfaceColor = INI_Read("Print", "Surface Color", strPathINI, "True")
        mnuSurface.Checked = boolShowSurfaceColor
        ShowSurfaceColor()

        booShowFabricColorLegend = INI_Read("Print", "Fabric Color", strPathINI, "True")
        mnuFab.Checked = booShowFabricColorLegend
        ShowFabricColor()

        boolShowPageNum = INI_Read("Print", "Page Label", strPathINI, "True")
        mnuPageNumber.Checked = boolShowPageNum
        ShowPageNum()

        boolShowNote = INI_Read("Print", "Note TextBox", strPathINI, "True")
        mnuNoteBox.Checked = boolShowNote
        showNoteTextBox()

        boolShowcharge = INI_Read("Print", "Charge", strPathINI, "True")
        mnuCharge.Checked = boolShowcharge
        ShowCharges()
        ' Runs after every toggle has been set, because the panel stacking depends on the surface,
        ' legend and note flags.
        ChangePagelayout()
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Reorders the parallel item arrays of page m with two bubble sorts. Every array moves
    ''' together, so an item's fields stay aligned. The first pass orders items by IndexLevel,
    ''' highest first. The second pass orders them by Side length, shortest first. Bubble sort keeps
    ''' equal items in their current order, so IndexLevel stays descending inside each Side length.
    ''' For example, A/1, AB/3, A/2 becomes AB/3, A/2, A/1 after the first pass and A/2, A/1, AB/3
    ''' after the second.
    ''' </summary>
    Private Sub Swap(ByVal m As Integer)

        Dim i As Integer
        Dim j As Integer
        Dim oc As String
        Dim od As String
        Dim pn As String
        Dim ul As String
        Dim side As String
        Dim level As Integer

        ' ItemCount + 1 outer passes are more than enough for ItemCount + 1 items. The inner loop
        ' compares j with j + 1, so the highest index it touches is ItemCount.
        For i = 0 To mPrint.PanelOptionPreview(m).ItemCount
            For j = 0 To mPrint.PanelOptionPreview(m).ItemCount - 1
                If mPrint.PanelOptionPreview(m).IndexLevel(j) < mPrint.PanelOptionPreview(m).IndexLevel(j + 1) Then
                    oc = mPrint.PanelOptionPreview(m).OC(j)
                    mPrint.PanelOptionPreview(m).OC(j) = mPrint.PanelOptionPreview(m).OC(j + 1)
                    mPrint.PanelOptionPreview(m).OC(j + 1) = oc
                    od = mPrint.PanelOptionPreview(m).OD(j)
                    mPrint.PanelOptionPreview(m).OD(j) = mPrint.PanelOptionPreview(m).OD(j + 1)
                    mPrint.PanelOptionPreview(m).OD(j + 1) = od
                    pn = mPrint.PanelOptionPreview(m).PN(j)
                    mPrint.PanelOptionPreview(m).PN(j) = mPrint.PanelOptionPreview(m).PN(j + 1)
                    mPrint.PanelOptionPreview(m).PN(j + 1) = pn
                    ul = mPrint.PanelOptionPreview(m).UL(j)
                    mPrint.PanelOptionPreview(m).UL(j) = mPrint.PanelOptionPreview(m).UL(j + 1)
                    mPrint.PanelOptionPreview(m).UL(j + 1) = ul
                    side = mPrint.PanelOptionPreview(m).Side(j)
                    mPrint.PanelOptionPreview(m).Side(j) = mPrint.PanelOptionPreview(m).Side(j + 1)
                    mPrint.PanelOptionPreview(m).Side(j + 1) = side

                    level = mPrint.PanelOptionPreview(m).IndexLevel(j)
                    mPrint.PanelOptionPreview(m).IndexLevel(j) = mPrint.PanelOptionPreview(m).IndexLevel(j + 1)
                    mPrint.PanelOptionPreview(m).IndexLevel(j + 1) = level
                End If
            Next
        Next
        For i = 0 To mPrint.PanelOptionPreview(m).ItemCount
            For j = 0 To mPrint.PanelOptionPreview(m).ItemCount - 1
                If mPrint.PanelOptionPreview(m).Side(j).Length > mPrint.PanelOptionPreview(m).Side(j + 1).Length Then
                    oc = mPrint.PanelOptionPreview(m).OC(j)
                    mPrint.PanelOptionPreview(m).OC(j) = mPrint.PanelOptionPreview(m).OC(j + 1)
                    mPrint.PanelOptionPreview(m).OC(j + 1) = oc
                    od = mPrint.PanelOptionPreview(m).OD(j)
                    mPrint.PanelOptionPreview(m).OD(j) = mPrint.PanelOptionPreview(m).OD(j + 1)
                    mPrint.PanelOptionPreview(m).OD(j + 1) = od
                    pn = mPrint.PanelOptionPreview(m).PN(j)
                    mPrint.PanelOptionPreview(m).PN(j) = mPrint.PanelOptionPreview(m).PN(j + 1)
                    mPrint.PanelOptionPreview(m).PN(j + 1) = pn
                    ul = mPrint.PanelOptionPreview(m).UL(j)
                    mPrint.PanelOptionPreview(m).UL(j) = mPrint.PanelOptionPreview(m).UL(j + 1)
                    mPrint.PanelOptionPreview(m).UL(j + 1) = ul
                    side = mPrint.PanelOptionPreview(m).Side(j)
                    mPrint.PanelOptionPreview(m).Side(j) = mPrint.PanelOptionPreview(m).Side(j + 1)
                    mPrint.PanelOptionPreview(m).Side(j + 1) = side

                    level = mPrint.PanelOptionPreview(m).IndexLevel(j)
                    mPrint.PanelOptionPreview(m).IndexLevel(j) = mPrint.PanelOptionPreview(m).IndexLevel(j + 1)
                    mPrint.PanelOptionPreview(m).IndexLevel(j + 1) = level
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Removes the runtime colour-text labels by name so that SetControlArray can rebuild them
    ''' without duplicates.
    ''' </summary>
    Private Sub RemoveControls()

        Dim idx As Integer
        Dim ctrl As Control

        For idx = 0 To 9
            For Each ctrl In pnlType.Controls
                If ctrl.Name = "lblColorText_Out" & idx.ToString Then
                    pnlType.Controls.Remove(ctrl)
                End If
            Next
        Next

        For idx = 0 To 9
            For Each ctrl In pnlType.Controls
                If ctrl.Name = "lblColorText_In" & idx.ToString Then
                    pnlType.Controls.Remove(ctrl)
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Creates ten outside labels at x = 25 and ten inside labels at x = 370 on pnlType. Each set
    ''' starts at y = 102 and is stacked by label height + 1. They start hidden, and PaintPage later
    ''' sets their text, Top and visibility.
    ''' </summary>
    Private Sub CreateCrontrols()

        Dim lblIn As Label
        Dim lblOut As Label
        Dim location As New System.Drawing.Point(0, 102)
        ReDim ColorText_Out(9)
        ReDim ColorText_In(9)

        For idx As Integer = 0 To 9
            lblOut = New Label
            With lblOut
                .Name = "lblColorText_Out" & idx.ToString
                .Text = "C" & idx.ToString
                .AutoSize = True
                .BackColor = System.Drawing.Color.White
                .Location = New Drawing.Point(location.X + 25, location.Y)
                location.Y += .Height + 1
                Me.Controls.Add(lblOut)
                ' Each label is first added to the form and then moved to pnlType, so its Location
                ' is relative to pnlType.
                .Parent = pnlType
                .Visible = False
                .Anchor = AnchorStyles.None
                .BringToFront()
            End With
            ColorText_Out(idx) = lblOut
        Next

        ' The inside labels start again from the same top position as the outside labels, which
        ' puts the two sets in side-by-side columns.
        location = New System.Drawing.Point(0, 102)
        For idx As Integer = 0 To 9
            lblIn = New Label
            With lblIn
                .Name = "lblColorText_In" & idx.ToString
                .Text = "C" & idx.ToString
                .AutoSize = True
                .BackColor = System.Drawing.Color.White
                .Location = New Point(location.X + 370, location.Y)
                location.Y += .Height + 1
                Me.Controls.Add(lblIn)
                .Parent = pnlType
                .Anchor = AnchorStyles.None
                .Visible = False
                .BringToFront()
            End With
            ColorText_In(idx) = lblIn
        Next

    End Sub

    ''' <summary>
    ''' Also called from Load before any page is painted, because PaintPage indexes ColorText_In,
    ''' ColorText_Out and TextNotes.
    ''' </summary>
    Public Sub SetControlArray()


        RemoveControls()
        CreateCrontrols()
        ColorLegend_Text(0) = lblFabricColorLegend1
        ColorLegend_Text(1) = lblFabricColorLegend2

        TextNotes(0) = Me.txtNote_1
        TextNotes(1) = Me.txtNote_2
        TextNotes(2) = Me.txtNote_3
    End Sub

    Private Sub Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print.Click

        DoPrint()

    End Sub
    Private Sub DoPrintPreview()

        If Wait Then
            Exit Sub
        End If
        ' The form drops TopMost while the print dialog and preview are open so they can appear
        ' above it, and it regains TopMost afterwards on every path.
        Me.TopMost = False

        ' If the print dialog is cancelled, no preview is shown.
        If SetupThePrinting() Then

            Dim prv As New PrintPreviewDialog
            With prv
                .Document = myPrintDocument
                .Document.DefaultPageSettings = myPrintDocument.DefaultPageSettings
                .Document.DocumentName = myPrintDocument.DocumentName
                .Width = 700
                .Height = 800
                .Icon = My.Resources.PPTOS
                .StartPosition = FormStartPosition.CenterScreen
                .MinimizeBox = False
                .TopMost = True
                .Text = "Print Preview"



                ' Opening the preview renders the document, which raises PrintPage through
                ' MyPrint_PrintPage for each page.
                .ShowDialog()

            End With
            prv.Dispose()
        End If
        Me.TopMost = True
    End Sub
    Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        DoPrintPreview()
    End Sub

    Private Sub Printpreview_Click(sender As Object, e As EventArgs) Handles Printpreview.Click
        DoPrintPreview()
    End Sub
    Private Sub DoPrint()
        If Wait Then
            Exit Sub
        End If

        Me.TopMost = False
        ' Printing goes ahead only when the user accepts the print dialog; MyPrint_PrintPage then
        ' draws each page.
        If SetupThePrinting() Then
            myPrintDocument.Print()
        End If
        Me.TopMost = True
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click

        DoPrint()
    End Sub
    ''' <summary>
    ''' Asks the user for a printer and options and returns False if the dialog is cancelled. On OK
    ''' it copies the printer settings to myPrintDocument, remembers the orientation, sets 40-unit
    ''' margins (hundredths of an inch) and builds a new MyPrint for the grid and document. The
    ''' centring answer goes both into the cPrintPreview constructor and into IsCenterOnPage.
    ''' </summary>
    Private Function SetupThePrinting() As Boolean

        Dim MyPrintDialog As PrintDialog = New PrintDialog()
        With MyPrintDialog
            .AllowCurrentPage = False
            .AllowPrintToFile = False
            .AllowSelection = False
            .AllowSomePages = True
            .PrintToFile = False
            .ShowHelp = False
            .ShowNetwork = False
            ' Starts the dialog with the orientation chosen in the previous print job.
            .PrinterSettings.DefaultPageSettings.Landscape = PageLandscape
            If (.ShowDialog() <> System.Windows.Forms.DialogResult.OK) Then
                Return False
            End If

        End With
        PageLandscape = MyPrintDialog.PrinterSettings.DefaultPageSettings.Landscape

        myPrintDocument.DocumentName = "Project Panel"
        myPrintDocument.PrinterSettings = MyPrintDialog.PrinterSettings
        myPrintDocument.DefaultPageSettings = MyPrintDialog.PrinterSettings.DefaultPageSettings
        myPrintDocument.DefaultPageSettings.Margins = New Printing.Margins(40, 40, 40, 40)

        If MsgBox("Do you want the report to be centered on the page?", MsgBoxStyle.YesNo, "Centered On the Page?") = MsgBoxResult.Yes Then
            MyPrint = New cPrintPreview(grdOption, myPrintDocument, True, True)
            IsCenterOnPage = True
        Else
            MyPrint = New cPrintPreview(grdOption, myPrintDocument, False, True)
            IsCenterOnPage = False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Each call prints at most one panel type or one slice of its grid, starting from the field
    ''' Next_Type that the local loop variable copies. If the grid does not fit, the method exits
    ''' with more pages and the same index, and the next call draws only the rest of the grid.
    ''' Otherwise, if later types remain, it advances the field and resets MyPrint's position. For
    ''' example, with three types and no overflow, three calls print types 0, 1 and 2, and the last
    ''' call ends the job.
    ''' </summary>
    Private Sub MyPrint_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles myPrintDocument.PrintPage

        Try

            For Next_Type As Integer = Me.Next_Type To SelectedListIndex - 1

                With MyPrint

                    .Calculate(e.Graphics)

                    .DrawPageNumber(e.Graphics)

                    ' The page furniture is drawn only on the first page of a panel type, not on
                    ' pages that continue its grid.
                    If Not more Then
                        If Me.boolShowSurfaceColor Then
                            .DrawSurfaceImage(e.Graphics, Me.boolShowSurfaceColor)
                        End If
                        If Me.booShowFabricColorLegend Then
                            .DrawFabricLedgend(e.Graphics, Me.booShowFabricColorLegend)
                        End If

                        .DrawPanelType(e.Graphics, Next_Type, Me.boolShowPageNum)

                        .DrawNotes(e.Graphics, Me.boolShowNote, Next_Type)

                    End If

                    ' OptionGridRows(Next_Type) is the row count cached by PaintAllPages, so
                    ' printing depends on PaintAllPages having run first.
                    more = .DrawDataGridView(e.Graphics, Next_Type, 5, OptionGridRows(Next_Type))

                    If more Then
                        e.HasMorePages = True
                        Exit Sub
                    End If

                    If Next_Type < SelectedListIndex - 1 Then
                        e.HasMorePages = True
                        Me.Next_Type += 1
                        Me.MyPrint.CurrentX = 0
                        Me.MyPrint.CurrentY = 0
                        Exit Sub
                    End If

                End With
            Next Next_Type
            ' Reached only after the last type's grid has fitted. Resetting the field lets the
            ' next print or preview start at type 0.
            e.HasMorePages = False
            Me.Next_Type = 0

        Catch ex As Exception
            ' On any exception the progress state is reset, so the next job starts cleanly; the
            ' error is shown with its stack trace.
            Me.Next_Type = 0
            more = False
            MessageBox.Show(ex.Message & vbCr & ex.ToString, "Print error")
        End Try




    End Sub
    ''' <summary>
    ''' Shows a print dialog bound to myPrintDocument and prints straight away on OK, without the
    ''' centring prompt in SetupThePrinting.
    ''' </summary>
    Private Sub PrinterSetup()
        Dim myPrinterSetupDialog As New PrintDialog
        With myPrinterSetupDialog
            .Document = myPrintDocument
            If .ShowDialog = DialogResult.OK Then
                myPrintDocument.Print()
            End If
        End With
    End Sub

    Private Sub PageSetup()
        Dim myPageSetupDialog As New PageSetupDialog
        With myPageSetupDialog
            ' Starts from fresh default page and printer settings rather than the document's
            ' current ones, and copies the result to the document only on OK.
            .PageSettings = New Printing.PageSettings
            .PrinterSettings = New Printing.PrinterSettings

            .AllowPrinter = False
            If .ShowDialog = DialogResult.OK Then
                myPrintDocument.DefaultPageSettings = .PageSettings
                myPrintDocument.PrinterSettings = .PrinterSettings
                .Document = myPrintDocument
            End If
        End With
    End Sub
    ''' <summary>
    ''' This method and the four that follow apply a toggle to the screen and write it to the INI
    ''' file straight away, so the choice persists even if nothing is printed.
    ''' </summary>
    Private Sub ShowPageNum()

        pnlPage.Visible = boolShowPageNum
        INI_Write("Print", "Page Label", boolShowPageNum, strPathINI)

    End Sub

    Private Sub showNoteTextBox()

        pnlNote.Visible = boolShowNote
        INI_Write("Print", "Note TextBox", boolShowNote, strPathINI)


    End Sub

    Private Sub ShowCharges()

        ' Column 4 of the option grid is the one shown or hidden by the charge toggle.
        grdOption.Columns(4).Visible = boolShowcharge
        INI_Write("Print", "Charge", boolShowcharge, strPathINI)

    End Sub

    Private Sub ShowSurfaceColor()

        pnlSurface.Visible = boolShowSurfaceColor
        INI_Write("Print", "Surface Color", boolShowSurfaceColor, strPathINI)

    End Sub

    Private Sub ShowFabricColor()

        pnlLegend.Visible = booShowFabricColorLegend
        INI_Write("Print", "Fabric Color", booShowFabricColorLegend, strPathINI)
    End Sub
    ''' <summary>
    ''' Stacks the visible surface, legend and type panels from the top, and gives the space of each
    ''' hidden panel to pnlType. For example, with typeHeight 300, legend 50 and surface 80, hiding
    ''' both makes pnlType 430 high at Top 0. When notes are hidden, pnlOptions moves up to
    ''' pnlNote's top and grows by pnlNote.Height - 6.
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
        ' These positions do not depend on the toggles but are set again on every layout change.
        pnlTypeInfo.Top = pnlPicture.Bottom
        pnlNote.Top = pnlPreview.Bottom - 2
        pnlOptions.Height = IIf(boolShowNote, OptionGridHeight, OptionGridHeight + pnlNote.Height - 6)
        pnlOptions.Top = IIf(boolShowNote, pnlNote.Bottom, pnlNote.Top)


    End Sub

    ''' <summary>
    ''' For each page, deletes any existing .bmp named after its panel type in the project folder,
    ''' then saves PanelTypeBitmap for that page under the same name.
    ''' </summary>
    Private Sub SaveAsBitmap()
        Dim idx As Integer
        For idx = 0 To SelectedListIndex - 1
            If Dir(strTheProjectPath & "\" & PreviewPanelType(idx) & ".bmp") <> "" Then
                Kill((strTheProjectPath & "\" & PreviewPanelType(idx) & ".bmp"))
            End If
            PanelTypeBitmap(idx).Save(strTheProjectPath & "\" & PreviewPanelType(idx) & ".bmp")
        Next
    End Sub

    ''' <summary>
    ''' Rewrites page myIndex's .pty file so that it ends with exactly one [Notes] section holding
    ''' the three current notes. If a [Notes] line exists, only the lines before it are copied to a
    ''' TMP file, which then replaces the original, so anything after that marker is dropped. The
    ''' new section is then appended with Notes_0 to Notes_2 taken from Text_Notes.
    ''' </summary>
    Private Sub SaveNotes(ByVal myIndex As Short)
        Cursor = Cursors.WaitCursor
        Dim FileNumTMP As Integer = FreeFile()

        Dim filenumberFabric As Integer = FreeFile() + 99
        Dim FileNum As Integer = FreeFile() + 1
        Dim strLineInput As String
        ' Moving focus to the preview panel makes any text box being edited lose focus before the
        ' notes are written.
        pnlPreview.Focus()
        Dim bFound As Boolean = False
        FileOpen(FileNumTMP, strTheProjectPath & "\" & PreviewPanelType(myIndex) & ".pty", OpenMode.Input)


        ' This first pass only checks for the marker, so a file with no [Notes] section is
        ' appended to without being rewritten.
        Do While Not EOF(FileNumTMP)
            strLineInput = LineInput(FileNumTMP)
            If strLineInput = "[Notes]" Then
                bFound = True
                Exit Do
            End If
        Loop
        FileClose(FileNumTMP)

        If bFound Then

            FileOpen(FileNumTMP, strTheProjectPath & "\" & PreviewPanelType(myIndex) & ".pty", OpenMode.Input)
            FileOpen(filenumberFabric, strTheProjectPath & "\" & PreviewPanelType(myIndex) & "TMP.pty", OpenMode.Output)

            Do While Not EOF(FileNumTMP)
                strLineInput = LineInput(FileNumTMP)
                If strLineInput = "[Notes]" Then
                    Exit Do
                Else
                    PrintLine(filenumberFabric, strLineInput)
                End If
            Loop
            FileClose(filenumberFabric)
            FileClose(FileNumTMP)
            ' The original file is deleted before the rename because Rename fails when the target
            ' name already exists.
            Kill(strTheProjectPath & "\" & PreviewPanelType(myIndex) & ".pty")
            Rename(strTheProjectPath & "\" & PreviewPanelType(myIndex) & "TMP.pty", strTheProjectPath & "\" & PreviewPanelType(myIndex) & ".pty")
        End If

        ' appending values to panel file
        FileOpen(FileNum, strTheProjectPath & "\" & PreviewPanelType(myIndex) & ".pty", OpenMode.Append)
        PrintLine(FileNum, "[Notes]")
        PrintLine(FileNum, "Notes_0=" & Text_Notes(myIndex, 0))
        PrintLine(FileNum, "Notes_1=" & Text_Notes(myIndex, 1))
        PrintLine(FileNum, "Notes_2=" & Text_Notes(myIndex, 2))

        FileClose(FileNum)

        Application.DoEvents()
        Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Loads page Index into every on-screen control. It fills the colour-text labels, shows the
    ''' panel image, the project and panel-type labels and the one-based page number in lblM, sets
    ''' mPrint.CurrentPage, fills the option grid, and loads the three notes. An empty label string
    ''' hides the matching label.
    ''' </summary>
    Public Sub PaintPage(ByVal Index As Short)

        Dim idx As Integer
        Dim mypagenum As Integer = Index

        ' Pass 0 reads the outside data with z = 0, and pass 1 reads the inside data with z = 1.
        For z As Integer = 0 To 1

            With mPrint
                If z = 0 Then  'Outside
                    For idx = 0 To 9
                        If .OutsideColorTextLabel(mypagenum, z, idx) <> "" Then
                            ColorText_Out(idx).Text = .OutsideColorTextLabel(mypagenum, z, idx)
                            ColorText_Out(idx).Top = .OutsideColorTextTop(mypagenum, z, idx)
                            ColorText_Out(idx).Visible = True
                        Else
                            ColorText_Out(idx).Visible = False
                        End If
                    Next

                Else            'Inside
                    For idx = 0 To 9
                        If .InsideColorTextLabel(mypagenum, z, idx) <> "" Then
                            ColorText_In(idx).Text = .InsideColorTextLabel(mypagenum, z, idx)
                            ColorText_In(idx).Top = .InsideColorTextTop(mypagenum, z, idx)
                            ColorText_In(idx).Visible = True
                        Else
                            ColorText_In(idx).Visible = False
                        End If
                    Next
                End If
            End With
        Next

        picPanelTypePreview.Image = PanelTypeBitmap(mypagenum)
        lblProjectName.Text = strTheProjectName
        lblPanelType.Text = PreviewPanelType(mypagenum)
        lblTypeDesc.Text = PreviewPanelTypeDescription(mypagenum)
        ' lblM shows the page as one-based, for example index 0 as 1. Handlers derive the current
        ' index as CInt(lblM.Text) - 1.
        lblM.Text = mypagenum + 1
        lblN.Text = SelectedListIndex
        mPrint.CurrentPage = mypagenum

        FillOptionGrid(mypagenum)

        ' lblM is updated before the notes are loaded so that the TextChanged handlers write each
        ' note back into this page's slot of Text_Notes, not the previous page's.
        For idx = 0 To 2
            TextNotes(idx).Text = Text_Notes(mypagenum, idx)
        Next


    End Sub
    ''' <summary>
    ''' Copies one note text box into Text_Notes for the page currently shown in lblM. With no
    ''' pages, it does nothing.
    ''' </summary>
    Private Sub RestorTextNotes(ByVal mycounter As Integer)

        If SelectedListIndex <= 0 Then
            Exit Sub
        End If

        Dim mypagenum As Integer = CInt(lblM.Text) - 1
        Text_Notes(mypagenum, mycounter) = TextNotes(mycounter).Text

    End Sub
    ''' <summary>
    ''' pageIndex is Static, so it keeps the current page between calls and starts at 0. pg is the
    ''' page whose notes SaveNotes writes before the move. Moving past the first or last page shows
    ''' a message, and nothing is saved or repainted. Each move repaints with PaintPage.
    ''' </summary>
    Private Sub NavigatePage(ByVal currentPage As String, ByVal pg As Short)

        Static pageIndex As Short

        'Save current page before moving
        Select Case currentPage
            Case "PrePage"
                If pageIndex <= 0 Then
                    MsgBox("This is the first page.", MsgBoxStyle.Information, "Print Preview")
                Else
                    SaveNotes(pg)
                    pageIndex -= 1
                    PaintPage(pageIndex)
                End If
            Case "NextPage"

                ' With one page, pageIndex 0 equals SelectedListIndex - 1, so NextPage and Last
                ' only show the last-page message.
                If pageIndex = SelectedListIndex - 1 Then
                    MsgBox("This is the last page.", MsgBoxStyle.Information, "Print Preview")
                Else
                    SaveNotes(pg)
                    pageIndex += 1
                    PaintPage(pageIndex)
                End If

            Case "Last"

                If pageIndex = SelectedListIndex - 1 Then
                    MsgBox("This is the last page.", MsgBoxStyle.Information, "Print Preview")
                Else
                    SaveNotes(pg)
                    pageIndex = SelectedListIndex - 1
                    PaintPage(pageIndex)
                End If
            Case "First"

                If pageIndex = 0 Then
                    MsgBox("This is the first page.", MsgBoxStyle.Information, "Print Preview")
                Else
                    SaveNotes(pg)
                    pageIndex = 0
                    PaintPage(0)
                End If

        End Select


    End Sub


    ''' <summary>
    ''' Enter or Down moves to the next note box and Up to the previous one; the first and last
    ''' boxes stay put at the ends. PageDown, PageUp, Home and End navigate pages and save the notes
    ''' of the page shown in lblM.
    ''' </summary>
    Private Sub TextBoxKeyDown(ByVal sender As TextBox, ByVal e As System.Windows.Forms.KeyEventArgs)

        Dim curentPage As Short = CShort(Me.lblM.Text) - 1

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then

            If sender Is Me.txtNote_1 Then
                txtNote_2.Focus()
            ElseIf sender Is Me.txtNote_2 Then
                Me.txtNote_3.Focus()
            End If

        ElseIf e.KeyCode = Keys.Up Then

            If sender Is Me.txtNote_2 Then
                txtNote_1.Focus()
            ElseIf sender Is Me.txtNote_3 Then
                txtNote_2.Focus()
            End If

        ElseIf e.KeyCode = Keys.PageDown Then

            NavigatePage("NextPage", curentPage)

        ElseIf e.KeyCode = Keys.PageUp Then

            NavigatePage("PrePage", curentPage)

        ElseIf e.KeyCode = Keys.Home Then

            NavigatePage("First", curentPage)

        ElseIf e.KeyCode = Keys.End Then

            NavigatePage("Last", curentPage)

        End If

    End Sub

    Private Sub txtNote_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNote_1.TextChanged
        ' Errors are ignored here, for example when lblM does not yet hold a number while notes
        ' change during loading.
        On Error Resume Next
        RestorTextNotes(0)

    End Sub

    Private Sub txtNote_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNote_2.TextChanged
        On Error Resume Next
        RestorTextNotes(1)
    End Sub
    Private Sub txtNote_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNote_3.TextChanged
        On Error Resume Next
        RestorTextNotes(2)

    End Sub
    Private Sub txtNote_1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNote_1.KeyDown
        ' Every note box handles its keys the same way: navigation first, then the width-based
        ' length limit.
        Call TextBoxKeyDown(txtNote_1, e)
        Call MaxTextLength(txtNote_1)
    End Sub
    Private Sub txtNote_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNote_1.LostFocus
        ' Clears any selection when the box loses focus.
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
    ''' Lets a note box take up to 100 characters, but once the measured text is wider than 375
    ''' pixels, MaxLength is clamped to the current length so that no more characters can be typed.
    ''' </summary>
    Private Sub MaxTextLength(ByVal sender As TextBox)
        sender.MaxLength = 100
        If TextSize(sender.Text, sender.Font.Name, sender.Font.Size).Width > 375 Then
            sender.MaxLength = Len(sender.Text)
        End If
    End Sub
    Private Function TextSize(ByVal txt As String, ByVal fnt_name As String, ByVal fnt_size As Single) As SizeF
        ' Builds a new font from only the name and size, so the measurement leaves out any style
        ' set on the text box.
        Using fnt As Font = New Font(fnt_name, fnt_size)
            Using grp As Graphics = Me.CreateGraphics()
                TextSize = grp.MeasureString(txt, fnt)
            End Using
        End Using

    End Function

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub mnuBitmap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBitmap.Click
        Cursor = Cursors.WaitCursor
        If Not Wait Then
            ' SaveAsBitmap runs only after the initial painting has finished; the wait cursor is
            ' shown either way.
            Call SaveAsBitmap()
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Paints each page in turn so that the grid holds that page's sorted rows, then copies the
    ''' cell values, row heights and column widths into the caches used when printing. DoEvents and
    ''' the half-second sleep come before the copy, so the grid is refreshed first. The final
    ''' PaintPage(0) leaves the screen on the first page, which matches NavigatePage's starting
    ''' pageIndex of 0.
    ''' </summary>
    Private Sub PaintAllPages()

        For idx As Short = 0 To SelectedListIndex - 1
            PaintPage(idx)
            System.Windows.Forms.Application.DoEvents()

            Threading.Thread.Sleep(500)
            Dim idy As Integer
            ' Same row count as FillOptionGrid uses, ItemCount + 1, so every grid row is read.
            OptionGridRows(idx) = mPrint.PanelOptionPreview(idx).ItemCount + 1
            For idy = 0 To OptionGridRows(idx) - 1
                OptionGridData(idx, 1, idy) = grdOption.Item(1, idy).Value
                OptionGridData(idx, 2, idy) = grdOption.Item(2, idy).Value
                OptionGridData(idx, 3, idy) = grdOption.Item(3, idy).Value
                OptionGridData(idx, 4, idy) = grdOption.Item(4, idy).Value
                OptionGridData(idx, 0, idy) = grdOption.Item(0, idy).Value
                OptionGridData(idx, 5, idy) = grdOption.Item(5, idy).Value
                OptionGridRowHeight(idx, idy) = grdOption.Rows(idy).Height
            Next
            OptionGridColWidth(idx, 0) = grdOption.Columns(0).Width
            OptionGridColWidth(idx, 1) = grdOption.Columns(1).Width
            OptionGridColWidth(idx, 2) = grdOption.Columns(2).Width
            OptionGridColWidth(idx, 3) = grdOption.Columns(3).Width
            OptionGridColWidth(idx, 4) = grdOption.Columns(4).Width
            OptionGridColWidth(idx, 5) = grdOption.Columns(5).Width
        Next
        PaintPage(0)
    End Sub

    Private Sub mnuFab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFab.Click

        If Wait Then
            Exit Sub
        End If
        With mnuFab
            ' The menu check state is the source of truth: it is flipped first and then copied
            ' into the flag. The layout is rebuilt because the legend panel's space moves to
            ' pnlType.
            .Checked = Not .Checked
            booShowFabricColorLegend = .Checked
            ShowFabricColor()
            ChangePagelayout()
        End With
    End Sub


    Private Sub mnuSurface_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSurface.Click
        If Wait Then
            Exit Sub
        End If
        With mnuSurface
            ' Like the legend toggle, hiding or showing the surface panel changes the heights and
            ' positions in ChangePagelayout.
            .Checked = Not .Checked
            boolShowSurfaceColor = .Checked
            ShowSurfaceColor()
            ChangePagelayout()
        End With

    End Sub


    Private Sub mnuPageNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPageNumber.Click
        If Wait Then
            Exit Sub
        End If
        With mnuPageNumber
            .Checked = Not .Checked
            boolShowPageNum = .Checked
        End With

        ' Only the page panel's visibility changes, so no relayout is needed.
        ShowPageNum()
    End Sub


    Private Sub mnuCharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCharge.Click
        If Wait Then
            Exit Sub
        End If
        With mnuCharge
            .Checked = Not .Checked
            boolShowcharge = .Checked
        End With

        ' Only shows or hides grid column 4; the layout is left unchanged.
        ShowCharges()
    End Sub


    Private Sub mnuNoteBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNoteBox.Click
        If Wait Then
            Exit Sub
        End If
        With mnuNoteBox
            .Checked = Not .Checked
            boolShowNote = .Checked
        End With

        ' The visibility is set before ChangePagelayout because the layout reads boolShowNote to
        ' size and place pnlOptions.
        showNoteTextBox()
        ChangePagelayout()

    End Sub


    Private Sub mnuSave_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        If Wait Then
            Exit Sub
        End If
        ' Saves the notes of the page currently shown in lblM.
        Dim curentPage As Short = CInt(lblM.Text) - 1
        SaveNotes(curentPage)

    End Sub


    Private Sub tbrPrint_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles tbrPrint.ItemClicked
        If Wait Then
            Exit Sub
        End If

        Dim curentPage As Short = CInt(lblM.Text) - 1
        ' Toolbar buttons are told apart by Tag; only "Save" and "X" are handled here, and any
        ' other tag is ignored.
        Dim buttonName As String = e.ClickedItem.Tag.ToString
        Select Case buttonName
            Case "Save"
                SaveNotes(curentPage)
            Case "X"
                Me.Close()


        End Select
    End Sub

    Private Sub Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Last.Click
        If Wait Then
            Exit Sub
        End If
        ' The four navigation buttons pass the index of the page currently shown, so its notes are
        ' saved before the move.
        NavigatePage("Last", CInt(lblM.Text) - 1)
    End Sub
    Private Sub First_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles First.Click

        If Wait Then
            Exit Sub
        End If
        NavigatePage("First", CInt(lblM.Text) - 1)
    End Sub
    Private Sub PrePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrePage.Click
        If Wait Then
            Exit Sub
        End If
        NavigatePage("PrePage", CInt(lblM.Text) - 1)
    End Sub

    Private Sub NextPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextPage.Click
        If Wait Then
            Exit Sub
        End If
        NavigatePage("NextPage", CInt(lblM.Text) - 1)
    End Sub

End Class
