' Reads panel catalog data from an Access database through the Jet OLE DB provider and returns it
' as named tables inside one DataSet. Each public Get method builds a parameterized SELECT,
' filters it to one catalog code, fills a table in the shared DataSet and returns that same
' DataSet. As a result, the tables from earlier calls stay alongside the new one. After every call
' the connection is closed, disposed and replaced with a new unopened one, so the next call always
' starts from a closed connection. The constructor must run first, because it supplies the
' database path and the first connection.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.Data.OleDb


''' <summary>
''' Holds one connection and one DataSet for its lifetime; every query method writes into that
''' DataSet rather than a fresh one.
''' </summary>
Public Class cXpressPanelTypeData

    ''' <summary>
    ''' Full file path of the database, placed directly after "Data Source=" in the connection
    ''' string.
    ''' </summary>
    Private mDataPath As String
    ''' <summary>
    ''' Kept closed between calls; OleDbDataAdapter.Fill opens a closed connection itself and closes
    ''' it again when done.
    ''' </summary>
    Private conn As OleDbConnection
    ''' <summary>
    ''' Accumulates one DataTable per method name; a repeated call fills the same table again, which
    ''' adds its rows to those already present.
    ''' </summary>
    Private ds As New DataSet
    ''' <summary>
    ''' Points at the most recently constructed instance, so creating a second instance replaces the
    ''' first for any code that reads this.
    ''' </summary>
    Public Shared DataModule As cXpressPanelTypeData

    ''' <summary>
    ''' The path is stored before GetConnection runs because the connection string is built from
    ''' mDataPath.
    ''' </summary>
    Public Sub New(ByVal sDatapath As String)

        mDataPath = sDatapath
        ' Published before the connection exists, so the field is already set if GetConnection
        ' throws.
        DataModule = Me
        ' The connection is only created here, not opened; each query's Fill opens it on demand.
        conn = GetConnection()

    End Sub

    ''' <summary>
    ''' Builds a new, unopened connection every time; the query methods call this after disposing
    ''' the previous connection.
    ''' </summary>
    Private Function GetConnection() As OleDbConnection

        ' No quoting is added around the path, so the path must not contain a semicolon that would
        ' split the connection string.
        Return (New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mDataPath))

    End Function

    ''' <summary>
    ''' Uses mDeclare.CatalogCode as the catalog filter and returns the same shared DataSet as the
    ''' main overload.
    ''' </summary>
    Public Function GetPanelTypes() As DataSet
        'This overloads the main GetPanelTypes function and calls it with a default of CatalogCode
        GetPanelTypes = GetPanelTypes(mDeclare.CatalogCode)

    End Function
    ''' <summary>
    ''' Fills the "panelTypes" table with one row per type header in the given catalog, sorted by
    ''' name, excluding headers whose BaseHeight is 6, 15 or 30.
    ''' </summary>
    Public Function GetPanelTypes(ByVal CateCode As String) As DataSet
        Dim cmdText As String
        'Retrieve panel types
        Try

            ' Rows with a null BaseHeight are also dropped, since comparing null with <> is never
            ' true in the WHERE clause.
            cmdText = "SELECT TypeHeaders.Name, TypeHeaders.Description, TypeHeaders.Type, " & _
                      "TypeHeaders.BaseHeight, TypeHeaders.TotalHeight " & _
                      "FROM Catalogs INNER JOIN TypeHeaders " & _
                      "ON Catalogs.ID = TypeHeaders.CatalogID " & _
                      "WHERE (((TypeHeaders.BaseHeight)<>6 And " & _
                      "(TypeHeaders.BaseHeight)<>15 And " & _
                      "(TypeHeaders.BaseHeight)<>30) AND ((Catalogs.Code)=@code)) " & _
                      " ORDER BY TypeHeaders.Name"

            'Execute command and fill dataset
            With New OleDbDataAdapter(cmdText, conn)
                ' OLE DB parameters are bound by position, not by name, so this single parameter
                ' fills the one @code placeholder in the text.
                .SelectCommand.Parameters.Add("@code", OleDbType.Char)
                .SelectCommand.Parameters("@code").Value = CateCode
                Try
                    ' If the catalog code matches nothing, the table is still created, with its
                    ' columns and zero rows.
                    .Fill(ds, "panelTypes")
                Finally
                    ' Disposing the adapter does not close the shared connection; the outer
                    ' Finally does that.
                    .Dispose()
                End Try
            End With

            ' The Finally below runs before the caller receives the DataSet, so the connection is
            ' already replaced when this returns.
            Return ds

        Finally
            ' Closing, disposing and recreating happens even when Fill throws, and the exception
            ' still reaches the caller because there is no Catch.
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function
    ''' <summary>
    ''' Fills "PanelFrameOptions" with one row per finish per item, for items in the catalog whose
    ''' Type is not 0 and whose Height is not 6, 15 or 30.
    ''' </summary>
    Public Function GetPanelFrameOptions(ByVal CatCode As String) As DataSet
        Dim cmdText As String

        Try
            ' [ON] is bracketed because ON is an SQL keyword. The short aliases ON, OD, UL, OG and
            ' PD become the column names callers must use.
            cmdText = "SELECT Items.PanelTypeName, Finishes.Code AS [ON], Finishes.Description AS OD, " & _
                      "Finishes.Upcharge AS UL, Finishes.Order, Finishes.GroupDescr AS OG, " & _
                      "Items.Description AS PD, Finishes.Level " & _
                      "FROM (Catalogs INNER JOIN Items ON Catalogs.ID = Items.CatalogID) " & _
                      "INNER JOIN Finishes ON Items.ID = Finishes.Link_ID " & _
                      "WHERE (((Items.Type)<>0) AND ((Catalogs.Code)=[@CatCode]) AND " & _
                      "((Items.Height)<>6 And (Items.Height)<>15 And (Items.Height)<>30)) " & _
                      "ORDER BY Items.PanelTypeName, Items.ID, Finishes.Order, Finishes.Level"

            'Execute command and fill dataset
            With New OleDbDataAdapter(cmdText, conn)
                ' The only placeholder is [@CatCode], so one positional parameter is enough.
                .SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
                .SelectCommand.Parameters("@CatCode").Value = CatCode
                Try
                    ' Rows come back grouped by panel type name, then item ID, with each item's
                    ' finishes ordered by Order and then Level.
                    .Fill(ds, "PanelFrameOptions")
                Finally
                    .Dispose()
                End Try
            End With

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function
    ''' <summary>
    ''' Fills "AddOnPanels" with the type elements whose part number equals any of the seven given
    ''' values, within the catalog; an argument that matches no part number simply contributes no
    ''' rows.
    ''' </summary>
    Public Function GetAddOnPanels(ByVal MTPX1 As String, ByVal MTPX2 As String, ByVal MTPX3 As String, _
    ByVal MTPXL1 As String, ByVal MTPXD1 As String, ByVal MTPXD2 As String, ByVal MTPXD3 As String, ByVal CatCode As String) As DataSet
        Dim cmdText As String
        'Retrieve Add On Panels
        Try

            ' Sorting by header name and then element Order gives each header's add-on elements in
            ' their stacking sequence.
            cmdText = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElements.Height, TypeElements.Order " & _
                      "FROM (Catalogs INNER JOIN " & _
                      "TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                      "INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID " & _
                      "WHERE (((TypeElements.PN)=[@TPX1] Or (TypeElements.PN)=[@TPX2]  Or (TypeElements.PN)=[@TPX3] Or " & _
                      "(TypeElements.PN)=[@TPXL1] Or " & _
                      "(TypeElements.PN)=[@TPXD1] Or (TypeElements.PN)=[@TPXD2] Or " & _
                      "(TypeElements.PN)=[@TPXD3]) AND ((Catalogs.Code)=[@CatCode])) " & _
                      "ORDER BY TypeHeaders.Name, TypeElements.Order"

            'Execute command and fill dataset
            With New OleDbDataAdapter(cmdText, conn)
                ' These eight Add calls must stay in the same order as the placeholders in the SQL
                ' text (TPX1, TPX2, TPX3, TPXL1, TPXD1, TPXD2, TPXD3, CatCode), because OLE DB
                ' binds parameters by position.
                .SelectCommand.Parameters.Add("@TPX1", OleDbType.Char)
                .SelectCommand.Parameters("@TPX1").Value = MTPX1
                .SelectCommand.Parameters.Add("@TPX2", OleDbType.Char)
                .SelectCommand.Parameters("@TPX2").Value = MTPX2
                .SelectCommand.Parameters.Add("@TPX3", OleDbType.Char)
                .SelectCommand.Parameters("@TPX3").Value = MTPX3
                .SelectCommand.Parameters.Add("@TPXL1", OleDbType.Char)
                .SelectCommand.Parameters("@TPXL1").Value = MTPXL1
                .SelectCommand.Parameters.Add("@TPXD1", OleDbType.Char)
                .SelectCommand.Parameters("@TPXD1").Value = MTPXD1
                .SelectCommand.Parameters.Add("@TPXD2", OleDbType.Char)
                .SelectCommand.Parameters("@TPXD2").Value = MTPXD2
                .SelectCommand.Parameters.Add("@TPXD3", OleDbType.Char)
                .SelectCommand.Parameters("@TPXD3").Value = MTPXD3
                .SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
                .SelectCommand.Parameters("@CatCode").Value = CatCode
                Try
                    ' Only elements whose header belongs to the matching catalog appear, because
                    ' Catalogs, TypeHeaders and TypeElements are all joined with INNER JOIN.
                    .Fill(ds, "AddOnPanels")
                Finally
                    .Dispose()
                End Try
            End With

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function
    ''' <summary>
    ''' Fills "AddOnPanelOptions" with one row per finish of each matching add-on element; elements
    ''' that have no finish row are dropped by the inner join.
    ''' </summary>
    Public Function GetAddOnPanelOptions(ByVal MTPX1 As String, ByVal MTPX2 As String, ByVal MTPX3 As String, _
    ByVal MTPXL1 As String, ByVal MTPXD1 As String, ByVal MTPXD2 As String, ByVal MTPXD3 As String, ByVal CatCode As String) As DataSet
        Dim cmdText As String
        Try
            ' Both tables have an Order column, so they are aliased as OptionOrder and
            ' VerticalOrder to keep the two values separate in the result.
            cmdText = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElemFinishes.Order AS OptionOrder, " & _
                      "TypeElemFinishes.Code AS [ON], " & _
                      "TypeElemFinishes.Description AS OD, " & _
                      "TypeElemFinishes.GroupDescr AS OG, TypeElemFinishes.Upcharge AS UL, TypeElements.PD, " & _
                      "TypeElements.Order AS VerticalOrder, TypeElemFinishes.Level " & _
                      "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                      "INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " & _
                      "ON TypeHeaders.ID = TypeElements.TypeID " & _
                      "WHERE (((TypeElements.PN)=[@TPX1] Or (TypeElements.PN)=[@TPX2] Or " & _
                      "(TypeElements.PN)=[@TPX3] Or " & _
                      "(TypeElements.PN)=[@TPXL1] Or " & _
                      "(TypeElements.PN)=[@TPXD1] Or " & _
                      "(TypeElements.PN)=[@TPXD2] Or " & _
                      "(TypeElements.PN)=[@TPXD3]) AND " & _
                      "((Catalogs.Code)=[@CatCode])) " & _
                      "ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, TypeElements.Order, " & _
                      "TypeElemFinishes.Level"

            'Execute command and fill dataset
            With New OleDbDataAdapter(cmdText, conn)
                ' The positional order here must match the placeholder order in the WHERE clause,
                ' exactly as in GetAddOnPanels.
                .SelectCommand.Parameters.Add("@TPX1", OleDbType.Char)
                .SelectCommand.Parameters("@TPX1").Value = MTPX1
                .SelectCommand.Parameters.Add("@TPX2", OleDbType.Char)
                .SelectCommand.Parameters("@TPX2").Value = MTPX2
                .SelectCommand.Parameters.Add("@TPX3", OleDbType.Char)
                .SelectCommand.Parameters("@TPX3").Value = MTPX3
                .SelectCommand.Parameters.Add("@TPXL1", OleDbType.Char)
                .SelectCommand.Parameters("@TPXL1").Value = MTPXL1
                .SelectCommand.Parameters.Add("@TPXD1", OleDbType.Char)
                .SelectCommand.Parameters("@TPXD1").Value = MTPXD1
                .SelectCommand.Parameters.Add("@TPXD2", OleDbType.Char)
                .SelectCommand.Parameters("@TPXD2").Value = MTPXD2
                .SelectCommand.Parameters.Add("@TPXD3", OleDbType.Char)
                .SelectCommand.Parameters("@TPXD3").Value = MTPXD3
                .SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
                .SelectCommand.Parameters("@CatCode").Value = CatCode
                Try
                    .Fill(ds, "AddOnPanelOptions")
                Finally
                    .Dispose()
                End Try
            End With

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function
    ''' <summary>
    ''' Fills "Toptrim" with the elements whose part number is ST or SQR within the catalog.
    ''' </summary>
    Public Function GetTopTrim(ByVal ST As String, ByVal SQR As String, ByVal CatCode As String) As DataSet
        Dim cmdText As String
        'Retrieve Top Trim
        Try

            ' There is no ORDER BY, so the row order is whatever the database returns and callers
            ' cannot rely on it.
            cmdText = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElements.PD " & _
                      "FROM Catalogs INNER JOIN (TypeHeaders INNER JOIN TypeElements ON TypeHeaders.ID = " & _
                      "TypeElements.TypeID) ON Catalogs.ID = TypeHeaders.CatalogID " & _
                      "WHERE (((TypeElements.PN)=@ST Or (TypeElements.PN)=@SQR) AND " & _
                      "((Catalogs.Code)=@CatCode))"
            'Execute command and fill dataset
            With New OleDbDataAdapter(cmdText, conn)
                .SelectCommand.Parameters.Add("@ST", OleDbType.Char)
                .SelectCommand.Parameters("@ST").Value = ST
                .SelectCommand.Parameters.Add("@SQR", OleDbType.Char)
                .SelectCommand.Parameters("@SQR").Value = SQR
                .SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
                .SelectCommand.Parameters("@CatCode").Value = CatCode
                Try
                    ' Each header that contains both part numbers yields two rows, one per
                    ' element.
                    .Fill(ds, "Toptrim")
                Finally
                    .Dispose()
                End Try
            End With

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function
    ''' <summary>
    ''' Fills "ToptrimOptions" with every finish of the ST and SQR elements, sorted by header,
    ''' element ID, finish Order and Level.
    ''' </summary>
    Public Function GetTopTrimOptions(ByVal ST As String, ByVal SQR As String, ByVal CatCode As String) As DataSet
        Dim cmdText As String
        Try
            ' Unlike the add-on queries, the columns keep their own names (Order, Code,
            ' Description, GroupDescr, Upcharge), so callers read this table by names that differ
            ' from AddOnPanelOptions.
            cmdText = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElemFinishes.Order, TypeElemFinishes.Code, " & _
                      "TypeElemFinishes.Description, TypeElemFinishes.GroupDescr, " & _
                      "TypeElemFinishes.Upcharge, TypeElements.PD, TypeElemFinishes.Level " & _
                      "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                      "INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = " & _
                      "TypeElemFinishes.Link_ID) " & _
                      "ON TypeHeaders.ID = TypeElements.TypeID " & _
                            "WHERE (((TypeElements.PN)=[@ST] Or " & _
                            "(TypeElements.PN)=[@SQR]) AND " & _
                            "((Catalogs.Code)=[@CatCode])) " & _
                      "ORDER BY TypeHeaders.Name, TypeElements.ID, " & _
                      "TypeElemFinishes.Order, TypeElemFinishes.Level"

            'Execute command and fill dataset
            With New OleDbDataAdapter(cmdText, conn)
                ' Three positional parameters, in the order ST, SQR, CatCode as they appear in the
                ' text.
                .SelectCommand.Parameters.Add("@ST", OleDbType.Char)
                .SelectCommand.Parameters("@ST").Value = ST
                .SelectCommand.Parameters.Add("@SQR", OleDbType.Char)
                .SelectCommand.Parameters("@SQR").Value = SQR
                .SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
                .SelectCommand.Parameters("@CatCode").Value = CatCode

                Try
                    .Fill(ds, "ToptrimOptions")
                Finally
                    .Dispose()
                End Try
            End With

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function
    ''' <summary>
    ''' Fills "TypeElements" with the elements of each header, excluding Side 2, the four given part
    ''' numbers and headers whose BaseHeight is 6 or 15.
    ''' </summary>
    Public Function GetTypeElements(ByVal PlaceHold0 As String, ByVal placeHold1 As String, ByVal placeHold2 As String, _
         ByVal placeHold3 As String, ByVal CatCode As String) As DataSet
        Dim cmdText As String
        'Retrieve panel types (L_PX already selected in Add on Panels so don't want it in  type elements)
        Try
            ' BaseHeight 30 is not excluded here, unlike GetPanelTypes. Elements with a null PN
            ' are dropped because each <> test on null fails.
            cmdText = "SELECT TypeHeaders.Name, TypeElements.Order, TypeElements.Side, TypeElements.Height, " & _
                      "TypeElements.PN, TypeElements.PD, TypeElements.ID AS ElementID " & _
                      "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                      "INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID " & _
                      "WHERE (((TypeElements.Side)<>2) AND " & _
                      "((TypeElements.PN)<>[@PlaceHold0] And " & _
                      "(TypeElements.PN)<>[@placeHold1] And " & _
                      "(TypeElements.PN)<>[@placeHold2] And " & _
                      "(TypeElements.PN)<>[@placeHold3]) AND " & _
                      "((Catalogs.Code)=[@CatCode]) AND " & _
                      "((TypeHeaders.BaseHeight)<>15 And " & _
                      "(TypeHeaders.BaseHeight)<>6)) " & _
                      "ORDER BY TypeHeaders.Name, TypeElements.Order, TypeElements.Side"

            'Execute command and fill dataset
            With New OleDbDataAdapter(cmdText, conn)
                ' The names differ in case from the SQL placeholders, which does not matter
                ' because binding is by position; the order must stay 0, 1, 2, 3, then CatCode.
                .SelectCommand.Parameters.Add("@placeHold0", OleDbType.Char)
                .SelectCommand.Parameters("@placeHold0").Value = PlaceHold0
                .SelectCommand.Parameters.Add("@placeHold1", OleDbType.Char)
                .SelectCommand.Parameters("@placeHold1").Value = placeHold1
                .SelectCommand.Parameters.Add("@placeHold2", OleDbType.Char)
                .SelectCommand.Parameters("@placeHold2").Value = placeHold2
                .SelectCommand.Parameters.Add("@placeHold3", OleDbType.Char)
                .SelectCommand.Parameters("@placeHold3").Value = placeHold3
                .SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
                .SelectCommand.Parameters("@CatCode").Value = CatCode
                Try
                    .Fill(ds, "TypeElements")
                Finally
                    .Dispose()
                End Try
            End With

            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function
    ''' <summary>
    ''' Fills "TypeElementOptions" with the finishes of the same elements that GetTypeElements
    ''' selects, using the same exclusions, one row per finish.
    ''' </summary>
    Public Function GetTypeElementOptions(ByVal PlaceHold0 As String, ByVal placeHold1 As String, _
       ByVal placeHold2 As String, ByVal placeHold3 As String, ByVal CatCode As String) As DataSet
        Dim cmdText As String
        Try
            ' ElementID is selected so each option row can be matched to its row in the
            ' TypeElements table by element ID.
            cmdText = "SELECT TypeHeaders.Name, TypeElements.ID AS ElementID, TypeElements.PN, " & _
                      "TypeElemFinishes.Order AS OptionOrder, TypeElemFinishes.Code, " & _
                      "TypeElemFinishes.Description, TypeElemFinishes.GroupDescr, TypeElemFinishes.Upcharge, TypeElements.PD, " & _
                      "TypeElemFinishes.Level " & _
                      "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) " & _
                      "INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " & _
                      "ON TypeHeaders.ID = TypeElements.TypeID " & _
                      "WHERE (((TypeElements.PN)<>[@placeHold0] And (TypeElements.PN)<>[@placeHold1] " & _
                      "And (TypeElements.PN)<>[@placeHold2] And (TypeElements.PN)<>[@placeHold3]) AND " & _
                      "((TypeHeaders.BaseHeight)<>6 And (TypeHeaders.BaseHeight)<>15) AND " & _
                      "((TypeElements.Side)<>2) AND ((Catalogs.Code)=[@CatCode])) " & _
                      "ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, " & _
                      "TypeElemFinishes.Level, TypeElements.Order, TypeElements.Side"

            'Execute command and fill dataset
            With New OleDbDataAdapter(cmdText, conn)
                ' The placeholder order in this WHERE clause is placeHold0 to placeHold3 and then
                ' CatCode, which matches these Add calls.
                .SelectCommand.Parameters.Add("@placeHold0", OleDbType.Char)
                .SelectCommand.Parameters("@placeHold0").Value = PlaceHold0
                .SelectCommand.Parameters.Add("@placeHold1", OleDbType.Char)
                .SelectCommand.Parameters("@placeHold1").Value = placeHold1
                .SelectCommand.Parameters.Add("@placeHold2", OleDbType.Char)
                .SelectCommand.Parameters("@placeHold2").Value = placeHold2
                .SelectCommand.Parameters.Add("@placeHold3", OleDbType.Char)
                .SelectCommand.Parameters("@placeHold3").Value = placeHold3
                .SelectCommand.Parameters.Add("@CatCode", OleDbType.Char)
                .SelectCommand.Parameters("@CatCode").Value = CatCode
                Try
                    ' Rows are sorted by header, element ID, finish Order and Level, so all
                    ' options for one element are contiguous.
                    .Fill(ds, "TypeElementOptions")
                Finally
                    .Dispose()
                End Try
            End With

            ' The returned DataSet may also hold tables filled by any earlier calls on this
            ' instance.
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            ' Leaves a fresh closed connection ready for the next call on this instance.
            conn = GetConnection()
        End Try

    End Function



End Class
