''' <summary>
''' Lists the panel types of the file being imported (ImportPanelType says which kind) for the user
''' to tick. ImportPanelTypeName gets the ticked names by list position and ImportPanelTypeIndex
''' the last position; -1 and Cancel tell the caller nothing is to be imported.
''' </summary>
Public Class frmImporting

    Private Sub frmImporting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ImportPanelTypeName = Nothing
        ImportPanelTypeIndex = -1
        ' A cancel left by an earlier import (Project PTY reads none) does not stop this one.
        Cancel = False
        chklstPanelType.Items.Clear()
        If ImportPanelType = ImportInfo.Xpress Then
            For Each dr As DataRow In dsPanelTypes.Tables("panelTypes").Rows
                chklstPanelType.Items.Add(dr.Item(0).ToString)
            Next
            FillXpressData()
        ElseIf PanelTypeName IsNot Nothing Then
            For Each Name As String In PanelTypeName
                chklstPanelType.Items.Add(Name)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads the Xpress tables the import builds the types from into the data arrays.
    ''' </summary>
    Private Sub FillXpressData()
        PanelFrameData = Nothing
        PanelToptrimData = Nothing
        PanelElementData = Nothing
        PanelToptrimOptionData = Nothing
        PanelFrameOptionData = Nothing
        PanelTypeElementOptionData = Nothing
        PanelAddOnData = Nothing
        PanelAddOnOPtionData = Nothing
        ' The top trim rows ImportingPanelFrame reads as KTR (metal) and KTRD (wood).
        dsPanelToptrim = New cXpressPanelTypeData(importFileName).GetTopTrim("KTR", "KTRD")
        dsPanelToptrimOptions = New cXpressPanelTypeData(importFileName).GetTopTrimOptions("KTR", "KTRD")
        dsPanelElements = New cXpressPanelTypeData(importFileName).GetTypeElements("< >", "^", " ", "~")
        dsTypeElementOptions = New cXpressPanelTypeData(importFileName).GetTypeElementOptions("< >", "^", " ", "~")
        dsPanelFrameOptions = New cXpressPanelTypeData(importFileName).GetPanelFrameOptions()
        dsAddOnPanel = New cXpressPanelTypeData(importFileName).GetAddOnPanels("MKPOWxx", "MKPOBWxx", "MKPOWxx", "MKPOFxx", "MKPOBFxx", "MKPOFxx")
        dsAddOnPanelOptions = New cXpressPanelTypeData(importFileName).GetAddOnPanelOptions("MKPOWxx", "MKPOBWxx", "MKPOWxx", "MKPOFxx", "MKPOBFxx", "MKPOFxx")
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
    ''' Copies one table into dataArray(column, row), trimmed.
    ''' </summary>
    Private Sub FillDataArray(ByVal tableName As String, ByVal dbSet As DataSet, ByRef dataArray(,) As String)
        Dim row As Integer
        Dim col As Integer
        ReDim dataArray(tableColumns(tableName), tableRows(tableName))
        For Each dr As DataRow In dbSet.Tables(tableName).Rows
            For col = 0 To dbSet.Tables(tableName).Columns.Count - 1
                dataArray(col, row) = Trim(dr(col).ToString)
            Next
            row += 1
        Next
    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Dim i As Integer
        If chklstPanelType.CheckedItems.Count = 0 Then
            MsgBox("Please select panel type(s) to import.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "Importing panel types")
            Exit Sub
        End If
        ReDim ImportPanelTypeName(chklstPanelType.Items.Count - 1)
        For i = 0 To chklstPanelType.Items.Count - 1
            If chklstPanelType.GetItemChecked(i) Then ImportPanelTypeName(i) = chklstPanelType.Items(i).ToString
        Next
        ImportPanelTypeIndex = chklstPanelType.Items.Count - 1
        Me.Close()
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        For i As Integer = 0 To chklstPanelType.Items.Count - 1
            chklstPanelType.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ImportPanelTypeIndex = -1
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any close that leaves nothing chosen counts as a cancel.
    ''' </summary>
    Private Sub frmImporting_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If ImportPanelTypeIndex = -1 Then Cancel = True
    End Sub
End Class
