' Lets the user export images of chosen panel types into an Excel worksheet, driving Excel through
' late-bound COM objects from CreateObject. The user first gets a workbook with New, or with Open
' or Exist, which browse for a file. Either path sets xlAPP and XlBOok, plus FilePath and txtBook,
' and txtBook in turn sets BookName. OK checks that at least one type is ticked, then scales each
' ticked image, puts it on the clipboard and pastes it down a column starting at Excel's active
' cell. Save writes the workbook to FilePath plus BookName. The state is shared with other code
' through variables such as xlAPP, BookName, SelectedRange and the PanelTypeDocument arrays.
Option Explicit On

Imports System.Windows.Forms

Public Class frmExportToExcel
    ''' <summary>
    ''' Reset to False on load and set True when Excel cannot be started or a workbook cannot be
    ''' created or opened.
    ''' </summary>
    Private ExcelError As Boolean
    ''' <summary>
    ''' Folder of the workbook, always ending in a separator, set by BrowseExcelFile or
    ''' CreateNewExcelWorkbook and joined with the book name by OpenExcelWorkbook and bntSave_Click.
    ''' </summary>
    Private FilePath As String
    ''' <summary>
    ''' Number of ticked panel types, recounted on every OK click.
    ''' </summary>
    Private selectedItem As Integer

    Private Sub bntClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntClose.Click
        Me.Close()
    End Sub

    Private Sub bntNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bntNew.Click
        Me.Cursor = Cursors.WaitCursor
        ' Open stays disabled after a new workbook is made until bntExist_Click enables it again.
        bntOpen.Enabled = False
        CreateNewExcelWorkbook()
        bntOk.Focus()
        ' Lets pending window messages run before the normal cursor comes back.
        Application.DoEvents()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Removes every "$" from an absolute cell address, one per pass, so "$B$3" becomes "B$3" and
    ''' then "B3", which is returned once no "$" is left.
    ''' </summary>
    Private Function GetSelectedRange(ByVal tmp As String) As String
        Dim IndexOf As Integer

        GetSelectedRange = ""
        Do
            IndexOf = tmp.IndexOf("$")
            If IndexOf >= 0 Then
                tmp = tmp.Remove(IndexOf, 1)
            Else
                GetSelectedRange = tmp
                Exit Do
            End If
        Loop
        Return GetSelectedRange
    End Function

    Private Sub bntOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bntOpen.Click
        Me.Cursor = Cursors.WaitCursor
        If BrowseExcelFile() Then
            OpenExcelWorkbook()
            bntOk.Focus()
            Application.DoEvents()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub bntExist_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bntExist.Click
        ' Runs the same browse-and-open path as the Open button once the button is enabled.
        bntOpen.Enabled = True
        bntOpen_Click(bntOpen, e)
    End Sub

    Private Function BrowseExcelFile() As Boolean
        Dim filestream As System.IO.Stream = Nothing
        Dim openFile As OpenFileDialog = New OpenFileDialog()
        Dim initPath As String
        Dim tmp As String
        Dim tmp2 As Integer

        With openFile
            .Title = "Browse for Excel file..."
            .Filter = "All Microsoft Office Excel Files (*.xls)|*.xls|All Files  (*.*)|*.*"
            .InitialDirectory = strTheProjectPath
            .DefaultExt = ".xls"
            If .ShowDialog() = DialogResult.OK Then
                ' InStrRev is 1-based, so for "C:\a\b.xls" it returns 5. Substring(5) gives
                ' "b.xls", and the first five characters give "C:\a\" with its trailing separator.
                tmp2 = InStrRev(.FileName, IO.Path.DirectorySeparatorChar)
                tmp = .FileName.Substring(tmp2)
                FilePath = New String(.FileName.ToCharArray(0, tmp2))
                ' Picking the book already named in txtBook leaves the function with its default
                ' False, so bntOpen_Click does not open it a second time.
                If tmp = txtBook.Text Then Exit Function
                Try
                    ' Opening the stream only tests that the file can be read; it is closed again
                    ' at once and not used further.
                    filestream = .OpenFile
                Catch ex As Exception
                    Application.DoEvents()
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Export to Excel - Error")
                    Return False
                End Try

                If Not filestream Is Nothing Then
                    txtBook.Text = tmp
                    filestream.Close()
                End If
                Return True
            Else
                Return False
            End If
        End With
    End Function

   
    Private Sub bntOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bntOk.Click
        Dim i As Integer

        ' Does nothing until a workbook name has come from New, Open or the text box.
        If BookName <> "" Then
            Me.Cursor = Cursors.WaitCursor
            selectedItem = 0
            With lstPanelTypes
                For i = 0 To lstPanelTypes.Items.Count - 1
                    If .GetItemChecked(i) Then
                        selectedItem = selectedItem + 1
                    End If
                Next
            End With
            If selectedItem = 0 Then
                MsgBox("No panel type was selected.", MsgBoxStyle.Information, "Export to Excel")
                Me.Cursor = Cursors.Default
                Exit Sub
            End If

            ExportToExcelApp()

            ' Copy PanelDocument_tmp() to PanelDocument before new resize action
            ' Otherwise PanelDocument will retain the last resized image on Excel worksheet
            For i = 0 To TypeIndex - 1
                PanelTypeDocument(i) = PanelTypeDocument_tmp(i)
            Next
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub ExportToExcelApp()

        Dim _HScrollBar As HScrollBar
        Dim counter As Integer
        Dim i As Integer
        Dim lastvalue As Object
        Dim tmpAlpha As String = ""
        Dim tmpNumeric As String = ""

        Dim SizeSelected As String
        ' Drops the last character of the size text, which cmbSize_LostFocus makes a "%", so "75%"
        ' becomes "75". The next line divides that string by 100 through implicit conversion to
        ' give a scale of 0.75.
        SizeSelected = New String(cmbSize.Text.ToCharArray(0, Len(cmbSize.Text) - 1))
        SizeSelected = SizeSelected / 100

        'selected range
        Try

            ' Uses whichever workbook and sheet are active in Excel at this moment and refreshes
            ' BookName and SheetName from them. A failure here, such as xlAPP being Nothing, shows
            ' a message and stops the export.
            XlBOok = xlAPP.ActiveWorkbook
            XlSheet = XlBOok.ActiveSheet
            BookName = XlBOok.Name
            SheetName = XlSheet.Name

            ' The active cell, for example "$B$3", becomes the plain anchor "B3" for the first
            ' paste.
            SelectedRange = GetSelectedRange(xlAPP.ActiveCell.Address)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Export to Excel - Error")
            Exit Sub
        End Try

        For i = 0 To lstPanelTypes.Items.Count - 1
            If lstPanelTypes.GetItemChecked(i) Then
                counter = counter + 1
                ' Each image is rebuilt from the untouched copy in PanelTypeDocument_tmp, so the
                ' scale is applied to the original and not to an earlier resized image.
                PanelTypeDocument(i) = cPnl.ResizedBitmap(SizeSelected, PanelTypeDocument_tmp(i))
                Clipboard.SetDataObject(PanelTypeDocument(i))

                Try
                    ' Splits the anchor into letters and digits one character at a time, so "B3"
                    ' gives tmpAlpha "B" and tmpNumeric "3". After the paste the anchor becomes
                    ' "B4", putting each ticked panel's anchor one row below the previous one in
                    ' the same column.
                    For j As Integer = 0 To SelectedRange.Length - 1

                        ' Strip off any nondigits from highest cell reference
                        If Not IsNumeric(SelectedRange.Substring(j, 1)) Then
                            tmpAlpha = tmpAlpha & SelectedRange.Substring(j, 1)
                            tmpAlpha = tmpAlpha.Trim
                        Else
                            tmpNumeric = tmpNumeric & SelectedRange.Substring(j, 1)
                            tmpNumeric = tmpNumeric.Trim
                        End If
                    Next
                    XlSheet.Range(SelectedRange).Select()


                    ' Pastes the clipboard bitmap at the cell selected just before.
                    XlSheet.PasteSpecial("Bitmap")


                    ' Start next column at row specified
                    SelectedRange = tmpAlpha & CInt(tmpNumeric) + 1
                    ' Clearing both parts makes the next ticked item's split start empty;
                    ' concatenating onto Nothing acts as an empty string.
                    tmpAlpha = Nothing
                    tmpNumeric = Nothing
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Export to Excel - Error")
                    Exit Sub
                End Try
            End If
        Next i
        If counter = 0 Then
            MsgBox("Select a panel type to export", MsgBoxStyle.Information, "Export to Excel")
        End If


    End Sub


    Private Sub bntSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bntSave.Click
        ' String comparison, true for any non-empty book name.
        If BookName > "" Then
            Me.Cursor = Cursors.WaitCursor
            Dim strFullNameOfFile As String
            Try

                strFullNameOfFile = FilePath & BookName

                xlAPP.DisplayAlerts = False
                ' FilePath ends in a separator, so this builds the full path. An existing .xls is
                ' saved in place, and otherwise SaveAs creates the file.
                If System.IO.File.Exists(strFullNameOfFile) Then
                    ' The form drops TopMost only for the Save call and is set back to True
                    ' afterwards.
                    Me.TopMost = False
                    xlAPP.ActiveWorkbook.Save()
                    Application.DoEvents()
                    Me.TopMost = True
                Else
                    xlAPP.ActiveWorkbook.SaveAs(strFullNameOfFile)

                End If
                bntOk.Focus()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Export to Excel - Error")
            End Try
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub txtbook_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBook.TextChanged
        BookName = Trim(txtBook.Text)
    End Sub

    Private Sub cmbSize_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSize.LostFocus
        ' Guarantees the trailing "%" that ExportToExcelApp strips before dividing by 100.
        If cmbSize.Text.IndexOf("%") < 0 Then
            cmbSize.Text = cmbSize.Text & "%"
        End If
        cmbSize.Text = Trim(cmbSize.Text)
        UpdateCombobox(cmbSize)
    End Sub

    Private Sub bntOk_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bntOk.MouseMove
        On Error Resume Next
        ' Hovering over OK copies the active workbook's name into txtBook, which also updates
        ' BookName. Errors, such as having no Excel instance or no open workbook, are ignored.
        txtBook.Text = xlAPP.ActiveWorkbook.Name
    End Sub

    Private Sub frmExportExcel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'If the form is called from menu Tools>Export to Excel, 
        'then the BookName will be ""and will be selected in the panel 
        'Otherwise the form is called from ToolBar, then BookName 
        'will already be selected in the panel before the form actives.
        ExcelError = False

        lstPanelTypes.Items.Clear()
        For i As Integer = 0 To TypeIndex - 1
            lstPanelTypes.Items.Add(PanelTypeName(i))
        Next
        ' The current page's panel type starts selected and ticked, so OK exports it unless the
        ' user unticks it.
        lstPanelTypes.SetSelected(CurrentPage, True)
        lstPanelTypes.SetItemChecked(CurrentPage, True)
        
    End Sub

    ''' <summary>
    ''' Starts Excel when it is not running yet, so both New and Open work on xlAPP.
    ''' </summary>
    Private Function GetExcel() As Boolean
        Try
            ' An existing instance is reused, so New and Open act on the same Excel process, and
            ' the window is made visible.
            If xlAPP Is Nothing Then xlAPP = CreateObject("Excel.Application")
            xlAPP.Visible = True
            DetectExcel = True
            Return True
        Catch ex As Exception
            ExcelError = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Export to Excel - Error")
            Return False
        End Try
    End Function

    Private Sub CreateNewExcelWorkbook()
        If Not GetExcel() Then Exit Sub
        Try
            XlBOok = xlAPP.Workbooks.Add()
            XlSheet = XlBOok.ActiveSheet
            ' A new workbook is saved into the project folder under its own name.
            FilePath = strTheProjectPath & "\"
            ' Setting the text fires txtbook_TextChanged, which copies the name into BookName.
            txtBook.Text = XlBOok.Name
        Catch ex As Exception
            ExcelError = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Export to Excel - Error")
        End Try
    End Sub

    Private Sub OpenExcelWorkbook()
        If Not GetExcel() Then Exit Sub
        Try
            ' BrowseExcelFile has set FilePath and txtBook to the file picked.
            XlBOok = xlAPP.Workbooks.Open(FilePath & txtBook.Text)
            XlSheet = XlBOok.ActiveSheet
        Catch ex As Exception
            ExcelError = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Export to Excel - Error")
        End Try
    End Sub

    Private Sub InitializeCtrls()

    End Sub

End Class
