' Lays out and draws a panel-type printout onto a Graphics supplied by the caller: a page number,
' an optional surface image, a colour legend, a panel-type picture with its info lines, a grid
' copied from a DataGridView, and notes. Calculate measures the grid once and splits its visible
' columns into bands that fit the printable width. DrawDataGridView then prints rows band by band
' and returns True while more pages are needed. All drawing methods share the CurrentX/CurrentY
' cursor, so each page starts with DrawPageNumber, which resets CurrentY to the top margin, and
' the later Draw calls stack below it in call order. Paging position lives in the shared fields
' PageNumber and CurrentRow, which the constructor resets.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Math
Imports System.Drawing.Imaging

Friend Class cPrintPreview

    Private TheDataGridView As DataGridView
    Private ThePrintDocument As System.Drawing.Printing.PrintDocument

    Private IsCenterOnPage As Boolean
    Private IsWithPaging As Boolean

    ''' <summary>
    ''' Shared by all instances. The constructor resets it to 0 and DrawPageNumber increments it;
    ''' Calculate does its measuring only while it is still 0.
    ''' </summary>
    Private Shared PageNumber As Integer
    ''' <summary>
    ''' Page size in PaperSize units (hundredths of an inch), already swapped for landscape in the
    ''' constructor.
    ''' </summary>
    Private PageWidth As Integer
    Private PageHeight As Integer
    Private LeftMargin As Integer
    Private TopMargin As Integer
    Private RightMargin As Integer
    Private BottomMargin As Integer
    Public CurrentY As Single
    Public CurrentX As Single
    Private RowHeaderHeight As Single
    Private RowsHeight As ArrayList
    ''' <summary>
    ''' Filled by Calculate and indexed by column number only while the columns are being split into
    ''' bands.
    ''' </summary>
    Private ColumnsWidth As ArrayList
    Private TheDataGridViewWidth As Single
    ''' <summary>
    ''' Column bands: each entry is an Integer array {first column, end column exclusive} for one
    ''' page width. mColumnPointsWidth holds the summed width of the same band at the same position.
    ''' </summary>
    Private mColumnPoints As ArrayList
    Private mColumnPointsWidth As ArrayList
    ''' <summary>
    ''' Index of the band being printed. XPosition, DrawHeader and DrawRows all read it, and
    ''' DrawRows advances it after a band's last row.
    ''' </summary>
    Private mColumnPoint As Integer
    ''' <summary>
    ''' Next grid row to print. It is shared by all instances and kept between DrawRows calls, so a
    ''' page resumes where the previous one stopped.
    ''' </summary>
    Private Shared CurrentRow As Integer = 0
    Dim Fnt As New System.Drawing.Font("Arial", 8.25, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point) ' used in page footer
    ''' <summary>
    ''' Width of the boxes drawn around the surface image, the legend and the panel picture, and the
    ''' length of the note rules, in page units.
    ''' </summary>
    Dim TheTypeViewWidth As Single = 500
    ''' <summary>
    ''' Captures the page geometry once from the document's default settings, so changes made to
    ''' those settings after construction are not seen. It also zeroes the shared page and row
    ''' counters.
    ''' </summary>
    Public Sub New(ByRef aDataGridView As DataGridView, ByRef aPrintDocument As PrintDocument,
                   ByVal CenterOnPage As Boolean, ByVal WithPaging As Boolean)

        TheDataGridView = aDataGridView
        ThePrintDocument = aPrintDocument
        IsCenterOnPage = CenterOnPage
        IsWithPaging = WithPaging
        PageNumber = 0
        RowsHeight = New ArrayList
        ColumnsWidth = New ArrayList
        mColumnPoints = New ArrayList
        mColumnPointsWidth = New ArrayList
        ' PaperSize is given in portrait orientation, so in landscape its width and height are
        ' swapped; for example, 850 x 1100 becomes 1100 x 850.
        If ThePrintDocument.DefaultPageSettings.Landscape = False Then
            PageWidth = ThePrintDocument.DefaultPageSettings.PaperSize.Width
            PageHeight = ThePrintDocument.DefaultPageSettings.PaperSize.Height
        Else
            PageHeight = ThePrintDocument.DefaultPageSettings.PaperSize.Width
            PageWidth = ThePrintDocument.DefaultPageSettings.PaperSize.Height
        End If
        LeftMargin = ThePrintDocument.DefaultPageSettings.Margins.Left
        TopMargin = ThePrintDocument.DefaultPageSettings.Margins.Top
        RightMargin = ThePrintDocument.DefaultPageSettings.Margins.Right
        BottomMargin = ThePrintDocument.DefaultPageSettings.Margins.Bottom
        CurrentRow = 0
        CurrentY = 0
        CurrentX = 0

    End Sub

    ''' <summary>
    ''' Sizes each visible column as the widest of its header text, its on-screen width and every
    ''' cell's trimmed text, plus 8 for padding. It then groups the columns into bands no wider than
    ''' the printable width. It must run before DrawDataGridView, which indexes the bands it builds.
    ''' </summary>
    Public Sub Calculate(ByVal g As Graphics)
        If PageNumber = 0 Then
            Dim Row As Integer
            Dim Column As Integer
            Dim ColumnIndex As Integer
            Dim FirstColumn As Integer
            Dim TheDataGridViewWidthForPrint As Single
            Dim size As SizeF = New SizeF
            Dim HeaderFont As System.Drawing.Font
            Dim CurrentWidth As Single
            Dim ScreenColumnWidth As Single

            TheDataGridViewWidth = 0
            For Column = 0 To TheDataGridView.Columns.Count - 1
                If TheDataGridView.Columns(Column).Visible = True Then
                    HeaderFont = TheDataGridView.ColumnHeadersDefaultCellStyle.Font
                    If HeaderFont Is Nothing Then
                        HeaderFont = TheDataGridView.DefaultCellStyle.Font
                    End If
                    ' The measured header size also sets RowHeaderHeight here, but DrawHeader
                    ' later replaces that value with the grid's ColumnHeadersHeight.
                    size = g.MeasureString(TheDataGridView.Columns(Column).HeaderText, HeaderFont)
                    CurrentWidth = size.Width

                    ' The column's on-screen width is used as a minimum.
                    ScreenColumnWidth = TheDataGridView.Columns(Column).Width

                    If CurrentWidth < ScreenColumnWidth Then
                        CurrentWidth = ScreenColumnWidth
                    End If
                    RowHeaderHeight = size.Height
                    For Row = 0 To TheDataGridView.Rows.Count - 1
                        HeaderFont = TheDataGridView.Rows(Row).DefaultCellStyle.Font
                        If HeaderFont Is Nothing Then
                            HeaderFont = TheDataGridView.DefaultCellStyle.Font
                        End If
                        RowsHeight.Add((TheDataGridView.Rows(Row).Height + 2))

                        If TheDataGridView.Rows(Row).Cells(Column).Value <> Nothing Then
                            size = g.MeasureString(TheDataGridView.Rows(Row).Cells(Column).Value.ToString().Trim, HeaderFont)
                        End If
                        ' A cell can only widen the column. For example, a header of 60, a screen
                        ' width of 100 and a longest cell of 140 give 140 + 8 = 148.
                        If size.Width > CurrentWidth Then
                            CurrentWidth = size.Width
                        End If
                    Next
                    CurrentWidth += 8
                    ' ColumnsWidth gets one entry per column, in column order; hidden columns get 0.
                    ColumnsWidth.Add(CurrentWidth)
                    If TheDataGridView.Columns(Column).Visible = True Then
                        TheDataGridViewWidth += CurrentWidth
                    End If
                Else
                    ColumnsWidth.Add(0.0F)
                End If
            Next

            ' FirstColumn becomes the first visible column and ColumnIndex one past the last
            ' visible column. With no visible column they stay 0 and Columns.Count, so the single
            ' band spans every column but draws nothing.
            FirstColumn = 0
            For ColumnIndex = 0 To TheDataGridView.Columns.Count - 1
                If TheDataGridView.Columns(ColumnIndex).Visible = True Then
                    FirstColumn = ColumnIndex
                    Exit For
                End If
            Next
            ColumnIndex = TheDataGridView.Columns.Count
            For LastIndex As Integer = (TheDataGridView.Columns.Count - 1) To 0 Step -1
                If TheDataGridView.Columns(LastIndex).Visible = True Then
                    ColumnIndex = LastIndex + 1
                    Exit For
                End If
            Next
            TheDataGridViewWidthForPrint = TheDataGridViewWidth
            Dim PrintWidth As Single = PageWidth - LeftMargin - RightMargin
            ' This loop will determine the columns showen ON this page
            If TheDataGridViewWidth > PrintWidth Then
                TheDataGridViewWidthForPrint = 0
                For Column = 0 To TheDataGridView.Columns.Count - 1
                    If TheDataGridView.Columns(Column).Visible = True Then
                        TheDataGridViewWidthForPrint += ColumnsWidth(Column)
                        If TheDataGridViewWidthForPrint > PrintWidth Then
                            TheDataGridViewWidthForPrint -= ColumnsWidth(Column)
                            mColumnPoints.Add(New Integer() {FirstColumn, ColumnIndex})
                            mColumnPointsWidth.Add(TheDataGridViewWidthForPrint)
                            FirstColumn = Column
                            TheDataGridViewWidthForPrint = CSng(ColumnsWidth(Column))
                        End If
                    End If
                    ' ColumnIndex trails the loop, so when a column overflows, the band just
                    ' closed ends (exclusive) at that column.
                    ColumnIndex = Column + 1
                Next


            End If
            ' The final band is always added, so there is at least one band even when everything
            ' fits on one page.
            mColumnPoints.Add(New Integer() {FirstColumn, ColumnIndex})
            mColumnPointsWidth.Add(TheDataGridViewWidthForPrint)
            mColumnPoint = 0
        End If

    End Sub

    ''' <summary>
    ''' Left edge for every block on the page. It is LeftMargin, or when centring, half the space
    ''' left after the current band's width; for example, (850 - 100 - 100 - 300) / 2 = 175. It
    ''' reads the current band, so Calculate must have run first.
    ''' </summary>
    Private Function XPosition() As Single
        Return IIf(IsCenterOnPage = True, (PageWidth - RightMargin - LeftMargin - mColumnPointsWidth.Item(mColumnPoint)) / 2, LeftMargin)
    End Function

    ''' <summary>
    ''' Starts every page by putting CurrentY back at the top margin. With paging on, it counts the
    ''' page, writes "Page n" right-aligned 20 units inside the right margin, and moves below that
    ''' line. Without paging, PageNumber stays 0.
    ''' </summary>
    Public Sub DrawPageNumber(ByVal g As Graphics)

        CurrentY = TopMargin
        If IsWithPaging = True Then
            PageNumber += 1
            Dim PageString As String = "Page " & PageNumber.ToString
            Using myFont As New Font("Tahoma", 8, FontStyle.Regular, GraphicsUnit.Point), pageBrush As New SolidBrush(Color.Black)
                g.DrawString(PageString, myFont, pageBrush, PageWidth - RightMargin - g.MeasureString(PageString, myFont).Width - 20, CurrentY)
                CurrentY += g.MeasureString(PageString, myFont).Height
            End Using

        End If

    End Sub

    ''' <summary>
    ''' Draws mDeclare.surfaceImage at the band's left edge, boxes it TheTypeViewWidth wide and 5
    ''' units taller than the image, then moves CurrentY past the box.
    ''' </summary>
    Public Sub DrawSurfaceImage(ByVal g As Graphics, ByVal showSurface As Boolean)

        If showSurface = True Then
            CurrentX = XPosition()
            g.DrawImage(mDeclare.surfaceImage, CurrentX, CurrentY)
            Dim rectangle As New Rectangle(CurrentX, CurrentY, TheTypeViewWidth, (mDeclare.surfaceImage.Height + 5))
            g.DrawRectangle(Pens.Black, rectangle)
            CurrentY += CInt(mDeclare.surfaceImage.Height + 5)
        End If


    End Sub

    ''' <summary>
    ''' Boxes a 40-unit-high area and writes the first two entries of mDeclare.ColorLegend_Text
    ''' inside it, one per line. CurrentY ends 3 units plus the two measured line heights lower,
    ''' which is not necessarily the box's bottom.
    ''' </summary>
    Public Sub DrawFabricLedgend(ByVal g As Graphics, ByVal showLedgend As Boolean)

        If showLedgend = True Then
            CurrentX = XPosition()
            Dim myFont As New Font("Vrinda", 11.25, FontStyle.Regular, GraphicsUnit.Point)
            Dim rectangle As New Rectangle(CurrentX, CurrentY, TheTypeViewWidth, 40)
            g.DrawRectangle(Pens.Black, rectangle)
            CurrentY += 3
            For i = 0 To 1
                g.DrawString(mDeclare.ColorLegend_Text(i).Text, myFont, Brushes.Black, CurrentX, CurrentY)
                CurrentY += g.MeasureString(mDeclare.ColorLegend_Text(i).Text, myFont).Height + 1
            Next
            myFont.Dispose()
        End If

    End Sub


    ''' <summary>
    ''' Draws the panel-type bitmap for Index in a box 70 units taller than the image, leaving room
    ''' for the info lines DrawPanelInfo writes below it. When the bitmap is Nothing, nothing is
    ''' drawn and CurrentY is unchanged.
    ''' </summary>
    Public Sub DrawPanelType(ByVal g As System.Drawing.Graphics, ByVal Index As Integer, ByVal showTypeNum As Boolean)

        If mDeclare.PanelTypeDocument(Index) Is Nothing Then Return
        CurrentX = XPosition()


        Dim rectangle As New Rectangle(CurrentX, CurrentY, TheTypeViewWidth, mDeclare.PanelTypeDocument(Index).Height + 70)
        g.DrawRectangle(Pens.Black, rectangle)

        ' When centring, the image sits in the middle of the TheTypeViewWidth box; for example, a
        ' 300-wide image gets (500 - 300) / 2 = 100 units of indent. Otherwise the indent is a
        ' fixed 5.
        If IsCenterOnPage = True Then
            CurrentX += (TheTypeViewWidth - mDeclare.PanelTypeDocument(Index).Width) / 2
        Else
            CurrentX += 5
        End If
        CurrentY += 1
        g.DrawImage(mDeclare.PanelTypeDocument(Index), CurrentX, CurrentY + 2)


        ' Moves 1 + height + 15 below the box top, so DrawPanelInfo's lines fall inside the lower
        ' part of the box.
        CurrentY += CInt(mDeclare.PanelTypeDocument(Index).Height + 15)
        DrawPanelInfo(g, Index, showTypeNum)

    End Sub

    ''' <summary>
    ''' With showType set, this reads PanelTypeDocument(Index).Width, so that bitmap must exist. The
    ''' type number shown is Index + 1.
    ''' </summary>
    Public Sub DrawPanelInfo(ByVal g As Graphics, ByVal Index As Integer, ByVal showType As Boolean)
        CurrentX = XPosition()
        If showType = True Then
            ' The type counter is drawn to the right of the image at the height of the first info
            ' line, so it does not move CurrentY.
            g.DrawString("Type " & CStr(Index + 1) & " of " & CStr(mDeclare.SelectedListIndex), Fnt, Brushes.Black, CurrentX + mDeclare.PanelTypeDocument(Index).Width + 30, CurrentY)
        End If
        CurrentX += 5
        g.DrawString("Panel Type: " & mDeclare.PanelTypeName(Index), Fnt, Brushes.Black, CurrentX, CurrentY)
        ' Every info line advances by the measured height of the type name in Fnt plus a gap,
        ' which gives equal spacing. The last gap is 5, to separate the block from what follows.
        CurrentY += g.MeasureString(mDeclare.PanelTypeName(Index), Fnt).Height + 1
        g.DrawString("Type Description: " & mDeclare.PanelTypeDescription(Index), Fnt, Brushes.Black, CurrentX, CurrentY)
        CurrentY += g.MeasureString(mDeclare.PanelTypeName(Index), Fnt).Height + 1
        g.DrawString("Project Name: " & mDeclare.strTheProjectName, Fnt, Brushes.Black, CurrentX, CurrentY)
        CurrentY += g.MeasureString(mDeclare.PanelTypeName(Index), Fnt).Height + 5

    End Sub
    ' draw a heading for every column
    Private Sub DrawHeader(ByVal g As Graphics, ByVal index As Integer)

        ' DRAW GRID HEADER --------------------------------------------
        Try

            Dim ColumnIndex As Integer
            Dim HeaderCellWidth As Single
            Dim HeaderFont As System.Drawing.Font
            Dim sf As StringFormat
            Dim col As RectangleF

            ' The header starts at the same left edge as the rows in DrawRows, so header cells and
            ' data cells line up column for column.
            CurrentX = XPosition()
            ' Header height comes from the on-screen grid, replacing the height Calculate
            ' measured.
            RowHeaderHeight = TheDataGridView.ColumnHeadersHeight
            Dim HeaderTextColor As Color = TheDataGridView.ColumnHeadersDefaultCellStyle.ForeColor
            ' An empty header colour falls back to the grid's default cell colours, and the
            ' background below does the same.
            If HeaderTextColor.IsEmpty Then
                HeaderTextColor = TheDataGridView.DefaultCellStyle.ForeColor
            End If
            Dim ForeColorBrush As New SolidBrush(HeaderTextColor)

            Dim HeaderBackground As Color = TheDataGridView.ColumnHeadersDefaultCellStyle.BackColor
            If HeaderBackground.IsEmpty Then
                HeaderBackground = TheDataGridView.DefaultCellStyle.BackColor
            End If


            Dim aBoxBrush As New SolidBrush(HeaderBackground) 'color of the background
            Dim pen As New Pen(TheDataGridView.GridColor, 1)

            HeaderFont = TheDataGridView.ColumnHeadersDefaultCellStyle.Font
            If HeaderFont Is Nothing Then
                HeaderFont = TheDataGridView.DefaultCellStyle.Font
            End If
            sf = New StringFormat()
            sf.Trimming = StringTrimming.Word
            sf.FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.LineLimit Or StringFormatFlags.NoClip


            ' Only the current band's columns are drawn, and hidden ones inside it take no space.
            ' Widths come from OptionGridColWidth for the same index DrawRows uses, not from
            ' ColumnsWidth, so header and cell widths stay equal.
            For ColumnIndex = mColumnPoints.Item(mColumnPoint).GetValue(0) To CInt(mColumnPoints.Item(mColumnPoint).GetValue(1)) - 1
                If TheDataGridView.Columns(ColumnIndex).Visible = True Then

                    HeaderCellWidth = OptionGridColWidth(index, ColumnIndex)
                    ' Alignment is chosen by enum name: any DataGridViewContentAlignment
                    ' containing Right maps to Far, Center maps to Center, and everything else
                    ' maps to Near. Vertical placement is not taken from the style.
                    If TheDataGridView.ColumnHeadersDefaultCellStyle.Alignment.ToString.Contains("Right") Then
                        sf.Alignment = StringAlignment.Far
                    ElseIf TheDataGridView.ColumnHeadersDefaultCellStyle.Alignment.ToString.Contains("Center") Then
                        sf.Alignment = StringAlignment.Center
                    Else
                        sf.Alignment = StringAlignment.Near
                    End If
                    Dim rectangle As New RectangleF(CurrentX, CurrentY, HeaderCellWidth, RowHeaderHeight)
                    g.FillRectangle(aBoxBrush, rectangle)
                    col = New RectangleF(CurrentX, CurrentY, HeaderCellWidth, RowHeaderHeight)
                    g.DrawString(TheDataGridView.Columns(ColumnIndex).HeaderText, HeaderFont, ForeColorBrush, col, sf)

                    ' A border is drawn unless the grid hides header borders, and it is always
                    ' black rather than the grid colour.
                    If TheDataGridView.ColumnHeadersBorderStyle <> DataGridViewHeaderBorderStyle.None Then
                        g.DrawRectangle(Pens.Black, CurrentX, CurrentY, HeaderCellWidth, RowHeaderHeight)
                    End If

                    CurrentX += HeaderCellWidth
                End If
            Next
            ForeColorBrush.Dispose()
            aBoxBrush.Dispose()
            pen.Dispose()

            ' Header height is added only after all cells are drawn. An exception shows a message
            ' box and leaves CurrentY where it was, so the rows start on the same line.
            CurrentY += RowHeaderHeight

        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Information, "draw grid header")
        End Try
    End Sub

    ''' <summary>
    ''' Prints the current band from CurrentRow, header first. It returns True when another page is
    ''' needed: either the page filled before the last row, or this band is finished and another
    ''' band remains, which starts from row 0. It returns False after the last band's last row, with
    ''' mColumnPoint and CurrentRow back at 0, so the layout can be printed again.
    ''' </summary>
    Private Function DrawRows(ByVal g As Graphics, ByVal index As Integer, ByVal gridCols As Integer, ByVal gridRows As Integer) As Boolean

        DrawHeader(g, index)

        Dim Column As Integer
        Dim CurrentCellWidth As Single

        Dim NextCell As Single


        Dim pen As New Pen(TheDataGridView.GridColor, 1)
        Dim sf As New StringFormat
        sf.Trimming = StringTrimming.Word
        sf.FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.LineLimit

        Dim CellFont As System.Drawing.Font
        Dim ForeColor As System.Drawing.Color
        Dim br As SolidBrush
        Dim back As SolidBrush
        Dim BoxColor As Color
        Dim col As RectangleF

        ' gridRows, not the grid's own row count, limits the rows printed, and CurrentRow carries
        ' over between calls.
        While gridRows > CurrentRow
            CellFont = TheDataGridView.DefaultCellStyle.Font
            ForeColor = TheDataGridView.DefaultCellStyle.ForeColor
            br = New SolidBrush(ForeColor)
            BoxColor = Color.White
            back = New SolidBrush(BoxColor)

            Dim b As New SolidBrush(BoxColor) 'color of the background

            NextCell = XPosition()
            ' Each row's background spans the whole band width before its cells are drawn over it.
            Dim rectangle As New RectangleF(NextCell, CurrentY, CSng(mColumnPointsWidth.Item(mColumnPoint)), OptionGridRowHeight(index, CurrentRow))
            If CurrentRow Mod 2 = 0 Then
                g.FillRectangle(back, rectangle)
            Else
                g.FillRectangle(b, rectangle)
            End If
            For Column = mColumnPoints.Item(mColumnPoint).GetValue(0) To CInt(mColumnPoints.Item(mColumnPoint).GetValue(1)) - 1
                If TheDataGridView.Columns(Column).Visible = True Then

                    If TheDataGridView.Columns(Column).DefaultCellStyle.Alignment.ToString.Contains("Right") Then
                        sf.Alignment = StringAlignment.Far
                    ElseIf TheDataGridView.Columns(Column).DefaultCellStyle.Alignment.ToString.Contains("Center") Then
                        sf.Alignment = StringAlignment.Center
                    Else
                        sf.Alignment = StringAlignment.Near
                    End If
                    CurrentCellWidth = OptionGridColWidth(index, Column)
                    col = New RectangleF(NextCell, CurrentY, CurrentCellWidth, CSng(OptionGridRowHeight(index, CurrentRow)))
                    ' Cell text and row height come from OptionGridData and OptionGridRowHeight
                    ' for this index. The DataGridView supplies only the columns, their visibility
                    ' and alignment, and the styling.
                    g.DrawString(OptionGridData(index, Column, CurrentRow), CellFont, br, col, sf)
                    If TheDataGridView.CellBorderStyle <> DataGridViewCellBorderStyle.None Then
                        g.DrawRectangle(pen, NextCell, CurrentY, CurrentCellWidth, OptionGridRowHeight(index, CurrentRow))
                    End If
                    NextCell += CurrentCellWidth

                End If
            Next
            br.Dispose()
            back.Dispose()
            b.Dispose()

            CurrentY += OptionGridRowHeight(index, CurrentRow)
            ' The limit is the bottom of the printable area, e.g. 1100 − 100 = 1000. The row that crosses
            ' it is already drawn, so CurrentRow steps past it before returning.
            If CInt(CurrentY) > (PageHeight - BottomMargin) AndAlso CurrentRow + 1 < gridRows Then
                CurrentRow += 1
                pen.Dispose()
                Return True
            End If
            CurrentRow += 1
        End While
        pen.Dispose()
        ' Band finished, so rows restart at 0 for the next band.
        CurrentRow = 0
        mColumnPoint += 1
        If mColumnPoint = mColumnPoints.Count Then
            mColumnPoint = 0
            Return False
        End If

        Return True


    End Function

    ''' <summary>
    ''' Per-page entry point. Any exception shows a message and returns False, which ends paging
    ''' instead of propagating to the caller.
    ''' </summary>
    Public Function DrawDataGridView(ByRef g As Graphics, index As Integer, GridCols As Integer, GridRows As Integer) As Boolean

        Try
            Return DrawRows(g, index, GridCols, GridRows)

        Catch ex As Exception
            MsgBox(ex.Message.ToString & vbCr & ex.ToString, MsgBoxStyle.Information, "Error print grid")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the three notes stored for index one under another, 20 units apart. A
    ''' TheTypeViewWidth-long rule is drawn beneath each of the first two.
    ''' </summary>
    Public Sub DrawNotes(ByVal g As Graphics, ByVal showNote As Boolean, ByVal index As Integer)
        If showNote = True Then
            CurrentX = XPosition()
            CurrentY += 5
            For i = 0 To 2
                g.DrawString(mDeclare.Notes(index, i), Fnt, Brushes.Black, CurrentX, CurrentY)
                CurrentY += 20
                If i <> 2 Then
                    g.DrawLine(Pens.Black, CurrentX, CurrentY, CurrentX + TheTypeViewWidth, CurrentY)
                    CurrentY += 1
                End If
            Next
        End If


    End Sub

End Class
