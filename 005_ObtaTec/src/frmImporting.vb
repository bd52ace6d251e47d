''' <summary>
''' Shows the panel types from dsPanelTypes as a checked list and lets the user pick which ones to
''' import. Load clears the shared import results. It then runs a set of catalog queries against
''' importFileName and copies each result table into a two-dimensional string array. The check
''' handlers keep the Checked flag current, and tmChecker polls that flag to enable Import. Import
''' stores the checked names and closes the form. Cancel, or closing with nothing chosen, leaves
''' ImportPanelTypeIndex at -1, and FormClosed then sets the shared Cancel flag.
''' </summary>
Public Class frmImporting
    Dim Checked As Boolean

    Private Sub frmImport_Load(ByVal sender As Object, _
                               ByVal e As System.EventArgs) _
                               Handles MyBase.Load

        ' Clears results left from an earlier import; ImportPanelTypeIndex = -1 is the "nothing
        ' chosen" marker that btnImport_Click and FormClosed test.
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

    Private Sub DisplayPanelFrameTypes()
        'Display the panel type
        chklstPanelType.Items.Clear()
        Dim row As DataRow
        ' Only the first column of each row is listed, so list position i matches row i of
        ' dsPanelTypes.
        For Each row In dsPanelTypes.Tables("panelTypes").Rows
            chklstPanelType.Items.Add(row.Item(0).ToString)
        Next

        ' Each query gets a fresh cXpressPanelTypeData over importFileName, assigned to the shared
        ' DataModule, and every query is filtered by CatalogCode.
        cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
        dsPanelToptrim = cXpressPanelTypeData.DataModule.GetTopTrim("TR", "TRS", CatalogCode)

        cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
        dsPanelElements = cXpressPanelTypeData.DataModule.GetTypeElements(" ", "< >", "^", "~", CatalogCode)

        cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
        dsPanelToptrimOptions = cXpressPanelTypeData.DataModule.GetTopTrimOptions("TR", "TRS", CatalogCode)

        cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
        dsPanelFrameOptions = cXpressPanelTypeData.DataModule.GetPanelFrameOptions(CatalogCode)

        cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
        dsTypeElementOptions = cXpressPanelTypeData.DataModule.GetTypeElementOptions("< >", "^", " ", "~", CatalogCode)

        cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
        dsAddOnPanel = cXpressPanelTypeData.DataModule.GetAddOnPanels("PX06", "PX15", "PXD06", "PXD15", "PXL15", CatalogCode)

        cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
        dsAddOnPanelOptions = cXpressPanelTypeData.DataModule.GetAddOnPanelOptions("PX06", "PX15", "PXD06", "PXD15", "PXL15", CatalogCode)

        ' XGrid's cell array
        ' Frametype information
        FillDataArray("panelTypes", dsPanelTypes, PanelFrameData)
        'panel toptrim
        FillDataArray("Toptrim", dsPanelToptrim, PanelToptrimData)
        'panel element
        FillDataArray("TypeElements", dsPanelElements, PanelElementData)
        'panel toptrim option
        FillDataArray("ToptrimOptions", dsPanelToptrimOptions, PanelToptrimOptionData)
        'Panel frame option
        FillDataArray("PanelFrameOptions", dsPanelFrameOptions, PanelFrameOptionData)
        'Type element option
        FillDataArray("TypeElementOptions", dsTypeElementOptions, PanelTypeElementOptionData)
        'Add on panel 
        FillDataArray("AddOnPanels", dsAddOnPanel, PanelAddOnData)
        'Add on panel option
        FillDataArray("AddOnPanelOptions", dsAddOnPanelOptions, PanelAddOnOPtionData)

    End Sub

    ''' <summary>
    ''' Copies every cell of the named table into dataArray as trimmed text, indexed (column, row):
    ''' row 1, column 2 lands in dataArray(2, 1). The bounds come from tableColumns and tableRows,
    ''' not from dbSet; i and j start at zero as Integer defaults.
    ''' </summary>
    Private Sub FillDataArray(ByVal tableName As String, _
                                ByVal dbSet As DataSet, _
                                ByRef dataArray As String(,))

        Dim i As Integer  'column
        Dim column As DataColumn
        Dim numColumn As Integer = tableColumns(tableName)
        Dim j As Integer  'row
        Dim row As DataRow
        Dim numRow As Integer = tableRows(tableName)

        ReDim Preserve dataArray(0 To numColumn, 0 To numRow)

        For Each row In dbSet.Tables(tableName).Rows
            For Each column In dbSet.Tables(tableName).Columns
                dataArray(i, j) = Trim(row.Item(column).ToString)
                i = i + 1
            Next
            i = 0
            j = j + 1
        Next
        j = 0

    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                                Handles btnImport.Click
        ' With an empty list lastIndex is -1, the array is empty and the loop does not run.
        Dim lastIndex As Integer = chklstPanelType.Items.Count - 1
        ' Sized to the whole list so each name keeps its list position and unchecked slots stay
        ' Nothing: with four items and items 1 and 3 checked, the result is {Nothing, B, Nothing,
        ' D} and ImportPanelTypeIndex becomes 3.
        ReDim ImportPanelTypeName(0 To lastIndex)

        Dim i As Integer
        With chklstPanelType
            For i = 0 To lastIndex
                If .GetItemCheckState(i) = CheckState.Checked Then
                    ImportPanelTypeIndex = lastIndex
                    ImportPanelTypeName(i) = CStr(.Items.Item(i))
                End If
            Next
        End With
        ' Still -1 only when nothing was checked, since Load set it to -1.
        If ImportPanelTypeIndex < 0 Then
            MsgBox("Please select panel type(s) to import.", MsgBoxStyle.Information, _
                    "Importing  panel type form mdb files")
        Else
            Me.Visible = False
            Close()
        End If

        ' Lets tmChecker_Tick disable Import until another check event sets the flag again.
        Checked = False
    End Sub

    Private Sub chklstPanelType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chklstPanelType.SelectedIndexChanged
        Dim i As Integer
        Checked = False
        For i = 0 To chklstPanelType.Items.Count - 1
            If chklstPanelType.GetItemChecked(i) Then
                Checked = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keeps Checked current when an item is toggled without the selection changing.
    ''' </summary>
    Private Sub chklstPanelType_ItemCheck(ByVal sender As Object, ByVal e As ItemCheckEventArgs) Handles chklstPanelType.ItemCheck
        ' ItemCheck is raised before the list applies the new state, so GetItemChecked(e.Index)
        ' still gives the old value; the toggled item is judged from e.NewValue and skipped in the
        ' scan.
        Dim i As Integer
        Checked = (e.NewValue = CheckState.Checked)
        For i = 0 To chklstPanelType.Items.Count - 1
            If i <> e.Index AndAlso chklstPanelType.GetItemChecked(i) Then
                Checked = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The Import button is enabled only while the Checked flag is set.
    ''' </summary>
    Private Sub tmChecker_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmChecker.Tick
        If Checked Then
            btnImport.Enabled = True
        Else
            btnImport.Enabled = False
        End If
    End Sub

    Private Sub frmImporting_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.Cursor = Cursors.Default
        Wait = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ImportPanelTypeIndex = -1
        Me.Visible = False
        Close()
    End Sub

    Private Sub frmImporting_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' A close with no recorded selection, by Cancel or by the window's close box, sets the
        ' shared Cancel flag.
        If ImportPanelTypeIndex = -1 Then
            Cancel = True
        End If
    End Sub

    Private Sub mnuSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectAll.Click
        Dim i As Integer
        For i = 0 To chklstPanelType.Items.Count - 1
            chklstPanelType.SetItemChecked(i, True)
        Next
        Checked = True
    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        chklstPanelType.Refresh()
    End Sub

    Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        Dim i As Integer
        For i = 0 To chklstPanelType.Items.Count - 1
            chklstPanelType.SetItemChecked(i, False)
        Next
        Checked = False
    End Sub

End Class
