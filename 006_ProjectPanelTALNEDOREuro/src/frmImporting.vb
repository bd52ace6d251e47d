' Lets the user pick panel types to import from an import file, and preloads that file's related
' catalog tables into shared string arrays. Loading clears the shared selection state and arrays,
' lists each panel type name in a checked list, runs one query per table through
' cXpressPanelTypeData and copies each result table into a column-by-row array. List and menu
' events set a flag that a timer polls to enable the Import button. Closing reports the outcome
' through shared globals: ImportPanelTypeName and ImportPanelTypeIndex after Import, or Cancel
' while the index is still -1.
Imports System.Data
Imports System.Data.OleDb

Imports ProjectPanelTALNEDOR_Euro.cXpressPanelTypeData
Public Class frmImporting
    ''' <summary>
    ''' Set when at least one item is known to be ticked. tmChecker reads it to enable or disable
    ''' Import, and the list handler, Import, Select All and Clear All write it.
    ''' </summary>
    Private Checked As Boolean


    ''' <summary>
    ''' Resetting the shared results here means a close without Import leaves ImportPanelTypeIndex
    ''' at -1, which FormClosed turns into Cancel. Since the arrays start as Nothing, the later
    ''' ReDim Preserve calls allocate them fresh.
    ''' </summary>
    Private Sub frmImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ImportPanelTypeName = Nothing
        ImportPanelTypeIndex = -1
        PanelFrameData = Nothing
        PanelToptrimData = Nothing
        PanelElementData = Nothing
        PanelToptrimOptionData = Nothing
        PanelFrameOptionData = Nothing
        PanelTypeElementOptionData = Nothing
        PanelAddOnData = Nothing
        PanelAddOnOPtionData = Nothing

        DisplayPanelFrameTypes()
    End Sub

    ''' <summary>
    ''' Fills the list from the first column of the panelTypes rows, in row order, so list index i
    ''' matches row i of dsPanelTypes and of PanelFrameData. It then queries the other tables of
    ''' importFileName for CatalogCode and copies all eight tables into arrays.
    ''' </summary>
    Private Sub DisplayPanelFrameTypes()
        Dim dr As DataRow

        chklstPanelType.Items.Clear()
        For Each dr In dsPanelTypes.Tables("panelTypes").Rows
            chklstPanelType.Items.Add(dr.Item(0).ToString)
        Next
        ' Each query runs on a newly constructed cXpressPanelTypeData over the same
        ' importFileName, held in the shared DataModule.
        DataModule = New cXpressPanelTypeData(importFileName)
        dsPanelToptrim = DataModule.GetTopTrim("MTTT", "MTTT", CatalogCode)
        DataModule = New cXpressPanelTypeData(importFileName)
        dsPanelElements = DataModule.GetTypeElements("< >", "^", " ", "~", CatalogCode)
        DataModule = New cXpressPanelTypeData(importFileName)
        dsPanelToptrimOptions = DataModule.GetTopTrimOptions("MTTT", "MTTT", CatalogCode)
        DataModule = New cXpressPanelTypeData(importFileName)
        dsPanelFrameOptions = DataModule.GetPanelFrameOptions(CatalogCode)
        DataModule = New cXpressPanelTypeData(importFileName)
        dsTypeElementOptions = DataModule.GetTypeElementOptions("< >", "^", " ", "~", CatalogCode)

        DataModule = New cXpressPanelTypeData(importFileName)
        dsAddOnPanel = DataModule.GetAddOnPanels("MTPX06", "MTPX15", "MTPX30", _
                                                 "MTPXL15", "MTPXD06", "MTPXD15", _
                                                 "MTPXD30", CatalogCode)
        DataModule = New cXpressPanelTypeData(importFileName)
        dsAddOnPanelOptions = DataModule.GetAddOnPanelOptions("MTPX06", "MTPX15", "MTPX30", _
                                                              "MTPXL15", "MTPXD06", "MTPXD15", _
                                                              "MTPXD30", CatalogCode)


        ' Each name here must match the table inside the dataset passed with it, and tableColumns
        ' and tableRows must know it, because they set the array sizes.
        FillDataArray("panelTypes", dsPanelTypes, PanelFrameData)
        FillDataArray("Toptrim", dsPanelToptrim, PanelToptrimData)
        FillDataArray("TypeElements", dsPanelElements, PanelElementData)
        FillDataArray("ToptrimOptions", dsPanelToptrimOptions, PanelToptrimOptionData)
        FillDataArray("PanelFrameOptions", dsPanelFrameOptions, PanelFrameOptionData)
        FillDataArray("TypeElementOptions", dsTypeElementOptions, PanelTypeElementOptionData)
        FillDataArray("AddOnPanels", dsAddOnPanel, PanelAddOnData)
        FillDataArray("AddOnPanelOptions", dsAddOnPanelOptions, PanelAddOnOPtionData)

    End Sub

    ''' <summary>
    ''' Copies one table into a (column, row) array of trimmed strings, and ByRef lets the ReDim
    ''' replace the caller's array variable. Bounds are upper bounds, so tableColumns of 3 and
    ''' tableRows of 2 give indexes 0 to 3 by 0 to 2, and slots past the table's data stay Nothing.
    ''' </summary>
    Private Sub FillDataArray(ByVal tableName As String, _
                              ByVal dbSet As DataSet, _
                              ByRef dataArray(,) As String)
        Dim col As Integer
        Dim dc As DataColumn
        Dim totalColumns As Integer = tableColumns(tableName)
        Dim row As Integer
        Dim dr As DataRow
        Dim totalRows As Integer = tableRows(tableName)

        ReDim Preserve dataArray(totalColumns, totalRows)

        For Each dr In dbSet.Tables(tableName).Rows
            For Each dc In dbSet.Tables(tableName).Columns
                ' ToString turns DBNull values into empty strings, and Trim strips leading and
                ' trailing spaces.
                dataArray(col, row) = Trim(dr(dc).ToString)
                col += 1
            Next
            ' col restarts for each row while row keeps counting, so cell (c, r) holds column c of
            ' the r-th row.
            col = 0
            row += 1
        Next
        row = 0

    End Sub

    ''' <summary>
    ''' Same row and column copy as FillDataArray, fixed to dsTypeElementOptions and
    ''' PanelTypeElementOptionData.
    ''' </summary>
    Private Sub FillTypeElementOptionsData(ByVal tableName As String)
        Dim col As Integer
        Dim dc As DataColumn
        Dim totalColumns As Integer = tableColumns(tableName)
        Dim row As Integer
        Dim dr As DataRow
        Dim totalRows As Integer = tableRows(tableName)

        ReDim Preserve PanelTypeElementOptionData(totalColumns, totalRows)

        For Each dr In dsTypeElementOptions.Tables(tableName).Rows
            For Each dc In dsTypeElementOptions.Tables(tableName).Columns
                PanelTypeElementOptionData(col, row) = Trim(dr(dc).ToString)
                col += 1
            Next
            col = 0
            row += 1
        Next
        row = 0
    End Sub

    ''' <summary>
    ''' Same copy, fixed to dsPanelFrameOptions and PanelFrameOptionData.
    ''' </summary>
    Private Sub FillPanelFrameOptionsData(ByVal tableName As String)
        Dim col As Integer
        Dim dc As DataColumn
        Dim totalColumns As Integer = tableColumns(tableName)
        Dim row As Integer
        Dim dr As DataRow
        Dim totalRows As Integer = tableRows(tableName)

        ReDim Preserve PanelFrameOptionData(totalColumns, totalRows)

        For Each dr In dsPanelFrameOptions.Tables(tableName).Rows
            For Each dc In dsPanelFrameOptions.Tables(tableName).Columns
                PanelFrameOptionData(col, row) = Trim(dr(dc).ToString)
                col += 1
            Next
            col = 0
            row += 1
        Next
        row = 0

    End Sub

    ''' <summary>
    ''' Same copy, fixed to dsPanelToptrimOptions and PanelToptrimOptionData.
    ''' </summary>
    Private Sub FillPanelToptrimOptionsData(ByVal tableName As String)
        Dim col As Integer
        Dim dc As DataColumn
        Dim totalColumns As Integer = tableColumns(tableName)
        Dim row As Integer
        Dim dr As DataRow
        Dim totalRows As Integer = tableRows(tableName)

        ReDim Preserve PanelToptrimOptionData(totalColumns, totalRows)

        For Each dr In dsPanelToptrimOptions.Tables(tableName).Rows
            For Each dc In dsPanelToptrimOptions.Tables(tableName).Columns
                PanelToptrimOptionData(col, row) = Trim(dr(dc).ToString)
                col += 1
            Next
            col = 0
            row += 1
        Next
        row = 0
    End Sub

    ''' <summary>
    ''' Same copy, fixed to dsPanelElements and PanelElementData.
    ''' </summary>
    Private Sub FillPanelElementData(ByVal tableName As String)
        Dim col As Integer
        Dim dc As DataColumn
        Dim totalColumns As Integer = tableColumns(tableName)
        Dim row As Integer
        Dim dr As DataRow
        Dim totalRows As Integer = tableRows(tableName)

        ReDim Preserve PanelElementData(totalColumns, totalRows)

        For Each dr In dsPanelElements.Tables(tableName).Rows
            For Each dc In dsPanelElements.Tables(tableName).Columns
                PanelElementData(col, row) = Trim(dr(dc).ToString)
                col += 1
            Next
            col = 0
            row += 1
        Next
        row = 0

    End Sub

    ''' <summary>
    ''' Same copy, fixed to dsPanelToptrim and PanelToptrimData.
    ''' </summary>
    Private Sub FillPanelToptrimData(ByVal tableName As String)
        Dim col As Integer
        Dim dc As DataColumn
        Dim totalColumns As Integer = tableColumns(tableName)
        Dim row As Integer
        Dim dr As DataRow
        Dim totalRows As Integer = tableRows(tableName)

        ReDim Preserve PanelToptrimData(totalColumns, totalRows)

        For Each dr In dsPanelToptrim.Tables(tableName).Rows
            For Each dc In dsPanelToptrim.Tables(tableName).Columns
                PanelToptrimData(col, row) = Trim(dr(dc).ToString)
                col += 1
            Next
            col = 0
            row += 1
        Next
        row = 0

    End Sub

    ''' <summary>
    ''' Same copy, fixed to dsPanelTypes and PanelFrameData.
    ''' </summary>
    Private Sub FillPanelFrameData(ByVal tableName As String)
        Dim col As Integer
        Dim dc As DataColumn
        Dim totalColumns As Integer = tableColumns(tableName)
        Dim row As Integer
        Dim dr As DataRow
        Dim totalRows As Integer = tableRows(tableName)

        ReDim Preserve PanelFrameData(totalColumns, totalRows)

        For Each dr In dsPanelTypes.Tables(tableName).Rows
            For Each dc In dsPanelTypes.Tables(tableName).Columns
                PanelFrameData(col, row) = Trim(dr(dc).ToString)
                col += 1
            Next
            col = 0
            row += 1
        Next
        row = 0

    End Sub

    ''' <summary>
    ''' Gives ImportPanelTypeName one slot per list item, so positions keep matching the list.
    ''' Ticked slots hold the item text and the rest stay Nothing. ImportPanelTypeIndex gets the
    ''' last list index, not a count: with five items and items 1 and 3 ticked, names(1) and
    ''' names(3) are set and the index is 4.
    ''' </summary>
    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Dim i As Integer
        Dim totalTypes As Integer

        ' With an empty list totalTypes is -1, the ReDim gives an empty array, the loop does not
        ' run and the message below is shown.
        totalTypes = chklstPanelType.Items.Count - 1
        ReDim ImportPanelTypeName(0 To totalTypes)
        ImportPanelTypeIndex = -1
        With chklstPanelType
            For i = 0 To totalTypes
                If .GetItemCheckState(i) = CheckState.Checked Then
                    ImportPanelTypeIndex = totalTypes
                    ImportPanelTypeName(i) = .Items(i).ToString
                End If
            Next
        End With

        ' A value of -1 means nothing was ticked. The dialog then stays open, and
        ' ImportPanelTypeIndex is still -1.
        If ImportPanelTypeIndex < 0 Then
            MsgBox("Please select panel type(s) to import.", MsgBoxStyle.OKOnly Or MsgBoxStyle.Information, "Importing  panel type form mdb files")
        Else
            ' The index is not -1 on this path, so FormClosed leaves Cancel alone.
            Visible = False
            Me.Close()
        End If
        ' Cleared on both paths. If the dialog stays open, the timer disables Import until the
        ' list handler or Select All sets the flag again.
        Checked = False


    End Sub

    ''' <summary>
    ''' Only ever raises the flag, stopping at the first ticked item. Clear All and Import are what
    ''' lower it.
    ''' </summary>
    Private Sub chklstPanelType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chklstPanelType.SelectedIndexChanged
        Dim i As Integer

        For i = 0 To chklstPanelType.Items.Count - 1
            If chklstPanelType.GetItemChecked(i) = True Then
                Checked = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Polling keeps the button in step with the flag, whichever handler changed it.
    ''' </summary>
    Private Sub tmChecker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmChecker.Tick
        If Checked = True Then
            btnImport.Enabled = True
        Else
            btnImport.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Shown follows Load, so the default cursor and the cleared shared Wait flag come back only
    ''' after every query and array copy has finished.
    ''' </summary>
    Private Sub frmImporting_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Cursor = Cursors.Default
        Wait = False

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' -1 marks the run as cancelled for FormClosed.
        ImportPanelTypeIndex = -1
        Visible = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any close with the index still -1, including the window's own close box, sets the shared
    ''' Cancel flag. A successful Import leaves it untouched.
    ''' </summary>
    Private Sub frmImporting_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If ImportPanelTypeIndex = -1 Then
            Cancel = True
        End If
    End Sub

    Private Sub mnuSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectAll.Click
        Dim i As Integer

        For i = 0 To chklstPanelType.Items.Count - 1
            chklstPanelType.SetItemChecked(i, True)
        Next
        ' Set directly, because ticking items from code does not change the selection that the
        ' list handler watches. With an empty list the flag is still set, and Import then shows
        ' the nothing-selected message.
        Checked = True

    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        ' Only repaints the list. Items and data are not reloaded.
        chklstPanelType.Refresh()
    End Sub

    Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        Dim i As Integer

        For i = 0 To chklstPanelType.Items.Count - 1
            chklstPanelType.SetItemChecked(i, False)
        Next
        ' Lowering the flag lets the timer disable Import on its next tick.
        Checked = False

    End Sub
End Class
